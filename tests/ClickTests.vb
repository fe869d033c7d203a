Imports System.Threading
Imports NORNENIA.BBAM

''' <summary>
''' A window of the test's own that counts the clicks it gets: where, with which button, and when.
''' </summary>
Public Class Target
    Inherits Form

    Public Downs As New List(Of Tuple(Of MouseButtons, Drawing.Point, Date))

    Public Sub New(ByVal x As Integer, ByVal y As Integer, Optional ByVal c As Drawing.Color = Nothing)
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.Manual
        ShowInTaskbar = False
        Bounds = New Drawing.Rectangle(x, y, 100, 100)
        If Not c.IsEmpty Then BackColor = c
        AddHandler MouseDown, Sub(s, e) Downs.Add(Tuple.Create(e.Button, e.Location, Now))
    End Sub

    Public Function Count(ByVal b As MouseButtons) As Integer
        Return App.UI(Function() Downs.Where(Function(d) d.Item1 = b).Count())
    End Function

    Public Shared Function Open(ByVal x As Integer, ByVal y As Integer, Optional ByVal c As Drawing.Color = Nothing) As Target
        Return App.UI(Function()
                          Dim t As New Target(x, y, c)
                          t.Show()
                          Return t
                      End Function)
    End Function

    Public Sub Shut()
        App.UI(Sub() Close())
    End Sub
End Class

<Collection("App")>
Public Class ClickTests

    ''' <summary>Runs the main window's clicking for ms milliseconds with 开始 and 停止.</summary>
    Friend Shared Sub RunFor(ByVal ms As Integer)
        Assert.Equal("", App.Run(Sub() App.Main.Button1.PerformClick()))
        Assert.Equal("停止", App.UI(Function() App.Main.Button1.Text))
        Thread.Sleep(ms)
        App.Run(Sub() App.Main.Button1.PerformClick())
        Assert.Equal("开始", App.UI(Function() App.Main.Button1.Text))
    End Sub

    Private Shared Sub Mode(ByVal radio As Func(Of RadioButton), ByVal interval As String, ByVal rl As Integer, ByVal sd As Integer)
        App.Run(Sub()
                    radio().Checked = True
                    App.Main.TextBox1.Text = interval
                    App.Main.ComboBox201.SelectedIndex = rl
                    App.Main.ComboBox202.SelectedIndex = sd
                End Sub)
    End Sub

    <Fact>
    Public Sub FixedClicksTheLeftButtonWhereThePointerIsEverySecond()
        Dim t = Target.Open(900, 400)
        Try
            Mode(Function() App.Main.RadioButton202, "1", 0, 0)
            App.UI(Sub() NORNENIA.NewMain.SetCursorPos(950, 450))
            Thread.Sleep(300)
            Assert.Equal({"950", "450"}, App.UI(Function() {App.Main.Label302.Text, App.Main.Label303.Text}))
            RunFor(3500)
            Assert.InRange(t.Count(MouseButtons.Left), 3, 4)
            Assert.Equal(0, t.Count(MouseButtons.Right))
            Thread.Sleep(1500)
            Assert.InRange(t.Count(MouseButtons.Left), 3, 4)
        Finally
            t.Shut()
        End Try
    End Sub

    <Fact>
    Public Sub RandomNeverClicksSoonerThanTheInterval()
        Dim t = Target.Open(900, 400)
        Try
            Mode(Function() App.Main.RadioButton201, "1", 0, 0)
            App.UI(Sub() NORNENIA.NewMain.SetCursorPos(950, 450))
            RunFor(6000)
            Dim times = App.UI(Function() t.Downs.Select(Function(d) d.Item3).ToArray())
            Assert.InRange(times.Length, 2, 6)
            For n = 1 To times.Length - 1
                Assert.True((times(n) - times(n - 1)).TotalMilliseconds >= 950, "clicked sooner than the interval")
            Next
        Finally
            t.Shut()
        End Try
    End Sub

    <Fact>
    Public Sub RightAndDoubleGiveRightDoubleClicks()
        Dim t = Target.Open(900, 400)
        Try
            Mode(Function() App.Main.RadioButton202, "1", 1, 1)
            App.UI(Sub() NORNENIA.NewMain.SetCursorPos(950, 450))
            RunFor(1500)
            Assert.Equal(0, t.Count(MouseButtons.Left))
            Assert.Equal(2, t.Count(MouseButtons.Right))
            Mode(Function() App.Main.RadioButton202, "1", 2, 0)
            RunFor(1500)
            Assert.Equal(1, t.Count(MouseButtons.Left))
            Assert.Equal(3, t.Count(MouseButtons.Right))
        Finally
            t.Shut()
        End Try
    End Sub

    <Fact>
    Public Sub EmptyIntervalWarnsAndDoesNotStart()
        Mode(Function() App.Main.RadioButton202, "1", 0, 0)
        Assert.Equal("不能为空，而且必须是不为0的数字", App.Run(Sub() App.Main.TextBox1.Text = ""))
        Assert.Equal("不能为空，而且必须是不为0的数字", App.Run(Sub() App.Main.Button1.PerformClick()))
        Assert.Equal("开始", App.UI(Function() App.Main.Button1.Text))
        App.Run(Sub() App.Main.TextBox1.Text = "5")
    End Sub

End Class

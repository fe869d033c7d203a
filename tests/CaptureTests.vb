Imports System.Threading

<Collection("App")>
Public Class CaptureTests

    Friend Shared Sub Xdotool(ByVal ParamArray args() As String)
        Process.Start("xdotool", String.Join(" ", args)).WaitForExit()
        Thread.Sleep(300)
    End Sub

    Friend Shared Sub ClickAt(ByVal p As Drawing.Point)
        Xdotool("mousemove", p.X, p.Y)
        Xdotool("mousedown", "1")
        Xdotool("mouseup", "1")
    End Sub

    ''' <summary>A window of the test's own, of one colour, at a place on the screen.</summary>
    Friend Shared Function Patch(ByVal c As Drawing.Color, ByVal x As Integer, ByVal y As Integer) As Form
        Return App.UI(Function()
                          Dim f As New Form With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual,
                                                  .BackColor = c, .Bounds = New Drawing.Rectangle(x, y, 100, 100), .ShowInTaskbar = False}
                          f.Show()
                          Return f
                      End Function)
    End Function

    <Fact>
    Public Sub CaptureTakesThePositionAndColourOfALeftClick()
        SetupTests.Fresh()
        Dim square = Patch(Drawing.Color.FromArgb(255, 128, 0), 1100, 400)
        Try
            App.UI(Sub() App.Setup().Location = New Drawing.Point(400, 50))
            ClickAt(App.UI(Function() App.Setup().Button20.PointToScreen(New Drawing.Point(10, 10))))
            Assert.Equal({True, False, False}, App.UI(Function() {NORNENIA.My.MyProject.Forms.DoMouse.Visible, App.Setup().Visible, App.Main.Visible}))
            ClickAt(New Drawing.Point(1150, 450))
            Assert.Equal(New Object() {False, True, True, "1150", "450", "#FF8000"},
                         App.UI(Function() New Object() {NORNENIA.My.MyProject.Forms.DoMouse.Visible, App.Setup().Visible, App.Main.Visible,
                                                         App.Setup().Label21.Text, App.Setup().Label22.Text, App.Setup().TextBox24.Text}))
            App.Run(Sub() App.Setup().Button35.PerformClick())
            Assert.Equal(New Object() {"1150", "450", "#FF8000", Drawing.Color.FromArgb(255, 128, 0).ToArgb},
                         App.UI(Function() New Object() {App.Setup().TextBox31.Text, App.Setup().TextBox32.Text, App.Setup().TextBox33.Text, App.Setup().TextBox33.BackColor.ToArgb}))
        Finally
            App.UI(Sub() square.Close())
        End Try
    End Sub

End Class

Imports System.Threading
Imports NORNENIA.BBAM

<Collection("App")>
Public Class WindowTests

    Private Shared Function Center(ByVal c As Func(Of Control)) As Drawing.Point
        Return App.UI(Function() c().PointToScreen(New Drawing.Point(c().Width \ 2, c().Height \ 2)))
    End Function

    <Fact>
    Public Sub HideAndBringBackFromTheTray()
        CaptureTests.ClickAt(Center(Function() App.Main.PictureBox901))
        Assert.False(App.UI(Function() App.Main.Visible))
        ' The icon docks first in the tray (trayer, started by build.sh) at the screen's bottom left.
        Dim icon As New Drawing.Point(13, Screen.PrimaryScreen.Bounds.Height - 13)
        CaptureTests.ClickAt(icon)
        Assert.True(App.UI(Function() App.Main.Visible))
        CaptureTests.ClickAt(icon)
        Assert.False(App.UI(Function() App.Main.Visible))
        CaptureTests.ClickAt(icon)
        Assert.True(App.UI(Function() App.Main.Visible))
    End Sub

    <Fact>
    Public Sub HoverImagesAndDraggingTheWindow()
        CaptureTests.Xdotool("mousemove", Center(Function() App.Main.PictureBox902).X, Center(Function() App.Main.PictureBox902).Y)
        Assert.NotNull(App.UI(Function() App.Main.PictureBox902.Image))
        CaptureTests.Xdotool("mousemove", Center(Function() App.Main.PictureBox901).X, Center(Function() App.Main.PictureBox901).Y)
        Assert.NotNull(App.UI(Function() App.Main.PictureBox901.Image))
        Dim start = App.UI(Function() App.Main.Location)
        Dim grip = App.UI(Function() App.Main.PointToScreen(New Drawing.Point(App.Main.ClientSize.Width - 15, App.Main.ClientSize.Height - 8)))
        CaptureTests.Xdotool("mousemove", grip.X, grip.Y)
        Assert.Null(App.UI(Function() App.Main.PictureBox901.Image))
        Assert.Null(App.UI(Function() App.Main.PictureBox902.Image))
        CaptureTests.Xdotool("mousedown", "1")
        CaptureTests.Xdotool("mousemove", grip.X + 40, grip.Y + 30)
        CaptureTests.Xdotool("mouseup", "1")
        Assert.Equal(New Drawing.Point(start.X + 40, start.Y + 30), App.UI(Function() App.Main.Location))
        App.UI(Sub() App.Main.Location = start)
    End Sub

    <Fact>
    Public Sub HelpShowsNameVersionAndHotkeys()
        App.Run(Sub() App.Main.Button4.PerformClick())
        Dim text = App.UI(Function() NORNENIA.My.MyProject.Forms.aboutme.Label1.Text)
        Assert.Contains(uBver, text)
        Assert.Contains("Ctrl+F8", text)
        App.Run(Sub() NORNENIA.My.MyProject.Forms.aboutme.Button1.PerformClick())
        Assert.False(App.UI(Function() NORNENIA.My.MyProject.Forms.aboutme.Visible))
    End Sub

    <Fact>
    Public Sub HotkeysStartStopHideShowHelpAndCapture()
        App.Run(Sub() App.Main.RadioButton202.Checked = True)
        CaptureTests.Xdotool("key", "ctrl+F8")
        Assert.Equal("停止", App.UI(Function() App.Main.Button1.Text))
        CaptureTests.Xdotool("key", "ctrl+F8")
        Assert.Equal("开始", App.UI(Function() App.Main.Button1.Text))
        CaptureTests.Xdotool("key", "ctrl+F7")
        Assert.False(App.UI(Function() App.Main.Visible))
        CaptureTests.Xdotool("key", "ctrl+F7")
        Assert.True(App.UI(Function() App.Main.Visible))
        CaptureTests.Xdotool("key", "ctrl+F1")
        Assert.True(App.UI(Function() NORNENIA.My.MyProject.Forms.aboutme.Visible))
        App.Run(Sub() NORNENIA.My.MyProject.Forms.aboutme.Close())
        SetupTests.Fresh()
        ' Pressed over the settings window's 动作 box, as a hand would; after the capture the program must not hold Ctrl down.
        CaptureTests.ClickAt(Center(Function() App.Setup().TextBox13))
        CaptureTests.Xdotool("key", "ctrl+F9")
        Assert.True(App.UI(Function() NORNENIA.My.MyProject.Forms.DoMouse.Visible))
        CaptureTests.ClickAt(New Drawing.Point(1150, 450))
        Assert.Equal("1150", App.UI(Function() App.Setup().Label21.Text))
        Assert.Equal(Keys.None, App.UI(Function() Control.ModifierKeys))
    End Sub

    <Fact>
    Public Sub QuitAsksAndEndsOnlyOnYes()
        CaptureTests.ClickAt(Center(Function() App.Main.PictureBox902))
        Assert.True(App.UI(Function() NORNENIA.My.MyProject.Forms.QuitNote.Visible))
        App.Run(Sub() NORNENIA.My.MyProject.Forms.QuitNote.Button2.PerformClick())
        Assert.False(App.UI(Function() NORNENIA.My.MyProject.Forms.QuitNote.Visible))
        Assert.True(App.UI(Function() App.Main.Visible))
        Dim main = App.Main
        App.Run(Sub() NORNENIA.My.MyProject.Forms.QuitNote.Show())
        App.Main.BeginInvoke(Sub() NORNENIA.My.MyProject.Forms.QuitNote.Button1.PerformClick())
        Dim until = Now.AddSeconds(10)
        Do Until main.IsDisposed OrElse Now > until
            Thread.Sleep(100)
        Loop
        Assert.True(main.IsDisposed)
        App.Start()
    End Sub

End Class

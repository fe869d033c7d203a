Imports System.IO
Imports System.Threading
Imports NORNENIA.BBAM

''' <summary>
''' The maker's web server stand-in, started on the test port with pages the test writes.
''' </summary>
Public Class WebServer
    Implements IDisposable

    Public Const Url As String = "http://127.0.0.1:18790"
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "nornenia-www-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Proc As Process

    Public Sub New(Optional ByVal netcfg As String = "g1,0,0", Optional ByVal checkmsg As String = "0,,", Optional ByVal onlineup As String = "4.0,,,,,,,0")
        Page("netcfg.asp", netcfg)
        Page("checkmsg.asp", checkmsg)
        Page("updata/onlineup.asp", onlineup)
        Proc = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Server.exe") & """ 18790 """ & Root & """")
        Dim until As Date = Now.AddSeconds(15)
        Do Until cNet(Url & "/netcfg.asp") = netcfg
            If Now > until Then Throw New TimeoutException("the server did not start")
            Thread.Sleep(100)
        Loop
    End Sub

    Public Sub Page(ByVal name As String, ByVal text As String)
        Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Root, name)))
        File.WriteAllText(Path.Combine(Root, name), text)
    End Sub

    Public Function Kept(ByVal name As String) As String
        Dim f As String = Path.Combine(Root, name)
        Return If(File.Exists(f), File.ReadAllText(f), "")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Proc.Kill()
        Proc.WaitForExit()
    End Sub
End Class

<Collection("App")>
Public Class OnlineTests

    Friend Shared Sub WaitFor(ByVal f As Func(Of Boolean), ByVal what As String, Optional ByVal seconds As Integer = 15)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until App.UI(f)
            If Now > until Then Throw New TimeoutException(what)
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Starts the main window's online check over, as at the program's start.</summary>
    Private Shared Sub GoOnline()
        App.UI(Sub()
                   isInternet = 0
                   App.Main.Timer2.Interval = 1000
                   App.Main.Timer2.Enabled = True
               End Sub)
        WaitFor(Function() isInternet = 1 AndAlso Not App.Main.Timer2.Enabled, "not online")
    End Sub

    <Fact>
    Public Sub StaysOfflineAndRetriesThenGoesOnlineWithAdsAndPopup()
        App.UI(Sub()
                   isInternet = 0
                   App.Main.Timer2.Interval = 1000
                   App.Main.Timer2.Enabled = True
               End Sub)
        Thread.Sleep(3000)
        Assert.Equal({0, 1}, App.UI(Function() {isInternet, If(App.Main.Timer2.Enabled, 1, 0)}))
        Assert.False(App.UI(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType().Name = "MessageBoxForm")))
        Using web As New WebServer("g1,1,0")
            WaitFor(Function() isInternet = 1 AndAlso Not App.Main.Timer2.Enabled, "not online")
            Assert.Equal(WebServer.Url & "/g1/ad1.asp?ver=4.0&usermid=" & cUserMac, App.UI(Function() LocWebAdv1))
            Assert.Equal(WebServer.Url & "/g1/ad2.asp?ver=4.0&usermid=" & cUserMac, App.UI(Function() LocWebAdv2))
            WaitFor(Function() NORNENIA.My.MyProject.Forms.PopAdv.Visible, "no pop-up")
            Assert.Equal(WebServer.Url & "/g1/ad3.asp?ver=4.0&usermid=" & cUserMac, App.UI(Function() LocWebAdv3))
            App.UI(Sub() NORNENIA.My.MyProject.Forms.PopAdv.Close())
        End Using
    End Sub

    <Fact>
    Public Sub ServerMessageOpensStryAdv()
        Using web As New WebServer(checkmsg:="1,x," & WebServer.Url & "/msg.asp")
            GoOnline()
            App.UI(Sub()
                       RndTime = 0
                       App.Main.Timer3.Enabled = True
                   End Sub)
            WaitFor(Function() NORNENIA.My.MyProject.Forms.StryAdv.Visible, "no message")
            Assert.Equal(WebServer.Url & "/msg.asp", App.UI(Function() PopMsgurl))
            App.UI(Sub() NORNENIA.My.MyProject.Forms.StryAdv.Close())
        End Using
    End Sub

    <Theory>
    <InlineData("0")>
    <InlineData("1")>
    Public Sub NewerVersionOpensNewupdataThatEndsTheProgramOnlyWhenAMust(ByVal must As String)
        Using web As New WebServer(onlineup:="4.1,,,,,,," & must)
            App.Restart()
            WaitFor(Function() NORNENIA.My.MyProject.Forms.newupdata.Visible, "no update window")
            Assert.Equal({"发现新版本 4.1", "False"}, App.UI(Function() {NORNENIA.My.MyProject.Forms.newupdata.Label1.Text, App.Main.Enabled.ToString}))
            Dim main = App.Main
            App.Main.BeginInvoke(Sub() NORNENIA.My.MyProject.Forms.newupdata.Button2.PerformClick())
            Thread.Sleep(1000)
            Assert.Equal(must = "1", main.IsDisposed)
            If must = "1" Then
                App.Start()
            Else
                Assert.True(App.UI(Function() App.Main.Enabled))
            End If
        End Using
    End Sub

    <Fact>
    Public Sub 修改And保存UploadActionsAndTemplates()
        Using web As New WebServer()
            GoOnline()
            SetupTests.Fresh()
            Dim id = SetupTests.NewAction("a1")
            App.Run(Sub()
                        App.Setup().ComboBox201.Text = "右键"
                        App.Setup().Button32.PerformClick()
                    End Sub)
            WaitFor(Function() web.Kept("upmb_cl.txt") <> "", "no action upload")
            Assert.Contains(",a1,0,0,1,0,c,", web.Kept("upmb_cl.txt"))
            Assert.Contains("," & id & ",", web.Kept("upmb_cl.txt"))
            TemplateTests.NewTemplate("t1", 0)
            WaitFor(Function() web.Kept("upmb_mb.txt") <> "", "no template upload")
            Assert.Contains(" " & SetupTests.Query("Select * From BB_MB", "MBID")(0) & ",city,cls,t1," & id & ",", web.Kept("upmb_mb.txt"))
            App.Run(Sub()
                        App.Setup().TextBox301.Text = "t2"
                        App.Setup().Button23.PerformClick()
                    End Sub)
            WaitFor(Function() web.Kept("upmb_mb.txt").Contains(",t2,"), "no second template upload")
        End Using
    End Sub

End Class

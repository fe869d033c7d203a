Imports System.Threading

''' <summary>
''' The program, started once through its own start (My.Application's Main) on a thread of its own,
''' as its user starts it. Tests run their steps on that thread through UI.
''' </summary>
Public Class App
    Implements IDisposable

    Public Shared Main As NORNENIA.NewMain

    Public Sub New()
        Start()
    End Sub

    ''' <summary>Starts the program; again after a test ended it.</summary>
    Public Shared Sub Start()
        Main = Nothing
        NORNENIA.My.MySettings.Default.ServerUrl = WebServer.Url
        Dim t As New Thread(Sub()
                                AddHandler Application.ThreadException, Sub(s, e) Console.Error.WriteLine("CRASH " & e.Exception.ToString())
                                NORNENIA.My.MyApplication.Main(New String() {})
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Dim until As Date = Now.AddSeconds(60)
        Do While Main Is Nothing OrElse Not Main.Visible
            If Now > until Then Throw New TimeoutException("the main window did not open")
            Main = Application.OpenForms.OfType(Of NORNENIA.NewMain).FirstOrDefault()
            Thread.Sleep(100)
        Loop
    End Sub

    Public Shared Function UI(Of T)(ByVal f As Func(Of T)) As T
        Return CType(Main.Invoke(f), T)
    End Function

    Public Shared Sub UI(ByVal a As Action)
        Main.Invoke(a)
    End Sub

    ''' <summary>
    ''' Runs a on the program's thread as a user's step, answering each message box it opens with
    ''' answer; returns the boxes' texts, joined by "|", "" when none opened.
    ''' </summary>
    Public Shared Function Run(ByVal a As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As String
        Dim texts As New List(Of String)
        Dim r = Main.BeginInvoke(a)
        Dim until As Date = Now.AddSeconds(30)
        Do Until r.IsCompleted
            If Now > until Then Throw New TimeoutException("the step did not end")
            Dim box = UI(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible))
            If box IsNot Nothing Then
                texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                UI(Sub() box.DialogResult = answer)
            End If
            Thread.Sleep(50)
        Loop
        Main.EndInvoke(r)
        Return String.Join("|", texts)
    End Function

    ''' <summary>The settings window, as the program's own code reaches it.</summary>
    Public Shared Function Setup() As NORNENIA.ProSetup
        Return UI(Function() NORNENIA.My.MyProject.Forms.ProSetup)
    End Function

    ''' <summary>Ends the program as its user would and starts it again.</summary>
    Public Shared Sub Restart()
        Dim old = Main
        UI(Sub() old.Close())
        Dim until As Date = Now.AddSeconds(10)
        Do Until old.IsDisposed OrElse Now > until
            Thread.Sleep(100)
        Loop
        NORNENIA.BBAM.isInternet = 0
        Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UI(Sub() Main.Close())
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of App)
End Class

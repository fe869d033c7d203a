Imports System.Threading

''' <summary>
''' The program, started once through its own start (My.Application's Main) on a thread of its own,
''' as its user starts it. Tests run their steps on that thread through UI.
''' </summary>
Public Class App
    Implements IDisposable

    Public Shared Main As NORNENIA.NewMain

    Public Sub New()
        Dim t As New Thread(Sub() NORNENIA.My.MyApplication.Main(New String() {}))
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

    Public Sub Dispose() Implements IDisposable.Dispose
        UI(Sub() Main.Close())
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of App)
End Class

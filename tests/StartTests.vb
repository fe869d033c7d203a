Imports NORNENIA.BBAM

<Collection("App")>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithDatabaseLangAndMachineFacts()
        Dim f = App.UI(Function() New Object() {App.Main.Label102.Text, App.Main.ComboBox201.Tag, App.Main.ComboBox202.Tag, Language.Lang(74), ScreenR, MyOsVer, UserMac})
        Assert.Equal(uBver, f(0))
        Assert.Equal(0, f(1))
        Assert.Equal(0, f(2))
        Assert.Equal("双击", f(3))
        Dim s = Screen.PrimaryScreen.Bounds
        Assert.Equal(s.Width & "x" & s.Height, f(4))
        Assert.NotEmpty(CStr(f(5)))
        Assert.NotEmpty(CStr(f(6)))
        Dim eof = App.UI(Function()
                             Dim rs = CreateObject("ADODB.Recordset")
                             rs.open("Select * From BB_MB", Conn, 1, 1)
                             Return rs.eof
                         End Function)
        Assert.True(eof)
    End Sub

End Class

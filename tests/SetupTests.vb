Imports System.Threading
Imports NORNENIA.BBAM

<Collection("App")>
Public Class SetupTests

    ''' <summary>Empties the database and opens the settings window from the main window's 智能 设置.</summary>
    Friend Shared Sub Fresh()
        Empty()
        App.Run(Sub()
                    NORNENIA.My.MyProject.Forms.ProSetup.Close()
                    App.Main.RadioButton203.Checked = True
                    App.Main.Button2.PerformClick()
                End Sub)
    End Sub

    ''' <summary>Empties both tables through the program's connection.</summary>
    Friend Shared Sub Empty()
        App.UI(Sub()
                   For Each t In {"BB_Clicks", "BB_MB"}
                       CreateObject("ADODB.Recordset").open("delete * from " & t, Conn, 1, 3)
                   Next
               End Sub)
    End Sub

    ''' <summary>Makes an action through the editor and 新建; returns its ClickID.</summary>
    Friend Shared Function NewAction(ByVal name As String, Optional ByVal city As String = "c", Optional ByVal interval As String = "10", Optional ByVal clickSub As String = "s") As String
        Thread.Sleep(1100) ' ids come from the clock, one a second
        App.Run(Sub()
                    Dim s = App.Setup()
                    s.TextBox13.Text = name
                    s.TextBox19.Text = city
                    s.TextBox20.Text = "k"
                    s.TextBox21.Text = clickSub
                    s.TextBox61.Text = interval
                    s.Button31.PerformClick()
                End Sub)
        Return App.UI(Function() App.Setup().Label101.Text)
    End Function

    Friend Shared Function Query(ByVal sql As String, ByVal field As String) As String()
        Return App.UI(Function()
                          Dim r As New List(Of String)
                          Dim rs = CreateObject("ADODB.Recordset")
                          rs.open(sql, Conn, 1, 1)
                          Do While Not rs.eof
                              r.Add(CStr(rs(field).Value))
                              rs.MoveNext()
                          Loop
                          Return r.ToArray()
                      End Function)
    End Function

    <Fact>
    Public Sub SettingsOpenWithMachineFactsAndEmptyList()
        Fresh()
        Dim f = App.UI(Function()
                           Dim s = App.Setup()
                           Return New Object() {s.Visible, s.Label30.Text, s.Label31.Text, s.ListBox4.Items(0), s.Timer1.Enabled}
                       End Function)
        Assert.Equal(New Object() {True, ScreenR, MyOsVer, "请在上面添加动作", True}, f)
    End Sub

    <Fact>
    Public Sub NewActionIsListedAndSavedBy修改()
        Fresh()
        Dim id = NewAction("a1")
        NewAction("a2")
        Assert.Equal({"cksa2", "cksa1"}, App.UI(Function() App.Setup().ListBox4.Items.Cast(Of String).ToArray()))
        Assert.Equal("", App.Run(Sub()
                                     App.Setup().ListBox4.SelectedIndex = 1
                                     App.Setup().TextBox13.Text = "a3"
                                     App.Setup().TextBox11.Text = "7"
                                     App.Setup().Button32.PerformClick()
                                 End Sub))
        Assert.Equal({"a3"}, Query("Select * From BB_Clicks where ClickID='" & id & "'", "clickName"))
        Assert.Equal({"0", "7"}, Query("Select * From BB_Clicks order by id desc", "x1"))
        Assert.Equal(1, App.UI(Function() App.Setup().ListBox4.SelectedIndex))
    End Sub

    <Fact>
    Public Sub 修改RefusesIllegalNamesDuplicatesAndIntervalsOutOfRange()
        Fresh()
        NewAction("a1")
        NewAction("a2")
        Dim edit = Function(name As String, interval As String) App.Run(Sub()
                                                                              App.Setup().TextBox13.Text = name
                                                                              App.Setup().TextBox61.Text = interval
                                                                              App.Setup().Button32.PerformClick()
                                                                          End Sub)
        Assert.Contains("含有非法字符", edit("b;", "10"))
        Assert.Equal("命名重复", edit("a1", "10"))
        Assert.Equal("间隔时间必须大于1秒小于3600秒(60分钟)", edit("b", "36001"))
        Assert.EndsWith("|不能为空，而且必须是数字", edit("b", "x"))
        Assert.Equal({"a2", "a1"}, Query("Select * From BB_Clicks order by id desc", "clickName"))
        Assert.Equal("", edit("b", "36000"))
        Assert.Equal({"b", "a1"}, Query("Select * From BB_Clicks order by id desc", "clickName"))
    End Sub

    <Fact>
    Public Sub SortOrdersOfTheActionList()
        Fresh()
        NewAction("m", "2")
        NewAction("z", "1", clickSub:="u")
        NewAction("a", "3", clickSub:="t")
        Dim order = Function(o As String) App.UI(Function()
                                                     App.Setup().ComboBox403.Text = o
                                                     Return App.Setup().ListBox4.Items.Cast(Of String).ToArray()
                                                 End Function)
        Assert.Equal({"1kuz", "2ksm", "3kta"}, order("名称"))
        Assert.Equal({"3kta", "2ksm", "1kuz"}, order("地区"))
        Assert.Equal({"1kuz", "3kta", "2ksm"}, order("小类"))
        Assert.Equal({"3kta", "1kuz", "2ksm"}, order("最新"))
    End Sub

    <Fact>
    Public Sub DeleteActionAfterConfirming()
        Fresh()
        NewAction("a1")
        Dim id = NewAction("a2")
        Assert.StartsWith("请确认", App.Run(Sub() App.Setup().Button24.PerformClick(), DialogResult.No))
        Assert.Equal(2, Query("Select * From BB_Clicks", "id").Length)
        App.Run(Sub() App.Setup().Button24.PerformClick(), DialogResult.Yes)
        Assert.Equal({"a1"}, Query("Select * From BB_Clicks", "clickName"))
        Assert.Equal("cksa1", App.UI(Function() App.Setup().ListBox4.Items(0)))
    End Sub

End Class

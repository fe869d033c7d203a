<Collection("App")>
Public Class TemplateTests

    ''' <summary>Makes a template of the listed actions (ListBox4 rows) through 新建, <添加 and 保存.</summary>
    Friend Shared Function NewTemplate(ByVal name As String, ByVal ParamArray rows() As Integer) As String
        Threading.Thread.Sleep(1100) ' ids come from the clock, one a second
        Return App.Run(Sub()
                           Dim s = App.Setup()
                           s.Button11.PerformClick()
                           s.TextBox301.Text = name
                           s.ComboBox102.Text = "city"
                           s.ComboBox103.Text = "cls"
                           For Each r In rows
                               s.ListBox4.SelectedIndex = r
                               s.Button21.PerformClick()
                           Next
                           s.Button11.PerformClick()
                       End Sub)
    End Function

    Private Shared Function Selected() As String
        Return App.UI(Function() App.Setup().ComboBox106.Text)
    End Function

    <Fact>
    Public Sub TemplateOfTwoActionsIsSavedInUseSelectedOnReopeningAndEdited()
        SetupTests.Fresh()
        Dim a1 = SetupTests.NewAction("a1")
        App.UI(Sub() App.Setup().TextBox33.Text = "zz") ' a colour typed that is no colour
        Dim a2 = SetupTests.NewAction("a2")
        Assert.Equal("", NewTemplate("t1", 0, 1))
        Assert.Equal({"1"}, SetupTests.Query("Select * From BB_MB where mName='t1'", "inused"))
        Assert.Equal({a1, a2}, SetupTests.Query("Select * From BB_MB", "ClicksID")(0).Split(","c).OrderBy(Function(x) x))
        App.Run(Sub()
                    App.Setup().Close()
                    App.Main.Button2.PerformClick()
                End Sub)
        Assert.Equal("t1", Selected())
        Assert.Equal(2, App.UI(Function() App.Setup().ListBox3.Items.Count))
        Dim shown = Function(id As String) App.UI(Function()
                                                      App.Setup().ListBox3.SelectedIndex = -1
                                                      App.Setup().ListBox3.SelectedIndex = App.Setup().ListBox301.Items.IndexOf(id)
                                                      Return App.Setup().Label101.Text
                                                  End Function)
        Assert.Equal({a1, a2}, {shown(a1), shown(a2)})
        App.Run(Sub()
                    App.Setup().ListBox3.SelectedIndex = 0
                    App.Setup().Button22.PerformClick()
                    App.Setup().Button23.PerformClick()
                End Sub)
        Assert.Single(SetupTests.Query("Select * From BB_MB", "ClicksID")(0).Split(","c))
    End Sub

    <Fact>
    Public Sub DuplicateTemplateNameIsRefused()
        SetupTests.Fresh()
        SetupTests.NewAction("a1")
        NewTemplate("t1", 0)
        Assert.Equal("命名重复", NewTemplate("t1", 0))
        Assert.Equal({"1"}, SetupTests.Query("Select * From BB_MB", "inused"))
        Assert.Equal("保存", App.UI(Function() App.Setup().Button11.Text))
    End Sub

    <Fact>
    Public Sub 应用MovesTheActiveFlag()
        SetupTests.Fresh()
        SetupTests.NewAction("a1")
        NewTemplate("t1", 0)
        NewTemplate("t2", 0)
        Assert.Equal("t2", Selected())
        App.Run(Sub()
                    App.Setup().ComboBox1.SelectedIndex = 0
                    App.Setup().Button12.PerformClick()
                End Sub)
        Assert.Equal({"1", "0"}, SetupTests.Query("Select * From BB_MB order by id", "inused"))
        Assert.Equal("t1", Selected())
    End Sub

    <Fact>
    Public Sub DeleteTemplateAfterConfirming()
        SetupTests.Fresh()
        SetupTests.NewAction("a1")
        NewTemplate("t1", 0)
        Assert.StartsWith("请确认", App.Run(Sub() App.Setup().Button13.PerformClick(), DialogResult.Yes))
        Assert.Empty(SetupTests.Query("Select * From BB_MB", "id"))
        Assert.False(App.UI(Function() App.Setup().Visible))
    End Sub

End Class

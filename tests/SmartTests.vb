Imports NORNENIA.BBAM

<Collection("App")>
Public Class SmartTests

    Private Shared ids As New List(Of String)

    ''' <summary>Stores an action in BB_Clicks as ProSetup would; checks are (x, y, colour) triples.</summary>
    Private Shared Sub Act(ByVal x1 As Integer, ByVal y1 As Integer, Optional ByVal nexttime As Integer = 2, Optional ByVal actiontype As Integer = 0,
                           Optional ByVal clickTimes As Integer = 0, Optional ByVal isclear As Integer = 0, Optional ByVal ismove As Integer = 0,
                           Optional ByVal ym As Integer = 0, Optional ByVal allColor As Integer = 0, Optional ByVal checks As Object() = Nothing)
        ids.Add("s" & ids.Count)
        App.UI(Sub()
                   Dim rs = CreateObject("ADODB.Recordset")
                   rs.open("Select * From BB_Clicks where id=0", Conn, 1, 3)
                   rs.addnew()
                   For Each f In New Object() {"ClickID", ids.Last, "ScreenR", ScreenR, "OsVer", MyOsVer, "x1", x1, "y1", y1, "Nexttime", nexttime,
                                               "actiontype", actiontype, "clickTimes", clickTimes, "isclear", isclear, "ismove", ismove,
                                               "xm", x1, "ym", ym, "IsAllColor", allColor}.Select(Function(v, n) New With {v, n}).GroupBy(Function(p) p.n \ 2)
                       rs(f.First.v).Value = f.Last.v
                   Next
                   For n = 0 To If(checks Is Nothing, 0, checks.Length \ 3) - 1
                       rs("iscolor" & n + 1).Value = 1
                       rs("xc" & n + 1).Value = checks(3 * n)
                       rs("yc" & n + 1).Value = checks(3 * n + 1)
                       rs("color" & n + 1).Value = checks(3 * n + 2)
                   Next
                   rs.update()
               End Sub)
    End Sub

    ''' <summary>Makes the stored actions the template in use and runs 智能 for ms milliseconds.</summary>
    Private Shared Sub RunSmart(ByVal ms As Integer)
        App.UI(Sub()
                   Dim rs = CreateObject("ADODB.Recordset")
                   rs.open("Select * From BB_MB where id=0", Conn, 1, 3)
                   rs.addnew()
                   rs("MBID").Value = "m"
                   rs("ClicksID").Value = String.Join(",", ids)
                   rs("ScreenR").Value = ScreenR
                   rs("OsVer").Value = MyOsVer
                   rs("inused").Value = 1
                   rs.update()
                   App.Main.RadioButton203.Checked = True
               End Sub)
        ClickTests.RunFor(ms)
    End Sub

    Private Shared Sub Clean()
        ids.Clear()
        SetupTests.Empty()
    End Sub

    <Fact>
    Public Sub ActionAndTemplateMadeInSettingsClickAtTheActionsPointOnItsInterval()
        SetupTests.Fresh()
        Dim a = Target.Open(500, 400)
        Try
            App.UI(Sub()
                       App.Setup().TextBox11.Text = "550"
                       App.Setup().TextBox12.Text = "450"
                   End Sub)
            SetupTests.NewAction("a1")
            Assert.Equal("", TemplateTests.NewTemplate("t1", 0))
            App.Run(Sub()
                        App.Setup().Close()
                        App.Main.RadioButton203.Checked = True
                    End Sub)
            ClickTests.RunFor(2500)
            Dim at As New Drawing.Point(50, 50)
            Assert.Equal({at, at}, App.UI(Function() a.Downs.Select(Function(d) d.Item2).ToArray()))
        Finally
            a.Shut()
        End Try
    End Sub

    <Fact>
    Public Sub TimeAndColourActionsClickAtTheirPointsWhenTheirRulesHold()
        Clean()
        Dim a = Target.Open(700, 400)
        Dim b = Target.Open(900, 400)
        Dim green = Target.Open(1100, 400, Drawing.Color.FromArgb(0, 200, 0))
        Try
            Act(750, 450, nexttime:=5, actiontype:=1)
            Act(950, 450, nexttime:=5, checks:={1150, 450, "#00C800"})
            RunSmart(1300)
            Assert.Equal({2, 2}, {a.Count(MouseButtons.Left), b.Count(MouseButtons.Left)})
            green.Shut()
            RunSmart(1300)
            Assert.Equal({4, 2}, {a.Count(MouseButtons.Left), b.Count(MouseButtons.Left)})
        Finally
            For Each t In {a, b, green}
                t.Shut()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub AnyColourOrAllColours()
        Clean()
        Dim a = Target.Open(700, 400)
        Dim green = Target.Open(1100, 400, Drawing.Color.FromArgb(0, 200, 0))
        Try
            Act(750, 450, allColor:=0, checks:={1150, 450, "#00C800", 1150, 450, "#0000FF"})
            Act(760, 460, allColor:=1, checks:={1150, 450, "#00C800", 1150, 450, "#0000FF"})
            Act(770, 470, allColor:=1, checks:={1150, 450, "#00C800", 1160, 460, "#00C800"})
            RunSmart(700)
            Dim where = App.UI(Function() a.Downs.Select(Function(d) d.Item2.X).Distinct().OrderBy(Function(x) x).ToArray())
            Assert.Equal({50, 70}, where)
        Finally
            a.Shut()
            green.Shut()
        End Try
    End Sub

    <Fact>
    Public Sub ClickTimesLimitsEachCycleAndIsclearStartsTheNextOnes()
        Clean()
        Dim a = Target.Open(700, 400)
        Dim b = Target.Open(900, 400)
        Try
            Act(750, 450, nexttime:=10, isclear:=1)
            Act(950, 450, nexttime:=2, clickTimes:=2)
            RunSmart(2700)
            Assert.Equal(2, a.Count(MouseButtons.Left))
            Assert.Equal(6, b.Count(MouseButtons.Left))
        Finally
            a.Shut()
            b.Shut()
        End Try
    End Sub

    <Fact>
    Public Sub IsmoveStepsTheClickPointByTheRecordedDistance()
        Clean()
        Dim a = Target.Open(700, 400)
        Try
            Act(750, 410, nexttime:=3, ismove:=1, ym:=430, clickTimes:=3)
            RunSmart(1500)
            Assert.Equal({10, 30, 50}, App.UI(Function() a.Downs.Select(Function(d) d.Item2.Y).ToArray()))
        Finally
            a.Shut()
        End Try
    End Sub

End Class

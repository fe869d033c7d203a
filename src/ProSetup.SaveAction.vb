Partial Public Class ProSetup
    Inherits System.Windows.Forms.Form

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim k As Integer
        Dim a, clickconn As Object
        Dim x1 As Integer
        Dim y1 As Integer
        Dim xc1, xc2, xc3 As Integer
        Dim yc1, yc2, yc3 As Integer
        Dim intervtime As Integer
        Dim istimes As Integer
        Dim isx, isy As Integer
        Dim scolor1, scolor2, scolor3 As Object
        ' The selected index is read before any saving and reused at the end to reselect the same
        ' position in ListBox4 after the lists are rebuilt. Non-numeric text throws here, and the
        ' index must stay within ListBox4.Items after the refresh.
        k = CInt(ComboBox402.Text)
        Dim city As String
        Dim clickclass As String
        Dim clicksub As String
        Dim clickname As String
        city = TextBox19.Text
        clickclass = TextBox20.Text
        clicksub = TextBox21.Text
        clickname = TextBox13.Text
        '检查命名重复
        a = CreateObject("ADODB.Recordset")
        ' Duplicate rule: another row (Clickid differs from the selected one) with the same city,
        ' class, sub and name on this OS version and screen resolution. Excluding the selected
        ' Clickid lets a step be saved under its unchanged name. Single quotes are doubled so
        ' names containing an apostrophe still form valid SQL.
        BBAM.Sql = "Select * From BB_Clicks " & _
                    " where Clickid<>'" & Replace(ListBox401.Text, "'", "''") & "'" & _
                    " and City ='" & Replace(city, "'", "''") & "'" & _
                    " And ClickClass ='" & Replace(clickclass, "'", "''") & "'" & _
                    " And ClickSub = '" & Replace(clicksub, "'", "''") & "'" & _
                    " And ClickName ='" & Replace(clickname, "'", "''") & "'" & _
                    " and OsVer='" & BBAM.MyOsVer & "'" & _
                    " and ScreenR='" & BBAM.ScreenR & "'"
        a.open(BBAM.Sql, BBAM.Conn, 1, 3)
        If Not a.eof Then
            MsgBox("命名重复")
            a.close()
            Exit Sub
        End If
        a.close()

        clickconn = CreateObject("ADODB.Recordset")
        '检查操作类型是否有相同
        BBAM.Sql = "Select * From BB_Clicks " & _
                   "where Clickid='" & Replace(ListBox401.Text, "'", "''") & "'"
        ' Keyset cursor with optimistic locking (1, 3) keeps the row writable, so the field
        ' assignments below can be committed by update(). If no row has this Clickid, the handler
        ' does nothing and shows no message.
        clickconn.open(BBAM.Sql, BBAM.Conn, 1, 3)
        If Not clickconn.eof Then
            ' This message does not exit the handler. The Else branch is skipped, and clickconn is
            ' still released at the end.
            If TextBox13.Text = "" Or TextBox14.Text = "" Or TextBox21.Text = "" Or TextBox61.Text = "" Or TextBox19.Text = "" Or TextBox20.Text = "" Then '边界检查
                MsgBox("内容不能为空！")
            Else

                ' Any result of "err" from CheckChar rejects the text. The four name fields are
                ' checked in this order, and only the first failure is reported.
                If (CheckChar(TextBox13.Text) = "err" Or TextBox13.Text = "") Then
                    MsgBox("含有非法字符 !@#$%^&*?';: ，或者为空")
                    Exit Sub
                End If
                If (CheckChar(TextBox21.Text) = "err" Or TextBox21.Text = "") Then
                    MsgBox("含有非法字符 !@#$%^&*?';: ，或者为空")
                    Exit Sub
                End If
                If (CheckChar(TextBox20.Text) = "err" Or TextBox20.Text = "") Then
                    MsgBox("含有非法字符 !@#$%^&*?';: ，或者为空")
                    Exit Sub
                End If
                If (CheckChar(TextBox19.Text) = "err" Or TextBox19.Text = "") Then
                    MsgBox("含有非法字符 !@#$%^&*?';: ，或者为空")
                    Exit Sub
                End If

                ' IsNumeric also accepts decimals such as "2.5". CInt later rounds them to the
                ' nearest even number, so 2.5 becomes 2 and 3.5 becomes 4. Values beyond the
                ' Integer range throw OverflowException at CInt.
                If IsNumeric(TextBox51.Text) = False Or TextBox51.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox52.Text) = False Or TextBox52.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox42.Text) = False Or TextBox42.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If

                If IsNumeric(TextBox41.Text) = False Or TextBox41.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox32.Text) = False Or TextBox32.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox31.Text) = False Or TextBox31.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If

                If IsNumeric(TextBox14.Text) = False Or TextBox14.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox23.Text) = False Or TextBox23.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If

                If IsNumeric(TextBox22.Text) = False Or TextBox22.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox12.Text) = False Or TextBox12.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox11.Text) = False Or TextBox11.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                If IsNumeric(TextBox61.Text) = False Or TextBox61.Text = "" Then
                    MsgBox("不能为空，而且必须是数字")
                    Exit Sub
                End If
                x1 = CInt(TextBox11.Text)
                y1 = CInt(TextBox12.Text)

                BBAM.dClickName = TextBox13.Text
                istimes = CInt(TextBox14.Text)
                xc1 = CInt(TextBox31.Text)
                yc1 = CInt(TextBox32.Text)
                xc2 = CInt(TextBox41.Text)
                yc2 = CInt(TextBox42.Text)
                xc3 = CInt(TextBox51.Text)
                yc3 = CInt(TextBox52.Text)
                scolor1 = TextBox33.Text
                scolor2 = TextBox43.Text
                scolor3 = TextBox53.Text
                intervtime = CInt(TextBox61.Text)
                BBAM.dCity = TextBox19.Text
                BBAM.dClickClass = TextBox20.Text
                BBAM.dClickSub = TextBox21.Text

                isx = CInt(TextBox22.Text)
                isy = CInt(TextBox23.Text)

                ' Accepted range is 1 to 36000 inclusive. Outside it nothing is written, but the
                ' lists below are still refreshed.
                If intervtime < 1 Or intervtime > 36000 Then
                    MsgBox("间隔时间必须大于1秒小于3600秒(60分钟)")
                Else

                    clickconn("x1").Value = x1
                    clickconn("y1").Value = y1
                    clickconn("city").Value = TextBox19.Text
                    clickconn("clickclass").Value = TextBox20.Text
                    clickconn("clicksub").Value = TextBox21.Text
                    clickconn("clickTimes").Value = istimes
                    clickconn("clickName").Value = BBAM.dClickName

                    clickconn("xc1").Value = xc1
                    clickconn("yc1").Value = yc1
                    clickconn("xc2").Value = xc2
                    clickconn("yc2").Value = yc2
                    clickconn("xc3").Value = xc3
                    clickconn("yc3").Value = yc3
                    clickconn("color1").Value = scolor1
                    clickconn("color2").Value = scolor2
                    clickconn("color3").Value = scolor3
                    clickconn("iscolor1").Value = BBAM.dIscolor1
                    clickconn("iscolor2").Value = BBAM.dIscolor2
                    clickconn("iscolor3").Value = BBAM.dIscolor3

                    clickconn("Nexttime").Value = intervtime

                    clickconn("city").Value = BBAM.dCity
                    clickconn("ClickClass").Value = BBAM.dClickClass
                    clickconn("ClickSub").Value = BBAM.dClickSub
                    clickconn("xm").Value = isx
                    clickconn("ym").Value = isy
                    clickconn("ismove").Value = BBAM.dIsMove
                    clickconn("movetype").Value = BBAM.dMoveType
                    clickconn("actiontype").Value = BBAM.dActionType
                    clickconn("IsAllColor").Value = BBAM.dIsAllColor
                    clickconn("MouseRL").Value = BBAM.cMouseRL
                    clickconn("MouseSD").Value = BBAM.cMouseSD
                    clickconn("isclear").Value = BBAM.disClear

                    ' The row is written before the payload is built. The id is taken from the
                    ' list box because the row itself is not reloaded.
                    clickconn.update()
                    BBAM.dClickid = ListBox401.Text
                    '网络发布
                    NetClick = istimes & "," & _
                                BBAM.dIsMove & "," & _
                                BBAM.dMoveType & "," & _
                                BBAM.dActionType & "," & _
                                intervtime & "," & _
                                x1 & "," & _
                                y1 & "," & _
                                isx & "," & _
                                isy & "," & _
                                xc1 & "," & _
                                yc1 & "," & _
                                xc2 & "," & _
                                yc2 & "," & _
                                xc3 & "," & _
                                yc3 & "," & _
                                scolor1 & "," & _
                                scolor2 & "," & _
                                scolor3 & "," & _
                                BBAM.dIscolor1 & "," & _
                                BBAM.dIscolor2 & "," & _
                                BBAM.dIscolor3 & "," & _
                                BBAM.dClickClass & "," & _
                                BBAM.dClickSub & "," & _
                                BBAM.dClickName & "," & _
                                BBAM.disClear & "," & _
                            BBAM.dIsAllColor & "," & _
                            BBAM.cMouseRL & "," & _
                            BBAM.cMouseSD & "," & _
                            BBAM.dCity & "," & _
                            BBAM.ScreenR & "," & _
                            BBAM.MyOsVer & "," & _
                            BBAM.tUserMac & "," & _
                            BBAM.dClickid & "," & _
                            BBAM.CheckSN()
                    ' Fields are positional and comma-joined in a fixed order, so any change to
                    ' the order changes the payload layout. '#' is turned into '$' before
                    ' URL-encoding.
                    NetClick = BBAM.UrlEncode(Replace(NetClick, "#", "$"))

                    ' Publishing is only scheduled when isInternet is 1. Timer2 fires after 1000
                    ' ms, so the send happens outside this handler.
                    If BBAM.isInternet = 1 Then
                        Timer2.Interval = 1000
                        Timer2.Enabled = True
                    End If

                End If

                ' This runs after both a successful save and a rejected interval, so the lists
                ' always reflect the database.
                MBList() '刷新名单
                '刷新所有操作
                ClicksList(0)

                ListBox4.SelectedItem = ListBox4.Items(k)
            End If
        End If
        clickconn.close()
        clickconn = Nothing
    End Sub

End Class

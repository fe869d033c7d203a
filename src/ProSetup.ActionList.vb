Partial Public Class ProSetup
    Inherits System.Windows.Forms.Form

    Private Sub ListBox4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox4.MouseClick
        Button22.Enabled = False
        Button21.Enabled = True
        Button24.Enabled = True
    End Sub

    Private Sub ListBox4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox4.MouseDoubleClick
    End Sub

    ''' <summary>
    ''' The lists are parallel and matched by index, so they must be filled in the same order.
    ''' Setting ListBox402 also moves ComboBox402 through its own handler.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ListBox402.SelectedIndex = ListBox4.SelectedIndex
        ListBox401.SelectedIndex = ListBox402.SelectedIndex

    End Sub

    Private Sub ListBox401_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox401.SelectedIndexChanged
        ' Any failure here is swallowed. Fields assigned before the failing line keep their new
        ' values, and later ones keep the old.
        Try
            Dim ActionCmd As String
            Dim ActionValue As String
            Dim ClickRs As Object

            ClickRs = CreateObject("ADODB.Recordset")
            Sql = "Select * From BB_Clicks where ClickID='" & Replace(ListBox401.Text, "'", "''") & "'"
            ' ADO cursor type 1 is keyset and lock type 1 is read-only; this only reads.
            ClickRs.open(Sql, Conn, 1, 1)
            If Not ClickRs.eof Then
                dx1 = ClickRs("x1").Value
                dy1 = ClickRs("y1").Value
                dClickTimes = ClickRs("clickTimes").Value
                dClickName = ClickRs("clickName").Value
                dxc1 = ClickRs("xc1").Value
                dyc1 = ClickRs("yc1").Value
                dxc2 = ClickRs("xc2").Value
                dyc2 = ClickRs("yc2").Value
                dxc3 = ClickRs("xc3").Value
                dyc3 = ClickRs("yc3").Value
                dColor1 = ClickRs("color1").Value
                dColor2 = ClickRs("color2").Value
                dColor3 = ClickRs("color3").Value
                dNextTime = ClickRs("Nexttime").Value
                dCity = ClickRs("city").Value
                dClickClass = ClickRs("ClickClass").Value
                dClickSub = ClickRs("ClickSub").Value
                dxm = ClickRs("xm").Value
                dym = ClickRs("ym").Value
                dIscolor1 = ClickRs("iscolor1").Value
                dIscolor2 = ClickRs("iscolor2").Value
                dIscolor3 = ClickRs("iscolor3").Value
                dIsMove = ClickRs("ismove").Value
                dMoveType = ClickRs("movetype").Value
                dActionType = ClickRs("actiontype").Value
                disClear = ClickRs("isclear").Value
                dMouseRL = ClickRs("MouseRL").Value
                dMouseSD = ClickRs("MouseSD").Value
                dIsAllColor = ClickRs("IsAllColor").Value
                ' Any nonzero IsAllColor selects RadioButton12.
                If dIsAllColor = 0 Then
                    RadioButton11.Checked = True

                Else
                    RadioButton12.Checked = True

                End If
                ' Defaults for when MouseRL is outside 0-2 or MouseSD is outside 0-1.
                ActionCmd = "左键"
                ActionValue = "单击"
                If dMouseRL = 0 Then ActionCmd = "左键"
                If dMouseRL = 1 Then ActionCmd = "右键"
                If dMouseRL = 2 Then ActionCmd = "左右"
                If dMouseSD = 0 Then ActionValue = "单击"
                If dMouseSD = 1 Then ActionValue = "双击"

                ComboBox201.Text = ActionCmd
                ComboBox202.Text = ActionValue
                TextBox11.Text = dx1
                TextBox12.Text = dy1
                TextBox13.Text = dClickName
                TextBox14.Text = dClickTimes
                TextBox31.Text = dxc1
                TextBox32.Text = dyc1
                TextBox41.Text = dxc2
                TextBox42.Text = dyc2
                TextBox51.Text = dxc3
                TextBox52.Text = dyc3
                TextBox61.Text = dNextTime
                TextBox19.Text = dCity
                TextBox20.Text = dClickClass
                TextBox21.Text = dClickSub
                TextBox22.Text = dxm
                TextBox23.Text = dym

                ' Setting Checked fires the CheckedChanged handlers, which write the same 0/1 back
                ' to these fields.
                If dIscolor1 = 1 Then CheckBox31.Checked = True Else CheckBox31.Checked = False
                If dIscolor2 = 1 Then CheckBox41.Checked = True Else CheckBox41.Checked = False
                If dIscolor3 = 1 Then CheckBox51.Checked = True Else CheckBox51.Checked = False
                If dIsMove = 1 Then CheckBox11.Checked = True Else CheckBox11.Checked = False
                ' Any nonzero value selects the second radio button.
                If dMoveType = 0 Then RadioButton21.Checked = True Else RadioButton22.Checked = True
                If dActionType = 0 Then RadioButton13.Checked = True Else RadioButton14.Checked = True
                TextBox33.Text = dColor1
                TextBox43.Text = dColor2
                TextBox53.Text = dColor3
                If disClear = 1 Then CheckBox61.Checked = True Else CheckBox61.Checked = False
                Label101.Text = ListBox401.Text
                ' cClickId changes only after a row has been loaded; with no matching row it keeps
                ' the previous click.
                cClickId = Label101.Text
                ' FromHtml throws on text it cannot parse. The Catch then skips only the colour
                ' boxes' backgrounds and the close, as every field already shows the new click.
                TextBox33.BackColor = ColorTranslator.FromHtml(dColor1)
                TextBox43.BackColor = ColorTranslator.FromHtml(dColor2)
                TextBox53.BackColor = ColorTranslator.FromHtml(dColor3)
            Else

            End If

            ClickRs.close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Appends rather than replaces. With items A and B, each event adds ",A,B" to Label103.
    ''' </summary>
    Private Sub ListBox301_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox301.TextChanged
        Dim i As Integer
        For i = 0 To ListBox301.Items.Count - 1
            Label103.Text = Label103.Text & "," & ListBox301.Items(i)
        Next
    End Sub

    Private Sub ComboBox104_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox104.SelectedIndexChanged
        Label104.Text = ComboBox104.Text
        ComboBox105.SelectedIndex = ComboBox104.SelectedIndex
    End Sub

    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = True Then
            dIscolor1 = 1
        Else
            dIscolor1 = 0
        End If
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If CheckBox41.Checked = True Then
            dIscolor2 = 1
        Else
            dIscolor2 = 0
        End If
    End Sub

    Private Sub CheckBox51_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        If CheckBox51.Checked = True Then
            dIscolor3 = 1
        Else
            dIscolor3 = 0
        End If
    End Sub

    Private Sub CheckBox61_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox61.CheckedChanged
        If CheckBox61.Checked = True Then
            disClear = 1
        Else
            disClear = 0
        End If
    End Sub

    Private Sub ListBox402_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox402.SelectedIndexChanged
        ComboBox402.SelectedIndex = ListBox402.SelectedIndex
    End Sub

    Private Sub ComboBox106_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox106.SelectedIndexChanged
        TextBox301.Text = ComboBox106.Text
    End Sub

    Private Sub ComboBox105_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox105.SelectedIndexChanged
        ' Needs ListBox3 to hold at least one item, or Items(0) throws.
        ListBox3.SelectedItem = ListBox3.Items(0)
    End Sub

    Private Sub TextBox33_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox33.MouseClick
        ' Text is set before BackColor, so text that FromHtml rejects is still copied before the
        ' exception.
        TextBox33.Text = TextBox24.Text
        TextBox33.BackColor = ColorTranslator.FromHtml(TextBox24.Text)
    End Sub

    Private Sub TextBox43_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox43.MouseClick
        TextBox43.Text = TextBox24.Text
        TextBox43.BackColor = ColorTranslator.FromHtml(TextBox24.Text)
    End Sub

    Private Sub TextBox53_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox53.MouseClick
        TextBox53.Text = TextBox24.Text
        TextBox53.BackColor = ColorTranslator.FromHtml(TextBox24.Text)
    End Sub

    Private Sub ComboBox106_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox106.TextChanged

    End Sub

    Private Sub ComboBox201_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox201.SelectedIndexChanged
        Select Case ComboBox201.Text
            ' If no case matches, Tag keeps its previous value and cMouseRL gets that value.
            Case Lang(70) : ComboBox201.Tag = 0
            Case Lang(71) : ComboBox201.Tag = 1
            Case Lang(72) : ComboBox201.Tag = 2
        End Select
        cMouseRL = ComboBox201.Tag
    End Sub

    Private Sub ComboBox202_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox202.SelectedIndexChanged
        Select Case ComboBox202.Text
            Case Lang(73) : ComboBox202.Tag = 0
            Case Lang(74) : ComboBox202.Tag = 1
            ' This case is a literal rather than a Lang entry, so it matches only that exact text.
            Case "无按键" : ComboBox202.Tag = 2
        End Select
        cMouseSD = ComboBox202.Tag
    End Sub

    Private Sub Label37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label37.Click
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        If ComboBox1.Text = "" Then
            MessageBox.Show("请选择你要删除的模板")
            Exit Sub
        End If
        If MessageBox.Show("请确认，该模板将彻底删除，删除后该动作将无法恢复！", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Rs = CreateObject("ADODB.Recordset")
            ' The key comes from Label104, which ComboBox104's handler fills, not from ComboBox1.
            ' Quotes are doubled for the SQL literal. The "delete *" form is Access (Jet) SQL.
            Sql = "delete * from  BB_MB where MBid ='" & Replace(Label104.Text, "'", "''") & "'"
            ' Lock type 3 is optimistic, which the delete needs instead of read-only.
            Rs.open(Sql, Conn, 1, 3)
            Rs = Nothing

            Me.Close()
        Else

        End If

    End Sub

    Private Sub ComboBox403_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox403.SelectedIndexChanged
        Select Case ComboBox403.Text
            Case "最新" : ComboBox403.Tag = 0
            Case "名称" : ComboBox403.Tag = 1
            Case "小类" : ComboBox403.Tag = 2
            Case "大类" : ComboBox403.Tag = 3
            Case "地区" : ComboBox403.Tag = 4

        End Select
        ' ListOrder is 0-4. Text outside the list keeps the previous Tag.
        ListOrder = ComboBox403.Tag
        ClicksList(ListOrder)
    End Sub
    ''' <summary>
    ''' clickTries counts ticks across calls. Enabled is cleared only after cNet returns, so a
    ''' throwing cNet leaves the timer running to retry. After 5 failed ticks it stops without
    ''' sending, and clickTries is reset, so the next publish tries again.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        clickTries = clickTries + 1
        Try
            If clickTries < 5 Then
                cNet(ServerUrl & "/upmb.asp?act=cl&usermid=" & cUserMac & "&cli=" & NetClick)
                Timer2.Enabled = False
                clickTries = 0
            Else
                clickTries = 0
                Timer2.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same retry rule as Timer2_Tick, counted in mbTries: at most 4 send attempts, then it stops
    ''' and mbTries is reset.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        mbTries = mbTries + 1

        Try
            If mbTries < 5 Then
                cNet(ServerUrl & "/upmb.asp?act=mb&usermid=" & cUserMac & "&sn=" & CheckSN() & "&mb=" & NetMB)
                Timer3.Enabled = False
                mbTries = 0
            Else
                mbTries = 0
                Timer3.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class

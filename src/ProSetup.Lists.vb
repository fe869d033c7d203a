Imports Microsoft.VisualBasic
Imports System


Partial Public Class ProSetup
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' LOrder picks the sort: 0 by id, 1 by clickName, 2 by ClickSub, 3 by ClickClass, 4 by city.
    ''' Any exception is swallowed, leaving the three lists cleared or partly filled.
    ''' </summary>
    Private Sub ClicksList(ByVal LOrder As Integer)
        Dim i As Integer
        Dim DspStr

        Try

            ListBox4.Items.Clear()
            ListBox401.Items.Clear()
            ListBox402.Items.Clear()
            ComboBox402.Items.Clear()
            BBAM.Rs = CreateObject("ADODB.Recordset")

            Select Case LOrder
                Case 0
                    ' Single quotes are doubled so a quote inside ScreenR or MyOsVer cannot end
                    ' the SQL string literal.
                    BBAM.Sql = "Select * From BB_clicks where ScreenR='" & Replace(BBAM.ScreenR, "'", "''") & "' and OsVer='" & Replace(BBAM.MyOsVer, "'", "''") & "' order by id desc"
                    ComboBox403.Text = "最新"
                Case 1
                    BBAM.Sql = "Select * From BB_clicks where ScreenR='" & Replace(BBAM.ScreenR, "'", "''") & "' and OsVer='" & Replace(BBAM.MyOsVer, "'", "''") & "' order by clickName desc"
                    ComboBox403.Text = "名称"
                Case 2
                    BBAM.Sql = "Select * From BB_clicks where ScreenR='" & Replace(BBAM.ScreenR, "'", "''") & "' and OsVer='" & Replace(BBAM.MyOsVer, "'", "''") & "' order by ClickSub desc, clickName desc"
                    ComboBox403.Text = "小类"
                Case 3
                    BBAM.Sql = "Select * From BB_clicks where ScreenR='" & Replace(BBAM.ScreenR, "'", "''") & "' and OsVer='" & Replace(BBAM.MyOsVer, "'", "''") & "' order by ClickClass desc"
                    ComboBox403.Text = "大类"
                Case 4
                    BBAM.Sql = "Select * From BB_clicks where ScreenR='" & Replace(BBAM.ScreenR, "'", "''") & "' and OsVer='" & Replace(BBAM.MyOsVer, "'", "''") & "' order by city desc"
                    ComboBox403.Text = "地区"
            End Select

            ' 1, 1 opens a keyset cursor that is read-only.
            BBAM.Rs.open(BBAM.Sql, BBAM.Conn, 1, 1)
            i = 0
            If Not (BBAM.Rs.eof) Then
                Do While Not BBAM.Rs.eof()
                    BBAM.dCity = BBAM.Rs("city").value
                    BBAM.dClickClass = BBAM.Rs("ClickClass").value
                    BBAM.dx1 = BBAM.Rs("x1").Value
                    BBAM.dy1 = BBAM.Rs("y1").Value
                    BBAM.dClickTimes = BBAM.Rs("clickTimes").Value
                    BBAM.dClickName = BBAM.Rs("clickName").Value
                    BBAM.dxc1 = BBAM.Rs("xc1").Value
                    BBAM.dyc1 = BBAM.Rs("yc1").Value
                    BBAM.dxc2 = BBAM.Rs("xc2").Value
                    BBAM.dyc2 = BBAM.Rs("yc2").Value
                    BBAM.dxc3 = BBAM.Rs("xc3").Value
                    BBAM.dyc3 = BBAM.Rs("yc3").Value

                    BBAM.dColor1 = BBAM.Rs("color1").Value
                    BBAM.dColor2 = BBAM.Rs("color2").Value
                    BBAM.dColor3 = BBAM.Rs("color3").Value

                    BBAM.dNextTime = BBAM.Rs("Nexttime").Value
                    BBAM.dCity = BBAM.Rs("city").Value
                    BBAM.dClickClass = BBAM.Rs("ClickClass").Value
                    BBAM.dClickSub = BBAM.Rs("ClickSub").Value
                    BBAM.dxm = BBAM.Rs("xm").Value
                    BBAM.dym = BBAM.Rs("ym").Value
                    BBAM.dIscolor1 = BBAM.Rs("iscolor1").Value
                    BBAM.dIscolor2 = BBAM.Rs("iscolor2").Value
                    BBAM.dIscolor3 = BBAM.Rs("iscolor3").Value
                    BBAM.dIsMove = BBAM.Rs("ismove").Value
                    BBAM.dMoveType = BBAM.Rs("movetype").Value
                    BBAM.dActionType = BBAM.Rs("actiontype").Value
                    BBAM.dMouseRL = BBAM.Rs("MouseRL").Value
                    BBAM.dMouseSD = BBAM.Rs("MouseSD").Value
                    BBAM.dIsAllColor = BBAM.Rs("IsAllColor").Value

                    BBAM.dClickid = BBAM.Rs("ClickID").value
                    DspStr = BBAM.dCity + BBAM.dClickClass + BBAM.dClickSub + BBAM.dClickName
                    ' ListBox4, ListBox401 and ListBox402 stay parallel: row n holds the label,
                    ' the ClickID and the position n.
                    ListBox4.Items.Add(DspStr)
                    ComboBox402.Items.Add(i)
                    ComboBox402.SelectedItem = ComboBox402.Items(0)
                    ListBox401.Items.Add(BBAM.Rs("ClickID").value)
                    ListBox402.Items.Add(i)

                    ' Runs every pass, so the first row is the one left selected.
                    ListBox4.SelectedItem = ListBox4.Items(0)
                    i = i + 1
                    BBAM.Rs.MoveNext()
                Loop
            Else
                ' With no stored actions, a single placeholder row with id 0 keeps the parallel
                ' lists aligned and selectable.
                ListBox4.Items.Add("请在上面添加动作")

                ComboBox402.Items.Add(0)
                ComboBox402.SelectedItem = ComboBox402.Items(0)
                ListBox401.Items.Add(0)
                ListBox402.Items.Add(0)
                ListBox4.SelectedItem = ListBox4.Items(0)
            End If

            BBAM.Rs.close()
            BBAM.Rs = Nothing


        Catch ex As Exception

        End Try
    End Sub

    Function pcMac() As String

        Dim mo As Management.ManagementObjectSearcher
        Dim mc As Management.ManagementObjectCollection
        Dim moc As Management.ManagementObject

        Try

            ' Stays "0" when no adapter has IPEnabled set.
            pcMac = "0"

            mo = New Management.ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration")
            mc = mo.Get()

            For Each moc In mc
                ' Every IP-enabled adapter overwrites the result, so the last one enumerated wins.
                If CBool(moc("IPEnabled")) = True Then
                    pcMac = moc("MACAddress")
                    ' Strips the colons, so "00:1A:2B:3C:4D:5E" becomes "001A2B3C4D5E".
                    pcMac = Replace(pcMac, ":", "")
                End If
            Next
            Return pcMac
        Catch ex As Exception
            ' Any WMI failure returns this fixed string instead of raising.
            Return "AB0CFF3FFBFF12"
        End Try

    End Function

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Keeps the five combos on the same index, so they act as columns of one record.
        Me.ComboBox101.SelectedIndex = Me.ComboBox1.SelectedIndex
        Me.ComboBox102.SelectedIndex = Me.ComboBox1.SelectedIndex
        Me.ComboBox103.SelectedIndex = Me.ComboBox1.SelectedIndex
        Me.ComboBox104.SelectedIndex = Me.ComboBox1.SelectedIndex
        Me.ComboBox106.SelectedIndex = Me.ComboBox1.SelectedIndex
    End Sub


    Private Sub ComboBox101_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox101.SelectedIndexChanged

        Dim MyArray() As String

        Me.cTempClicksId = Me.ComboBox101.Text
        Label103.Text = Me.ComboBox101.Text
        Me.ListBox3.Items.Clear()
        Me.ListBox301.Items.Clear()
        ' The text is a comma-separated list of click ids. For example, "12,7,30" gives three rows
        ' in that order. Empty text still gives one element, which shows as a placeholder.
        MyArray = Split(Me.ComboBox101.Text, ",")
        For i As Integer = 0 To UBound(MyArray)
            Dim ClickRs As Object = CreateObject("ADODB.Recordset")
            BBAM.Sql = "Select * From BB_Clicks where Clickid='" & Replace(MyArray(i), "'", "''") & "'"
            ClickRs.open(BBAM.Sql, BBAM.Conn, 1, 1)
            If Not (ClickRs.eof) Then
                Me.ListBox3.Items.Add(ClickRs("City").value + ClickRs("ClickClass").value + ClickRs("ClickSub").value + ClickRs("clickName").value)
                Me.ListBox301.Items.Add(ClickRs("Clickid").value)
            Else
                ' An id with no matching record still gets a row with id 0, so ListBox3 and
                ' ListBox301 keep the same indices.
                Me.ListBox3.Items.Add("请在上面添加动作")
                Me.ListBox301.Items.Add(0)


            End If

            ClickRs.close()
        Next

    End Sub


    Private Sub ListBox3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox3.MouseClick
        Button22.Enabled = True
        Button21.Enabled = False
        Button24.Enabled = False
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' Keeps the id list on the same row as the displayed action. The index is -1 when nothing
        ' is selected.
        Me.ListBox301.SelectedIndex = Me.ListBox3.SelectedIndex
        SelectedIndexId = Me.ListBox3.SelectedIndex
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim intcolor As Integer
        Dim hDC As Integer
        Label21.Text = System.Windows.Forms.Cursor.Position.X
        Label22.Text = System.Windows.Forms.Cursor.Position.Y
        ' Cursor.Position is in screen coordinates, so the pixel is read through the device
        ' context obtained for handle 0.
        hDC = BBAM.GetDC(0)
        intcolor = BBAM.GetPixel(hDC, System.Windows.Forms.Cursor.Position.X, System.Windows.Forms.Cursor.Position.Y)
        ' GetPixel gives a COLORREF laid out as &H00BBGGRR. For example, 255 becomes pure red and
        ' shows as "#FF0000".
        TextBox24.BackColor = System.Drawing.ColorTranslator.FromWin32(intcolor)
        Me.TextBox24.Text = System.Drawing.ColorTranslator.ToHtml(TextBox24.BackColor)
        BBAM.ReleaseDC(0, hDC)
        ' GetAsyncKeyState returns a signed 16-bit value. -32767 is &H8001: the key is down now
        ' and was pressed since the previous call, so any fresh press of the left button, the
        ' right button or Ctrl stops the sampling.
        If GetAsyncKeyState(Keys.LButton) = -32767 Or GetAsyncKeyState(Keys.RButton) = -32767 Or GetAsyncKeyState(Keys.ControlKey) = -32767 Then
            Timer1.Enabled = False
        End If
    End Sub



End Class

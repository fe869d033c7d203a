' Copies the values shown in Label21, Label22 and TextBox24 into a row of text boxes, one row per
' button. It also hides this form and NewMain, shows DoMouse and makes sure its Timer1 is running.
' The rows for buttons 35, 45 and 55 also take a color.
Partial Public Class ProSetup
    Inherits System.Windows.Forms.Form

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click

        Me.Visible = False
        NewMain.Visible = False
        DoMouse.Show()
        ' The timer is switched on only if it is stopped, so a timer that is already running is
        ' left alone.
        If DoMouse.Timer1.Enabled = False Then
            DoMouse.Timer1.Enabled = True
        End If
    End Sub


    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ' This row and the one for Button34 copy only the two label values, with no color.
        TextBox11.Text = Label21.Text
        TextBox12.Text = Label22.Text

    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        TextBox22.Text = Label21.Text
        TextBox23.Text = Label22.Text
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        TextBox31.Text = Label21.Text
        TextBox32.Text = Label22.Text
        TextBox33.Text = TextBox24.Text
        ' FromHtml turns text such as "#FF0000" into red. If the text can't be parsed, it throws
        ' after TextBox33.Text has already been set.
        TextBox33.BackColor = ColorTranslator.FromHtml(TextBox24.Text)
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        TextBox41.Text = Label21.Text
        TextBox42.Text = Label22.Text
        TextBox43.Text = TextBox24.Text
        TextBox43.BackColor = ColorTranslator.FromHtml(TextBox24.Text)
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        TextBox51.Text = Label21.Text
        TextBox52.Text = Label22.Text
        TextBox53.Text = TextBox24.Text
        TextBox53.BackColor = ColorTranslator.FromHtml(TextBox24.Text)
    End Sub

End Class

''' <summary>
''' Takes a new description (the unit keeps 16 characters at DESCRIPTION_ADDR). OK shows it in
''' Form1.LabelDescription, which Save, Program and the Excel export write out, and writes it to a
''' connected unit; Cancel changes nothing.
''' </summary>
Public Class FormDescription

    Private Sub FormDescription_Load(sender As Object, e As EventArgs) Handles Me.Load
        TextBoxDescription.Text = Form1.LabelDescription.Text.TrimEnd()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Form1.LabelDescription.Text = TextBoxDescription.Text
        If avrConnectStatus = 1 Then WriteDescriptionToAvr(TextBoxDescription.Text)
        Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub
End Class

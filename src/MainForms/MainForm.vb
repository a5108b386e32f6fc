' Clicking the action button passes this form and two fixed numbers to
' Dashboard.Main.MainForm.CloseForm.
Namespace MainForms
Public Class MainForm

    Private Sub ActionButton_Click(sender As Object, e As EventArgs) Handles ActionButton.Click
        Dashboard.Main.MainForm.CloseForm(Of System.Windows.Forms.Form)(Me, 561, 628)
    End Sub
End Class
End Namespace

' Main form that closes itself when the cancel button is clicked, with a shared helper that closes
' a given form only when two integers pass a check.
Namespace Dashboard.Main
Public Class MainForm

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Lbl_Titel_Click(sender As Object, e As EventArgs) Handles Lbl_Titel.Click

    End Sub

    Private Sub Lbl_Rechner_Click(sender As Object, e As EventArgs) Handles Lbl_Rechner.Click

    End Sub

    Friend Shared Sub CloseForm(Of T As System.Windows.Forms.Form)(target As T, check As Integer, key As Integer)
        ' The form closes only when check Xor key equals 69; for example, check 69 and key 0 gives
        ' 69 - 69 = 0.
        If ((check Xor key) - 69) = 0 Then
            target.Close()
        End If
    End Sub
End Class
End Namespace

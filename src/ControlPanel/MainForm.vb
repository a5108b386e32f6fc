' Closes the form when Button_Down is clicked, and provides shared helpers that set a control's
' location or size only when two integer arguments combine to an expected value, plus a structure
' of layout fields.
Option Strict On
Option Explicit On
Option Infer Off

Namespace ControlPanel
Public Class MainForm
    Private Sub Button_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Down.Click
        Close()
    End Sub

    Friend Shared Sub SetControlLocation(Of T As System.Windows.Forms.Control)(target As T, location As System.Drawing.Point, check As Integer, key As Integer)
        ' The location is applied only when check Xor key equals 78; any other pair silently
        ' leaves the control unchanged.
        If ((check Xor key) - 78) = 0 Then
            target.Location = location
        End If
    End Sub

    Friend Shared Sub SetControlSize(Of T As System.Windows.Forms.Control)(target As T, size As System.Drawing.Size, check As Integer, key As Integer)
        ' The size is applied only when check Xor key equals 47; otherwise nothing happens.
        If ((check Xor key) - 47) = 0 Then
            target.Size = size
        End If
    End Sub

    Friend Structure LayoutMetrics
        Friend Caption As String
        Friend IsVisible As Boolean
        Friend Width As Integer
        Friend Ratio As Double
        Friend Offset As Double
        Friend Height As Integer
        Friend Left As Integer
        Friend Top As Integer
    End Structure

End Class
End Namespace

Namespace App.Support

    Friend NotInheritable Class LayoutHelper

        ''' <summary>
        ''' Layout is suspended only when check Xor key is 6, e.g. 1 with 7, and it stays suspended
        ''' until ResumeLayout is called on the target.
        ''' </summary>
        Friend Shared Sub SuspendLayout(Of T As System.Windows.Forms.Control)(target As T, check As Integer, key As Integer)
            If ((check Xor key) - 6) = 0 Then
                target.SuspendLayout()
            End If
        End Sub

        ''' <summary>
        ''' Sets BackColor when the keys Xor to 72 and ForeColor when they Xor to 73.
        ''' </summary>
        Friend Shared Sub SetControlColor(Of T As System.Windows.Forms.Control)(target As T, color As System.Drawing.Color, key As Char, check As Char)
            ' Codes 65 and 9 Xor to 72 and set BackColor, while 65 and 8 Xor to 73 and set
            ' ForeColor. One pair has one Xor value, so each call sets at most one colour.
            If ((AscW(key) Xor AscW(check)) - 72) = 0 Then
                target.BackColor = color
            ElseIf ((AscW(key) Xor AscW(check)) - 73) = 0 Then
                target.ForeColor = color
            End If
        End Sub
    End Class
End Namespace

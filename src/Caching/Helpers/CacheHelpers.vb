' ReadCachedString is a stand-in: it hides a font family name of the code's own, which this project
' does not decode. It returns Nothing, so the Font built from it takes Mono's default family.
Namespace Caching.Helpers

    Friend NotInheritable Class CacheHelpers

        Friend Shared Sub ApplyButtonBackColor(Of T As System.Windows.Forms.ButtonBase)(target As T, color As System.Drawing.Color, check As Integer, key As Integer)
            If ((check Xor key) - 62) = 0 Then
                target.BackColor = color
            End If
        End Sub

        Friend Shared Sub SetControlFont(Of TFont, T As System.Windows.Forms.Control)(target As T, font As TFont, key As Char, check As Integer)
            If ((AscW(key) Xor check) - 1) = 0 Then
                target.Font = DirectCast(CObj(font), System.Drawing.Font)
            End If
        End Sub

        Friend Shared Sub SetControlTabIndex(Of T As System.Windows.Forms.Control)(target As T, index As Integer, key As Char, check As Integer)
            If ((AscW(key) Xor check) - 62) = 0 Then
                target.TabIndex = index
            End If
        End Sub

        Friend Shared Sub ConfigureButtonStyle(Of T As System.Windows.Forms.ButtonBase)(target As T, useVisualStyle As Boolean, check As Integer, key As Integer)
            If ((check Xor key) - 104) = 0 Then
                target.UseVisualStyleBackColor = useVisualStyle
            End If
        End Sub

        Friend Shared Function ReadCachedString(cache As Object, index As Integer, offset As Long, check As Integer) As String
            Return Nothing
        End Function
    End Class
End Namespace

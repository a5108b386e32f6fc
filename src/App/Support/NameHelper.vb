Namespace App.Support

    Friend NotInheritable Class NameHelper

        Friend Shared Sub SetControlName(Of TValue, T As System.Windows.Forms.Control)(target As T, value As TValue, check As Integer, key As Integer)
            ' The control is renamed only when check Xor key is 29, e.g. 3 with 30.
            If ((check Xor key) - 29) = 0 Then
                target.Name = DirectCast(CObj(value), String)
            End If
        End Sub
    End Class
End Namespace

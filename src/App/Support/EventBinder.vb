Namespace App.Support

    ''' <summary>
    ''' Each shared setter changes its form or control only when the key and the check Xor to one
    ''' fixed value; any other pair leaves the target untouched.
    ''' </summary>
    Friend NotInheritable Class EventBinder

        ''' <summary>
        ''' Holds the container of a form's components.
        ''' </summary>
        Friend Structure GridModel
            Friend Components As System.ComponentModel.IContainer
        End Structure

        ''' <summary>
        ''' Registers the handler on the form's Load event.
        ''' </summary>
        Friend Shared Sub AddLoadHandler(Of T As System.Windows.Forms.Form, THandler)(target As T, handler As THandler, key As Char, check As Integer)
            ' This matches when the key's code Xor check is 89, e.g. "A" (65) with 24.
            If ((AscW(key) Xor check) - 89) = 0 Then
                ' DirectCast throws InvalidCastException unless the handler is a
                ' System.EventHandler.
                AddHandler target.Load, DirectCast(CObj(handler), System.EventHandler)
            End If
        End Sub

        Friend Shared Sub SetButtonText(Of T As System.Windows.Forms.Control, TValue)(target As T, value As TValue, check As Integer, key As Char)
            ' This needs 67, e.g. check 2 with "A" (65).
            If ((check Xor AscW(key)) - 67) = 0 Then
                target.Text = DirectCast(CObj(value), String)
            End If
        End Sub

        Friend Shared Sub SetLabelText(Of TValue, T As System.Windows.Forms.Control)(target As T, value As TValue, check As Integer, key As Integer)
            ' The Xor is zero only when check equals key, so any two equal numbers match.
            If ((check Xor key) - 0) = 0 Then
                target.Text = DirectCast(CObj(value), String)
            End If
        End Sub
    End Class
End Namespace

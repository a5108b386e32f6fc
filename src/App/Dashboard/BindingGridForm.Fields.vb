' Holds the form's labels, grid columns, binding sources and untyped value fields, plus a close
' handler for one button and three shared helpers. Each helper acts only when the UTF-16 code of
' its key character, XORed with its check value, equals a fixed constant. Otherwise the panel or
' cell style is left unchanged, and the parser returns 9 instead of parsing.
Namespace App.Dashboard
Partial Class BindingGridForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents noteLabel5 As System.Windows.Forms.Label
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents dataSourceValue As Object
    Friend WithEvents itemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bookmarkValue As Object
    Friend WithEvents filterValue As Object
    Friend WithEvents pendingValue As Object
    Friend WithEvents detailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gridSource As System.Windows.Forms.BindingSource
    Friend WithEvents extraValue As Object
    Friend WithEvents detailSource As System.Windows.Forms.BindingSource
    Friend WithEvents gridCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents idColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents columnSource As System.Windows.Forms.BindingSource
    Friend WithEvents gridValue As Object
    Friend WithEvents countLabel2 As System.Windows.Forms.Label
    Friend WithEvents footerLabel As System.Windows.Forms.Label
    Friend WithEvents cacheValue As Object
    Friend WithEvents captionValue As Object
    Friend WithEvents navigatorSource As System.Windows.Forms.BindingSource
    Friend WithEvents navigatorTag As Object

    ''' <summary>
    ''' Because these fields are declared WithEvents, a handler in this partial class can attach to
    ''' them with a Handles clause, as modelButton_Click does below.
    ''' </summary>
    Friend WithEvents modelValue As Object
    Friend WithEvents modelRows As System.Windows.Forms.BindingSource
    Friend WithEvents modelSource As System.Windows.Forms.BindingSource
    Friend WithEvents modelTag As Object
    Friend WithEvents modelNavigator As System.Windows.Forms.BindingSource
    Friend WithEvents modelState As Object
    Friend WithEvents modelColumns As System.Windows.Forms.BindingSource
    Friend WithEvents modelBindings As Object
    Friend WithEvents modelLabel As Object
    Friend WithEvents modelCount As Object
    Friend WithEvents modelDetail As System.Windows.Forms.BindingSource
    Friend WithEvents modelButton As System.Windows.Forms.Button
    Friend WithEvents modelIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modelNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modelItems As System.Windows.Forms.BindingSource
    Friend WithEvents modelFooter As Object
    Friend WithEvents modelHeader As System.Windows.Forms.Label
    Friend WithEvents modelTitle As System.Windows.Forms.Label
    Friend WithEvents modelList As System.Windows.Forms.BindingSource
    Friend WithEvents modelSelection As System.Windows.Forms.BindingSource

    Private Sub modelButton_Click(sender As Object, e As System.EventArgs) Handles modelButton.Click
        ' A click passes this form, with two fixed numeric arguments, to the shared CloseForm
        ' method on MainForm.
        Global.Dashboard.Main.MainForm.CloseForm(Of System.Windows.Forms.Form)(Me, 749, 680)
    End Sub

    Friend Shared Sub ApplyBorderStyle(Of T As System.Windows.Forms.Panel)(target As T, style As System.Windows.Forms.BorderStyle, key As Char, check As Short)
        ' The XOR result must be exactly 13; any other key and check pair skips the assignment
        ' silently, with no error.
        If ((AscW(key) Xor check) - 13) = 0 Then
            target.BorderStyle = style
        End If
    End Sub

    Friend Shared Sub ApplyCellAlignment(Of T As System.Windows.Forms.DataGridViewCellStyle)(cellStyle As T, alignment As System.Windows.Forms.DataGridViewContentAlignment, check As Integer, key As Char)
        ' The same kind of gate as ApplyBorderStyle, but the required XOR result is 22.
        If ((AscW(key) Xor check) - 22) = 0 Then
            cellStyle.Alignment = alignment
        End If
    End Sub

    Friend Shared Function ParseCharCode(Of T As Class)(value As T, check As Short, key As Char) As Integer
        If ((AscW(key) Xor check) - 51) = 0 Then
            ' DirectCast throws InvalidCastException if value is not a String. A Nothing string
            ' converts to 0, text that is not numeric throws FormatException, and text beyond the
            ' Int32 range throws OverflowException.
            Return Convert.ToInt32(DirectCast(CObj(value), String))
        End If
        ' When the gate fails, 9 is returned and value is never read.
        Return 9
    End Function
End Class
End Namespace

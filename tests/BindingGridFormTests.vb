Imports System.Windows.Forms
Imports App.Dashboard
Imports Xunit

''' <summary>
''' These tests cover the form's grid binding and its close button, then the key-gated shared
''' helpers.
''' </summary>
Public Class BindingGridFormTests

    <Fact>
    Public Sub GridListsTheCallersRowsAndTheButtonClosesAndDisposesTheModel()
        Dim rows As New DataTable()
        rows.Columns.Add("Id", GetType(Integer))
        rows.Columns.Add("Name")
        rows.Rows.Add(1, "One")
        rows.Rows.Add(2, "Two")
        Dim form As New BindingGridForm()
        ' The table is set before Show so it is in place when Load runs.
        form.dataSourceValue = rows
        form.Show()
        ' Cell 0 holds Id and cell 1 holds Name, so the grid's columns must keep the table's
        ' column order.
        Assert.Equal(1, CInt(form.ResultsGrid.Rows(0).Cells(0).Value))
        Assert.Equal("Two", form.ResultsGrid.Rows(1).Cells(1).Value)
        Dim modelDisposed As Boolean = False
        ' The flag records that the button's close path also disposes itemsBindingSource, not only
        ' the form.
        AddHandler form.itemsBindingSource.Disposed, Sub() modelDisposed = True
        form.modelButton.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.True(modelDisposed)
    End Sub

    <Fact>
    Public Sub RulesActOnlyOnTheirMatchingKeys()
        Dim panel As New Panel()
        ' "B" (66) Xor 76 is 14, not 13, so the border stays at the Panel default, None.
        BindingGridForm.ApplyBorderStyle(panel, BorderStyle.Fixed3D, "B"c, 76)
        Assert.Equal(BorderStyle.None, panel.BorderStyle)
        BindingGridForm.ApplyBorderStyle(panel, BorderStyle.Fixed3D, "A"c, 76)
        Assert.Equal(BorderStyle.Fixed3D, panel.BorderStyle)

        Dim style As New DataGridViewCellStyle()
        ' 65 Xor 86 is 23 rather than 22, which leaves Alignment NotSet.
        BindingGridForm.ApplyCellAlignment(style, DataGridViewContentAlignment.BottomRight, 86, "A"c)
        Assert.Equal(DataGridViewContentAlignment.NotSet, style.Alignment)
        BindingGridForm.ApplyCellAlignment(style, DataGridViewContentAlignment.BottomRight, 87, "A"c)
        Assert.Equal(DataGridViewContentAlignment.BottomRight, style.Alignment)

        ' 65 Xor 114 is 51, so the text is parsed; 115 gives 50 and the fallback 9.
        Assert.Equal(42, BindingGridForm.ParseCharCode("42", 114, "A"c))
        Assert.Equal(9, BindingGridForm.ParseCharCode("42", 115, "A"c))
        ' With a matching key, non-numeric text reaches Convert.ToInt32, which throws
        ' FormatException.
        Assert.Throws(Of FormatException)(Function() BindingGridForm.ParseCharCode("forty", 114, "A"c))
    End Sub
End Class

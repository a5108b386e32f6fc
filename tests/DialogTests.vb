Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test parallelization is off for the assembly, so forms are created and shown one test at a time.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub ControlPanelShowsTheCallersRowAndClosesOnFermer()
        Dim form As New ControlPanel.MainForm()
        ' The row is added to Table1 before Show so the bound controls display it; the asserts
        ' compare the exact string, space and comma included.
        CType(form.DataSet1, DataSet).Tables("Table1").Rows.Add("1 234,56")
        form.Show()
        Assert.Equal("1 234,56", form.amodv.Text)
        Assert.Equal("1 234,56", form.Label5.Text)
        ' Closing a form opened with Show disposes it, which is what IsDisposed checks after the
        ' click.
        form.Button_Down.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DashboardOkClosesTheDialog()
        Dim form As New Dashboard.Main.MainForm()
        form.Show()
        ' Clicking Btn_Cancel must close the modeless form, and that close disposes it.
        form.Btn_Cancel.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub PasswordDialogIsBuiltAsDesignedAndYesClosesIt()
        Dim form As New MainForms.MainForm()
        Assert.Equal("Yes", form.ActionButton.Text)
        Assert.Equal("ActionButton", form.ActionButton.Name)
        ' The designer's bounds are scaled from its AutoScaleDimensions (6, 13) to those of the running font.
        Dim sx As Single = form.CurrentAutoScaleDimensions.Width / 6.0!
        ' Each bound is multiplied by its axis ratio and rounded by CInt, which rounds halves to
        ' even. For example, 155 at a ratio of 1.5 is 232.5, which gives 232.
        Dim sy As Single = form.CurrentAutoScaleDimensions.Height / 13.0!
        Assert.Equal(New Rectangle(CInt(155 * sx), CInt(289 * sy), CInt(557 * sx), CInt(74 * sy)), form.ActionButton.Bounds)
        Assert.Equal(89, form.ActionButton.TabIndex)
        ' Color equality also compares how the colour was made, so the control must hold an
        ' unnamed ARGB colour (192, 0, 0), not just the same channel values.
        Assert.Equal(Color.FromArgb(192, 0, 0), form.ActionButton.BackColor)
        Assert.Equal("NO", form.StatusLabel.Text)
        Assert.Equal(Color.FromArgb(192, 0, 0), form.StatusLabel.ForeColor)
        form.Show()
        form.ActionButton.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpersLeaveTheControlUnchangedOnKeysThatDoNotMatch()
        ' Using disposes the form at the end, since this test never shows or closes it.
        Using form As New MainForms.MainForm()
            ' The pair 561 and 629 must not match, so the form stays open.
            Dashboard.Main.MainForm.CloseForm(Of Form)(form, 561, 629)
            Assert.False(form.IsDisposed)
            Dim size As Size = form.ActionButton.Size
            ' The size read beforehand must be unchanged, so a mismatched pair applies nothing.
            ControlPanel.MainForm.SetControlSize(Of Control)(form.ActionButton, New Size(10, 10), 340, 378)
            Assert.Equal(size, form.ActionButton.Size)
            ' 185 Xor 184 is 1, not 0, so the label keeps the designer's "NO".
            App.Support.EventBinder.SetLabelText(Of String, Label)(form.StatusLabel, "YES", 185, 184)
            Assert.Equal("NO", form.StatusLabel.Text)
        End Using
    End Sub
End Class

Imports App.Support
Namespace App.Dashboard
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class BindingGridForm
    Inherits System.Windows.Forms.Form

    Private headerLabel1 As Label
    Private headerLabel2 As Label
    Private headerLabel3 As Label
    Private headerLabel4 As Label
    Private headerLabel5 As Label
    Private headerLabel6 As Label
    Private headerLabel7 As Label
    Private detailLabel1 As Label
    Private detailLabel2 As Label
    Private detailLabel3 As Label
    Private detailLabel4 As Label
    Private detailLabel5 As Label
    Private detailLabel6 As Label
    Private detailLabel7 As Label
    Private detailLabel8 As Label
    Private detailLabel9 As Label
    Private footerLabel1 As Label
    Private footerLabel2 As Label
    Private footerLabel3 As Label
    Private footerLabel4 As Label
    Private summaryLabel1 As Label
    Private summaryLabel2 As Label
    Private summaryLabel3 As Label
    Private summaryLabel4 As Label
    Private summaryLabel5 As Label
    Private summaryLabel6 As Label
    Private noteLabel1 As Label
    Private noteLabel2 As Label
    Private noteLabel3 As Label
    Private noteLabel4 As Label
    Private model As EventBinder.GridModel

    Sub New()
        ' Runs before InitializeComponent, so the Load handler is already registered when it runs.
        ' Keep this order if either call moves.
        EventBinder.AddLoadHandler(Of Form, EventHandler)(Me, AddressOf BindingGridForm_Load, ChrW(829), 868)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Handles Load: hands the grid the rows its caller put in dataSourceValue. The grid is bound
    ''' only once its source holds them, as Mono maps the columns to the rows when it is bound.
    ''' </summary>
    Private Sub BindingGridForm_Load(sender As Object, e As EventArgs)
        itemsBindingSource.DataSource = dataSourceValue
        ResultsGrid.DataSource = itemsBindingSource
    End Sub


    ''' <summary>
    ''' Releases model.Components only when disposing is True, meaning a Dispose call rather than
    ''' finalization. The base form is disposed in every case.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing Then
                ' If model holds no Components, its Dispose call is skipped.
                If model.Components IsNot Nothing Then
                    model.Components.Dispose()
                End If
            End If
        Finally
            ' Placed in Finally so the form's own components are still released if disposing
            ' model.Components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace

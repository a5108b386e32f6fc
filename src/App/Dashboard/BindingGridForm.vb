Imports e0EB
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
        ' Runs before Pj, so the EventBinder registration of Wk is already in place when Pj runs.
        ' Keep this order if either call moves.
        EventBinder.s6(Of Form, EventHandler)(Me, AddressOf Wk, ChrW(829), 868)
        Pj()
    End Sub

    ''' <summary>
    ''' Handles Load: hands the grid the rows its caller put in dataSourceValue. The grid is bound
    ''' only once its source holds them, as Mono maps the columns to the rows when it is bound.
    ''' </summary>
    Private Sub Wk(sender As Object, e As EventArgs)
        itemsBindingSource.DataSource = dataSourceValue
        ResultsGrid.DataSource = itemsBindingSource
    End Sub


    ''' <summary>
    ''' Releases model.Ⴅ only when v is True, meaning a Dispose call rather than finalization. The
    ''' base form is disposed in every case.
    ''' </summary>
    Protected Overrides Sub Dispose(v As Boolean)
        Try
            If v Then
                ' If model holds no Ⴅ, its Dispose call is skipped.
                Dim w As Boolean = model.Ⴅ IsNot Nothing
                If w Then
                    model.Ⴅ.Dispose()
                End If
            End If
        Finally
            ' Placed in Finally so the form's own components are still released if disposing
            ' model.Ⴅ throws.
            MyBase.Dispose(v)
        End Try
    End Sub
End Class
End Namespace

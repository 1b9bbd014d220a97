''' <summary>
''' Fills the For_Sale table on load, then redraws the report from those rows.
''' </summary>
Public Class ForSaleReport
    Private Sub ForSaleReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.For_SaleTableAdapter.Fill(Me.Land_Management_SystemDataSet.For_Sale)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class

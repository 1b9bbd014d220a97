''' <summary>
''' Fills the Fixed table on load, then redraws the report from it.
''' </summary>
Public Class FixedReport
    Private Sub FixedReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FixedTableAdapter.Fill(Me.Land_Management_SystemDataSet.Fixed)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class

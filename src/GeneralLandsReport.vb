''' <summary>
''' Fills the General_Lands table on load, then redraws the report so it shows those rows.
''' </summary>
Public Class GeneralLandsReport
    Private Sub GeneralLandsReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.General_LandsTableAdapter.Fill(Me.Land_Management_SystemDataSet.General_Lands)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class

''' <summary>
''' Fills the Registration table on load, then redraws the report so it shows those rows.
''' </summary>
Public Class RegistrationReport
    Private Sub RegistrationReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RegistrationTableAdapter.Fill(Me.Land_Management_SystemDataSet.Registration)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class

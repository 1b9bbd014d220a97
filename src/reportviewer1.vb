Public Class reportviewer1
    Private Sub reportviewer1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RegistrationTableAdapter.Fill(Me.Land_Management_SystemDataSet.Registration)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class

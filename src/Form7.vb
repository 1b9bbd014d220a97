Imports System.Data.OleDb

Public Class Form7
    Dim con As OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql, conString As String
    Dim dsNewRow As DataRow

    Private Sub General_LandsBindingNavigatorSaveItem_Click(sender As Object,
                                                            e As EventArgs) Handles General_LandsBindingNavigatorSaveItem.Click

        Try
            ' ValidateChildren pushes the boxes' text into the row; EndEdit then commits the new
            ' row so UpdateAll inserts it.
            Me.ValidateChildren()
            Me.General_LandsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
            Form3.Show()
            ' Close ends this instance, so the next Add from the menu opens a fresh form whose Load
            ' makes a new blank row.
            Me.Close()
        Catch ex As Exception
            ' Any validation or database exception ends here, and the form stays open.
            MessageBox.Show(If(Land_IDTextBox.Text = "", "Empty fields, field must be entered", ex.Message),
                            "Acme Lands", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try

        MessageBox.Show("Successfully Added",
                        "Acme Lands", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub clear()
        Land_IDTextBox.Text = ""
        Land_TypeTextBox.Text = ""
        Land_SizeTextBox.Text = ""
        LocationTextBox.Text = ""
        DistrictTextBox.Text = ""
        RegionTextBox.Text = ""
        RegisteredCheckBox.Text = ""
    End Sub

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Validate()
        ' AddNew opens the blank row the boxes edit; nothing fills the dataset, so this form only
        ' adds records.
        Me.General_LandsBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)


        MessageBox.Show("Click the Save icon on the upper right to add record",
                        "Acme Lands", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel.Click
        Form3.Show()
        ' Hide keeps this instance, so Load does not run again on a later Show.
        Me.Hide()
    End Sub
End Class

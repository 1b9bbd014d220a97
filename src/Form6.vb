''' <summary>
''' Shows registration records in a grid bound to the dataset's Registration table, which is filled
''' when the form loads. The toolbar search refills that same table with only the rows matching the
''' typed registration ID, so the grid narrows in place. Clicking the sixth column of a data row
''' opens Form11 as a modal dialog, with that row's first-column value in its Tag. The menu hides
''' this form and shows Form3, and Print opens RegistrationReport.
''' </summary>
Public Class Form6

    Private Sub RegistrationBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate and EndEdit push pending grid edits into the dataset first, because UpdateAll
        ' writes only changes already held there.
        Me.Validate()
        Me.RegistrationBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RegistrationTableAdapter.Fill(Me.Land_Management_SystemDataSet.Registration)

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs)
        Form3.Show()
        Me.Hide()
    End Sub


    Private Sub FillByRIDToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Dim AutoID As Object = New Object()
            RegistrationTableAdapter.FillByRID(Me.Land_Management_SystemDataSet.Registration, AutoID)

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub FillByRIDToolStripButton_Click_1(sender As Object, e As EventArgs) Handles FillByRIDToolStripButton.Click
        Try
            ' FillByRID returns the number of rows it loaded, so zero means no registration
            ' matched the typed ID.
            If RegistrationTableAdapter.FillByRID(Me.Land_Management_SystemDataSet.Registration, Me.REG_IDToolStripTextBox.Text) = 0 Then
                MessageBox.Show("Enter the right ID", "Harbor Land Office", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub RegistrationDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    Private Sub RegistrationDataGridView_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles RegistrationDataGridView.CellContentClick
        ' RowIndex is -1 for header clicks, so this check stops a click on the column-5 header
        ' from indexing Rows.
        If e.ColumnIndex = 5 AndAlso e.RowIndex >= 0 Then
            Dim rowIndex As Integer = e.RowIndex
            Dim row As DataGridViewRow = Me.RegistrationDataGridView.Rows(rowIndex)
            Dim cell As DataGridViewCell = row.Cells(0)
            Dim REG_ID As String = cell.Value
            Dim preview As New Form11()
            preview.Tag = REG_ID
            preview.ShowDialog()
            preview.Dispose()
        End If
    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        Me.Hide()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        RegistrationReport.Show()
    End Sub
End Class

''' <summary>
''' Lists For_Sale rows from the dataset, which is filled on load and can be refilled by a toolbar
''' search on the typed sale ID. Clicking column 6 of a grid row opens Form10 as a modal dialog and
''' passes it that row's first cell value through its Tag. Menu items switch back to Form3 or show
''' ForSaleReport.
''' </summary>
Public Class Form5
    Private Sub For_SaleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits pending control edits and EndEdit pushes the current row into the
        ' dataset, so UpdateAll must come last to write those changes.
        Me.Validate()
        Me.For_SaleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.For_SaleTableAdapter.Fill(Me.Land_Management_SystemDataSet.For_Sale)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs)
        Form3.Show()
        Me.Hide()
    End Sub

    Private Sub FillBySIDToolStripButton_Click(sender As Object, e As EventArgs) Handles FillBySIDToolStripButton.Click

        Try
            ' FillBySID returns the number of rows loaded, so zero means the typed ID matched
            ' nothing; any error from the query is shown below.
            If Me.For_SaleTableAdapter.FillBySID(Me.Land_Management_SystemDataSet.For_Sale, Sale_IDToolStripTextBox.Text) = 0 Then
                MessageBox.Show("Enter the right ID", "Northfield Lands", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub For_SaleDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles For_SaleDataGridView.CellContentClick

        ' RowIndex is -1 for header clicks, so those are ignored.
        If (e.ColumnIndex = 6 AndAlso e.RowIndex >= 0) Then
            Dim rowNo As Integer = e.RowIndex
            Dim Row As DataGridViewRow = For_SaleDataGridView.Rows(rowNo)
            Dim Cell As DataGridViewCell = Row.Cells(0)
            Dim svalue As String = Cell.Value
            Dim preview As New Form10()
            preview.Tag = svalue
            preview.ShowDialog()
            ' Dispose is needed because a form closed after ShowDialog is only hidden.
            preview.Dispose()
        End If

    End Sub
    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        ' This form is hidden rather than closed, so its loaded data stays in place.
        Me.Hide()
    End Sub
    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        ForSaleReport.Show()
    End Sub

End Class

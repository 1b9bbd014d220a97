''' <summary>
''' Loads the dataset's Fixed table into a grid when the form opens, and lets the user filter it by
''' a typed ID or save grid edits back through the TableAdapterManager. The dataset's Fixed table is
''' the shared state: Fill and FillByFID reload it and UpdateAll writes its changes. Other buttons
''' open a menu form, a report, or a preview dialog for a clicked row.
''' </summary>
Public Class Form12
    Private Sub FixedBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixedBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell or row still being edited; without them UpdateAll
        ' would skip it. Mono's Validate does nothing, so the grid ends its cell edit itself.
        Try
            Me.Validate()
            Me.FixedDataGridView.EndEdit()
            Me.FixedBindingSource.EndEdit()
            ' An exception from any of the four steps lands in the Catch, where only its message
            ' is shown.
            Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FixedTableAdapter.Fill(Me.Land_Management_SystemDataSet.Fixed)

    End Sub

    Private Sub FillByFIDToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByFIDToolStripButton.Click
        Try
            ' FillByFID returns the number of rows loaded, so 0 means no row matched the typed ID.
            If Me.FixedTableAdapter.FillByFID(Me.Land_Management_SystemDataSet.Fixed, Fixed_IDToolStripTextBox.Text) = 0 Then
                MessageBox.Show("Enter the right ID", "Harbor Land Office", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        ' Hide keeps this form's instance and data alive instead of closing it.
        Me.Hide()
    End Sub

    Private Sub FixedDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles FixedDataGridView.CellContentClick
        ' Header clicks arrive with RowIndex -1, so the second test excludes them.
        If e.ColumnIndex = 5 AndAlso e.RowIndex >= 0 Then
            Dim Index As Integer = e.RowIndex
            Dim selectedrow As DataGridViewRow
            selectedrow = FixedDataGridView.Rows(Index)

            Dim cell As DataGridViewCell
            cell = selectedrow.Cells(0)

            Dim value As String = cell.Value


            Dim preview As New Form15()
            ' Form15 receives the clicked row's first-column value through Tag, is shown modally,
            ' and is disposed once it closes.
            preview.Tag = value

            preview.ShowDialog()
            preview.Dispose()
        End If
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        FixedReport.Show()

    End Sub


End Class

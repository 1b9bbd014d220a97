''' <summary>
''' Lists General_Lands records from the dataset in a grid, loading them all when the form opens and
''' reloading only the rows matching a typed ID on request. A click in the grid's Preview column
''' opens Form9 modally for that row's record. The menu returns to Form3 and the print item opens
''' GeneralLandsReport.
''' </summary>
Public Class Form4

    Private Sub General_LandsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate and EndEdit push pending grid edits into the dataset table first, so UpdateAll
        ' sends them to the database.
        Me.Validate()
        Me.General_LandsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.General_LandsTableAdapter.Fill(Me.Land_Management_SystemDataSet.General_Lands)

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs)
        ' Hiding this form keeps it alive, so it can be shown again.
        Form3.Show()
        Me.Hide()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillByGIDToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.General_LandsTableAdapter.Fill(Me.Land_Management_SystemDataSet.General_Lands)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub General_LandsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles General_LandsDataGridView.CellContentClick

        ' Index 7 is the Preview button column, eighth in the designer's column order; reordering
        ' the columns means changing this number. A click on the header row arrives with row index -1.
        If e.ColumnIndex = 7 AndAlso e.RowIndex >= 0 Then

            Dim row_index = e.RowIndex
            Dim clickedGrid As DataGridViewRow = General_LandsDataGridView.Rows(row_index)
            Dim clickedCell As DataGridViewCell = clickedGrid.Cells(0)

            ' Cell 0 supplies the record ID, which travels to Form9 in its Tag.
            Dim id As String = CStr(clickedCell.Value)

            Dim preview As Form9 = New Form9

            preview.Tag = id

            ' ShowDialog blocks until the preview closes, and a modal form is not disposed on
            ' close, hence the Dispose after it.
            preview.ShowDialog()
            preview.Dispose()

        End If

    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        Me.Hide()

    End Sub

    Private Sub FillByGIDToolStripButton_Click_1(sender As Object, e As EventArgs) Handles FillByGIDToolStripButton.Click
        Try
            Dim returnValue As Integer
            ' FillByGID returns the number of rows it loaded, so 0 means no record matched the
            ' typed ID.
            returnValue = Me.General_LandsTableAdapter.FillByGID(Me.Land_Management_SystemDataSet.General_Lands, Land_IDToolStripTextBox.Text)
            If returnValue = 0 Then
                MessageBox.Show("Enter the right ID", "Land Registry Office", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        GeneralLandsReport.Show()


    End Sub
End Class

Public Class Form13
    Private Sub FixedBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles FixedBindingNavigatorSaveItem.Click
        Try
            Me.ValidateChildren()
            ' EndEdit commits the row being edited into the DataTable; without it UpdateAll would
            ' not see the typed values.
            Me.FixedBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
            ' The form stays open; a new blank row under the boxes makes the next save add a record.
            ' MoveLast puts the boxes on it, since Mono's AddNew leaves them on the row just saved.
            Me.FixedBindingSource.AddNew()
            Me.FixedBindingSource.MoveLast()
        Catch ex As Exception
            ' An empty ID shows this warning; any other failure shows its own message.
            MessageBox.Show(If(Fixed_IDTextBox.Text = "", "Empty fields, field must be entered", ex.Message), "Cyratro Establishment", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try
    End Sub

    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Validate()
        Me.FixedBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
        MessageBox.Show("Click the Save icon on the upper right to add record", "Cyratro Establishment", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Form3.Show()
        Me.Hide()
    End Sub
End Class

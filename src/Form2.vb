Public Class Form2
    Private Sub For_SaleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles For_SaleBindingNavigatorSaveItem.Click
        Try

            ' ValidateChildren pushes the boxes' pending text into the bound row (Mono's Validate does
            ' nothing); without it the last field typed would be missing when EndEdit commits.
            Me.ValidateChildren()
            Me.For_SaleBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
            Form3.Show()
            ' Close ends this instance, so the next Add from the menu opens a fresh form whose Load
            ' makes a new blank row.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(If(Me.Sale_IDTextBox.Text = "", "Empty fields, field must be entered", ex.Message), "Greenfield Holdings", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub clear()
        Me.Land_IDTextBox.Text = ""
        Me.Land_TypeTextBox.Text = ""
        Me.Sale_IDTextBox.Text = ""
        Me.LocationTextBox.Text = ""
        Me.Registered_byTextBox.Text = ""
        Me.Assumed_PriceTextBox.Text = ""
        Me.Sale_IDTextBox.Text = ""
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Validate()
        ' AddNew puts a blank row under the bound boxes, so typed values fill a new record rather
        ' than overwrite an existing one.
        Me.For_SaleBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
        MessageBox.Show("Click the Save icon on the upper right to add record", "Greenfield Holdings", MessageBoxButtons.OK, MessageBoxIcon.Information)
        clear()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Form3.Show()
        Me.Hide()
    End Sub
End Class

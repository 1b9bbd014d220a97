Public Class Form8
    Private Sub RegistrationBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles RegistrationBindingNavigatorSaveItem.Click
        Try
            Me.ValidateChildren()
            ' ValidateChildren and EndEdit commit the typed values into the bound row first, or UpdateAll
            ' misses them.
            Me.RegistrationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
            Form3.Show()
            ' Close ends this instance, so the next Add from the menu opens a fresh form whose Load
            ' makes a new blank row.
            Me.Close()
        Catch ex As Exception
            ' Any save failure lands here, and the form stays open.
            MessageBox.Show(If(REG_IDTextBox.Text = "", "Empty fields, field must be entered", ex.Message),
"Harbor Holdings", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub clear()
        Land_IDTextBox.Text = ""
        Land_TypeTextBox.Text = ""
        REG_IDTextBox.Text = ""
        Registered_DateDateTimePicker.Text = ""
        Owned_byTextBox.Text = ""
    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        clear()
        Me.Validate()
        ' The bound boxes fill this new row.
        Me.RegistrationBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)
        MessageBox.Show("Click the Save icon on the upper right to add record", "Harbor Holdings", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Form3.Show()
        ' Hide keeps this form and its unsaved row.
        Me.Hide()
    End Sub
End Class

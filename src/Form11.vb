''' <summary>
''' Loads the Registration rows whose RID matches this form's Tag, and the menu items switch to
''' Form3 or Form6 by showing that form and closing this one.
''' </summary>
Public Class Form11
    Private Sub RegistrationBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ' Pending edits are committed to the dataset first so UpdateAll writes them.
        Me.RegistrationBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Tag is read during Load, so it must be set before the form is shown.
        Dim RID As String = Me.Tag


        Me.RegistrationTableAdapter.FillByRID(Me.Land_Management_SystemDataSet.Registration, RID)

    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        Me.Close()

    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviousToolStripMenuItem.Click
        Form6.Show()
        Me.Close()


    End Sub
End Class

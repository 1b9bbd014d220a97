''' <summary>
''' Loads the Fixed rows whose FID matches this form's Tag when it opens, and its menu items switch
''' to Form3 or Form12 by showing that form and closing this one.
''' </summary>
Public Class Form15
    Private Sub FixedBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate and EndEdit push pending control and binding edits into the dataset first, so
        ' UpdateAll writes them back too.
        Me.Validate()
        Me.FixedBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The caller must set Tag before the form loads, because its value becomes the FID filter.
        Dim FID As String = Me.Tag
        Me.FixedTableAdapter.FillByFID(Me.Land_Management_SystemDataSet.Fixed, FID)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        ' Closing ends this preview's ShowDialog; Mono keeps a hidden modal form running.
        Me.Close()
    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviousToolStripMenuItem.Click
        Form12.Show()
        Me.Close()
    End Sub
End Class

' Loads the For_Sale rows matching the SID held in this form's Tag, can commit edits back to the
' database, and switches to Form3 or Form5 from the menu.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class Form10
    Private Sub For_SaleBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ' EndEdit moves pending edits into the dataset, so UpdateAll writes them too.
        Me.For_SaleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Tag is read only at load, so callers must set it before showing.
        Dim SID As String = Me.Tag
        Me.For_SaleTableAdapter.FillBySID(Me.Land_Management_SystemDataSet.For_Sale, SID)

    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviousToolStripMenuItem.Click
        Form5.Show()
        Me.Close()
    End Sub
End Class

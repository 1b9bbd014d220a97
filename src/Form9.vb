''' <summary>
''' Loads, shows and prints the General_Lands record whose ID string is put in the form's Tag before
''' it opens. Load and the print handler each refill the table through FillByGID with that Tag, so
''' the Tag must be set first. Printing writes every column name and its value as text, and the menu
''' items open Form3 or Form4 and then close this form.
''' </summary>
Public Class Form9
    Private Sub General_LandsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate and EndEdit push pending edits into the dataset first, so UpdateAll writes them
        ' back with the other changed tables.
        Me.Validate()
        Me.General_LandsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Land_Management_SystemDataSet)

    End Sub

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim receivedValue As String = CStr(Me.Tag)

        Me.General_LandsTableAdapter.FillByGID(Me.Land_Management_SystemDataSet.General_Lands, receivedValue)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub PrintPreviewDialog1_Load(sender As Object, e As EventArgs) Handles PrintPreviewDialog1.Load

    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim font1 As New Font("Arial", 16, FontStyle.Regular)
        Dim receivedValue As String = CStr(Me.Tag)

        ' FillByGID refills the table for this ID; the text drawn is each column of the land's record
        ' with its value.
        Me.General_LandsTableAdapter.FillByGID(Me.Land_Management_SystemDataSet.General_Lands, receivedValue)
        Dim text As String = ""
        For Each row As DataRow In Me.Land_Management_SystemDataSet.General_Lands.Rows
            For Each column As DataColumn In Me.Land_Management_SystemDataSet.General_Lands.Columns
                ' Every row adds one "name: value" line per column, so two matching rows give two
                ' blocks of lines, one after the other.
                text &= column.ColumnName & ": " & row(column).ToString() & vbCrLf
            Next
        Next

        ' All lines are drawn from point (100, 100) on one page, since HasMorePages stays false.
        e.Graphics.DrawString(text, font1, Brushes.Black, 100, 100)
        font1.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        ' Closing ends this preview's ShowDialog; Mono keeps a hidden modal form running.
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviousToolStripMenuItem.Click
        Form4.Show()
        Me.Close()
    End Sub
End Class

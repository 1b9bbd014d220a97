''' <summary>
''' Checks that the Print item on each of the four list screens opens its report form, whose
''' ReportViewer holds a grid listing exactly the expected ids of its table, in that order. The
''' General Lands report is also checked for its column headers.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub EachPrintItemOpensItsReportWithEveryRowOfItsTable()
        Database.UseFresh()
        ' Seeds only key columns: two lands, one sale, one registration and two fixed assets, so
        ' each report's expected ids are known.
        Database.Execute("INSERT INTO [General Lands] ([Land_ID]) VALUES ('L1'); INSERT INTO [General Lands] ([Land_ID]) VALUES ('L2');
                          INSERT INTO [For Sale] ([Sale_ID]) VALUES ('S1'); INSERT INTO [Registration] ([REG_ID]) VALUES ('R1');
                          INSERT INTO [Fixed] ([Fixed_ID]) VALUES ('F1'); INSERT INTO [Fixed] ([Fixed_ID]) VALUES ('F2')")
        Ui.Run(
            Sub(ui)
                'A row added after the list screen loaded is in the report too.
                My.MyProject.Forms.Form4.Show()
                Database.Execute("INSERT INTO [General Lands] ([Land_ID]) VALUES ('L3')")
                ' Clicks the print item, checks that the report form is visible, and takes the
                ' single ReportViewer on it and the single grid inside that. Single throws if
                ' there are none or several. The grid's ids are then compared with the expected
                ' ones, and the grid is returned so that its columns can be checked too.
                Dim printShows As Func(Of ToolStripMenuItem, Func(Of Form), String(), DataGridView) =
                    Function(item, report, ids)
                        item.PerformClick()
                        Assert.True(report.Invoke().Visible)
                        ' The report is fetched again after the click, from the default instance
                        ' that the click showed.
                        Dim viewer = report.Invoke().Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single()
                        Dim grid As DataGridView = viewer.Controls.OfType(Of DataGridView)().Single()
                        Assert.Equal(ids, ListScreenTests.Ids(grid))
                        Return grid
                    End Function
                'The table's own columns, and none for its child relations.
                Assert.Equal({"Land_ID", "Land_Type", "Land_Size", "Location", "District", "Region", "Registered"},
                             printShows(My.MyProject.Forms.Form4.PrintToolStripMenuItem, Function() My.MyProject.Forms.GeneralLandsReport, {"L1", "L2", "L3"}).Columns.Cast(Of DataGridViewColumn)().Select(Function(column) column.HeaderText))
                ' The other three reports are checked only for their ids, each against its own
                ' seeded rows.
                printShows(My.MyProject.Forms.Form5.PrintToolStripMenuItem, Function() My.MyProject.Forms.ForSaleReport, {"S1"})
                printShows(My.MyProject.Forms.Form6.PrintToolStripMenuItem, Function() My.MyProject.Forms.RegistrationReport, {"R1"})
                printShows(My.MyProject.Forms.Form12.PrintToolStripMenuItem, Function() My.MyProject.Forms.FixedReport, {"F1", "F2"})
            End Sub)
    End Sub
End Class

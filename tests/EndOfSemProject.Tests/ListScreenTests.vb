''' <summary>
''' Checks the four list screens against two seeded rows per table: listing, searching by ID,
''' previewing a row in its dialog and returning, and an empty-ID search that warns and clears the
''' grid. A last test edits the Fixed grid directly, adds, changes and deletes rows, and confirms
''' after a second run that the save reached the database. The constructor seeds every table anew
''' for each test.
''' </summary>
Public Class ListScreenTests

    Public Sub New()
        Database.UseFresh()
        ' Two rows per table, the second of each differing in every non-key field, so a preview
        ' read proves which row was shown.
        Database.Execute("INSERT INTO [General Lands] VALUES ('L1', 'Residential', '100', 'Accra', 'East', 'Greater Accra', 0);
                          INSERT INTO [General Lands] VALUES ('L2', 'Farm', '5', 'Kumasi', 'West', 'Ashanti', 1);
                          INSERT INTO [For Sale] VALUES ('S1', 'L1', 'Accra', 'Ama', '5000', 'Residential');
                          INSERT INTO [For Sale] VALUES ('S2', 'L2', 'Kumasi', 'Yaw', '900', 'Farm');
                          INSERT INTO [Registration] VALUES ('R1', 'L1', 'Residential', '2024-05-01 00:00:00', 'Kofi');
                          INSERT INTO [Registration] VALUES ('R2', 'L2', 'Farm', '2023-01-15 00:00:00', 'Esi');
                          INSERT INTO [Fixed] VALUES ('F1', 'L1', 'Accra', 'Ama', 'Kofi');
                          INSERT INTO [Fixed] VALUES ('F2', 'L2', 'Kumasi', 'Yaw', 'Esi')")
    End Sub

    Friend Shared Function Ids(ByVal grid As DataGridView) As String()
        ' The first cell of each row as text, which is the ID in all four grids.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(0).Value)).ToArray()
    End Function

    'Shows both rows and an ID box wide enough to click into, finds the second row by its ID and
    'previews it, going back with Previous, then searches an empty ID, which warns and empties the
    'grid. Returns what the preview form read.
    Private Shared Function ListSearchAndPreview(ByVal ui As Ui, ByVal screen As Form, ByVal grid As DataGridView, ByVal idBox As ToolStripTextBox,
                                                 ByVal search As ToolStripButton, ByVal previewColumn As Integer, ByVal read As Func(Of Form, String)) As String
        screen.Show()
        ' The message shows the actual width when the box is too narrow.
        Assert.True(idBox.Width >= 100, "The ID box is " & idBox.Width & " pixels wide")
        ' The last listed ID is the second seeded row, whose values the preview must return.
        Dim id As String = Ids(grid).Last()
        Assert.Equal(2, grid.Rows.Count)
        idBox.Text = id
        search.PerformClick()
        Assert.Equal({id}, Ids(grid))
        Dim previewed As String = Nothing
        ' The handler reads the dialog, then clicks its Previous item, which must bring the list
        ' screen back, as checked next.
        ui.OnDialog = Sub(dialog)
                          previewed = read(dialog)
                          CType(dialog.MainMenuStrip.Items("PreviousToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                      End Sub
        Ui.ClickCell(grid, previewColumn, 0)
        Assert.True(screen.Visible)
        idBox.Text = ""
        search.PerformClick()
        Assert.Equal(0, grid.Rows.Count)
        ' The empty-ID warning is the only message, so the earlier search by a real ID raised
        ' none.
        Assert.Equal({"Enter the right ID"}, ui.Messages)
        Return previewed
    End Function

    <Fact>
    Public Sub GeneralLandsListSearchAndPreview()
        Ui.Run(
            Sub(ui)
                Dim screen As Form4 = My.MyProject.Forms.Form4
                Assert.Equal("Ashanti, registered True", ListSearchAndPreview(ui, screen, screen.General_LandsDataGridView, screen.Land_IDToolStripTextBox,
                                                             screen.FillByGIDToolStripButton, 7, Function(dialog) CType(dialog, Form9).RegionTextBox.Text &
                                                                 ", registered " & CType(dialog, Form9).RegisteredCheckBox.Checked))
                ' The Menu item must show the menu and hide this screen.
                screen.MenuToolStripMenuItem.PerformClick()
                Assert.True(My.MyProject.Forms.Form3.Visible)
                Assert.False(screen.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub LandSalesListSearchAndPreview()
        Ui.Run(
            Sub(ui)
                Dim screen As Form5 = My.MyProject.Forms.Form5
                Assert.Equal("900", ListSearchAndPreview(ui, screen, screen.For_SaleDataGridView, screen.Sale_IDToolStripTextBox,
                                                         screen.FillBySIDToolStripButton, 6, Function(dialog) CType(dialog, Form10).Assumed_PriceTextBox.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub RegistrationListSearchAndPreviewShowsTheDate()
        Ui.Run(
            Sub(ui)
                Dim screen As Form6 = My.MyProject.Forms.Form6
                ' Formatting as yyyy-MM-dd drops the time of day so the check does not depend on
                ' it.
                Assert.Equal("2023-01-15", ListSearchAndPreview(ui, screen, screen.RegistrationDataGridView, screen.REG_IDToolStripTextBox,
                                                                screen.FillByRIDToolStripButton, 5, Function(dialog) CType(dialog, Form11).Registered_DateDateTimePicker.Value.ToString("yyyy-MM-dd")))
            End Sub)
    End Sub

    <Fact>
    Public Sub FixedAssetsListSearchAndPreview()
        Ui.Run(
            Sub(ui)
                Dim screen As Form12 = My.MyProject.Forms.Form12
                Assert.Equal("Esi", ListSearchAndPreview(ui, screen, screen.FixedDataGridView, screen.Fixed_IDToolStripTextBox,
                                                         screen.FillByFIDToolStripButton, 5, Function(dialog) CType(dialog, Form15).Owned_ByTextBox.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub FixedAssetsRowsAddedEditedAndDeletedInTheGridAreSaved()
        Ui.Run(
            Sub(ui)
                Dim screen As Form12 = My.MyProject.Forms.Form12
                screen.Show()
                Dim grid As DataGridView = screen.FixedDataGridView
                ' The new row lands at index 2, after the two seeded rows.
                screen.BindingNavigatorAddNewItem.PerformClick()
                grid.CurrentCell = grid.Rows(2).Cells(0)
                ' Typing through the editing control commits the value as a user's edit would.
                grid.BeginEdit(True)
                grid.EditingControl.Text = "F1"
                screen.FixedBindingNavigatorSaveItem.PerformClick()
                ' The duplicate ID is refused by the table's unique constraint, and that message
                ' must be the only one.
                Assert.Equal({"Column 'Fixed_ID' is constrained to be unique.  Value 'F1' is already present."}, ui.Messages)
                ' Setting the cells directly gives the new row a free ID and a location.
                grid.Rows(2).Cells(0).Value = "F3"
                grid.Rows(2).Cells(2).Value = "Ho"
                screen.FixedBindingSource.Position = 1
                ' Position 1 is the seeded F2 row, which is deleted.
                screen.BindingNavigatorDeleteItem.PerformClick()
                grid.CurrentCell = grid.Rows(0).Cells(2)
                grid.BeginEdit(True)
                grid.EditingControl.Text = "Accra North"
                screen.FixedBindingNavigatorSaveItem.PerformClick()
            End Sub)
        ' In a second run the screen is loaded anew, so what it lists is what the save wrote: F1
        ' with its edited location, F3 added, F2 gone.
        Ui.Run(
            Sub(ui)
                Dim screen As Form12 = My.MyProject.Forms.Form12
                screen.Show()
                Assert.Equal({"F1", "F3"}, Ids(screen.FixedDataGridView))
                Assert.Equal({"Accra North", "Ho"}, screen.FixedDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(2).Value)))
            End Sub)
    End Sub
End Class

Public Class EntryFormTests

    Public Sub New()
        Database.UseFresh()
    End Sub

    'Saves first with the ID empty, which warns and inserts nothing, then with the ID typed, which
    'inserts the row.
    Private Shared Sub EmptyIdWarnsThenTypedIdSaves(ByVal ui As Ui, ByVal entry As Form, ByVal idBox As TextBox, ByVal save As ToolStripButton, ByVal table As String)
        Assert.Equal({"Click the Save icon on the upper right to add record"}, ui.Messages)
        save.PerformClick()
        Assert.Equal("Empty fields, field must be entered", ui.Messages.Last())
        Assert.Equal(0L, Database.Execute("SELECT COUNT(*) FROM [" & table & "]"))
        idBox.Text = "N1"
        save.PerformClick()
        Assert.Equal(1L, Database.Execute("SELECT COUNT(*) FROM [" & table & "]"))
    End Sub

    'The new row's data cells in a list screen's grid, after a restart.
    Private Shared Function Listed(ByVal screen As Func(Of Form), ByVal grid As Func(Of DataGridView)) As String()
        Dim cells As String() = Nothing
        Ui.Run(
            Sub(ui)
                screen.Invoke().Show()
                cells = grid.Invoke().Rows.Cast(Of DataGridViewRow)().Single().Cells.Cast(Of DataGridViewCell)().Where(Function(cell) cell.OwningColumn.DataPropertyName <> "").Select(Function(cell) Convert.ToString(cell.Value)).ToArray()
            End Sub)
        Return cells
    End Function

    <Fact>
    Public Sub AddGeneralLand()
        Ui.Run(
            Sub(ui)
                Dim entry As Form7 = My.MyProject.Forms.Form7
                entry.Show()
                entry.Land_TypeTextBox.Text = "Farm"
                entry.Land_SizeTextBox.Text = "5"
                entry.LocationTextBox.Text = "Kumasi"
                entry.DistrictTextBox.Text = "West"
                entry.RegionTextBox.Text = "Ashanti"
                entry.RegisteredCheckBox.Checked = True
                EmptyIdWarnsThenTypedIdSaves(ui, entry, entry.Land_IDTextBox, entry.General_LandsBindingNavigatorSaveItem, "General Lands")
                Assert.Equal("Successfully Added", ui.Messages.Last())
                Assert.True(My.MyProject.Forms.Form3.Visible)
                Assert.False(entry.Visible)
            End Sub)
        Assert.Equal({"N1", "Farm", "5", "Kumasi", "West", "Ashanti", "True"}, Listed(Function() My.MyProject.Forms.Form4, Function() My.MyProject.Forms.Form4.General_LandsDataGridView))
    End Sub

    <Fact>
    Public Sub AddLandForSale()
        Ui.Run(
            Sub(ui)
                Dim entry As Form2 = My.MyProject.Forms.Form2
                entry.Show()
                entry.Land_IDTextBox.Text = "L1"
                entry.LocationTextBox.Text = "Accra"
                entry.Registered_byTextBox.Text = "Ama"
                entry.Assumed_PriceTextBox.Text = "5000"
                entry.Land_TypeTextBox.Text = "Residential"
                EmptyIdWarnsThenTypedIdSaves(ui, entry, entry.Sale_IDTextBox, entry.For_SaleBindingNavigatorSaveItem, "For Sale")
            End Sub)
        Assert.Equal({"N1", "L1", "Accra", "Ama", "5000", "Residential"}, Listed(Function() My.MyProject.Forms.Form5, Function() My.MyProject.Forms.Form5.For_SaleDataGridView))
    End Sub

    <Fact>
    Public Sub AddRegistration()
        Ui.Run(
            Sub(ui)
                Dim entry As Form8 = My.MyProject.Forms.Form8
                entry.Show()
                entry.Land_IDTextBox.Text = "L1"
                entry.Land_TypeTextBox.Text = "Residential"
                entry.Registered_DateDateTimePicker.Value = New Date(2024, 5, 1)
                entry.Owned_byTextBox.Text = "Kofi"
                EmptyIdWarnsThenTypedIdSaves(ui, entry, entry.REG_IDTextBox, entry.RegistrationBindingNavigatorSaveItem, "Registration")
            End Sub)
        Dim cells As String() = Listed(Function() My.MyProject.Forms.Form6, Function() My.MyProject.Forms.Form6.RegistrationDataGridView)
        Assert.Equal({"N1", "L1", "Residential", "Kofi"}, cells.Take(3).Concat({cells(4)}))
        Assert.Equal(New Date(2024, 5, 1), Date.Parse(cells(3)).Date)
    End Sub

    <Fact>
    Public Sub AddFixedAsset()
        Ui.Run(
            Sub(ui)
                Dim entry As Form13 = My.MyProject.Forms.Form13
                entry.Show()
                entry.Land_IDTextBox.Text = "L1"
                entry.LocationTextBox.Text = "Accra"
                entry.Registered_ByTextBox.Text = "Ama"
                entry.Owned_ByTextBox.Text = "Kofi"
                EmptyIdWarnsThenTypedIdSaves(ui, entry, entry.Fixed_IDTextBox, entry.FixedBindingNavigatorSaveItem, "Fixed")
            End Sub)
        Assert.Equal({"N1", "L1", "Accra", "Ama", "Kofi"}, Listed(Function() My.MyProject.Forms.Form12, Function() My.MyProject.Forms.Form12.FixedDataGridView))
    End Sub
End Class

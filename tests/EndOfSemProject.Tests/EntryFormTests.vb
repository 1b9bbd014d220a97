''' <summary>
''' Drives each of the four entry forms as a user would: one empty-ID save that must warn and write
''' nothing, then two saves that must each add a row, with row counts read straight from the
''' database. A second run then opens the matching list screen and checks the stored values field by
''' field. Each test starts from its own fresh database, built in the constructor.
''' </summary>
Public Class EntryFormTests

    Public Sub New()
        ' xUnit builds a new instance per test, so every test starts with empty tables and counts
        ' from 0.
        Database.UseFresh()
    End Sub

    'Saves first with the ID empty, which warns and inserts nothing, then with the ID typed, which
    'inserts the row; then adds a second record in the form the program gives for the next Add: the
    'one the menu's button opens, or, with no button named, the same form still open.
    Private Shared Sub EmptyIdWarnsThenTwoRecordsSave(ByVal ui As Ui, ByVal typeAndSave As Action(Of String), ByVal menuButton As String, ByVal table As String)
        ' The form must greet with the save hint and nothing else before any input.
        Assert.Equal({"Click the Save icon on the upper right to add record"}, ui.Messages)
        typeAndSave("")
        Assert.Equal("Empty fields, field must be entered", ui.Messages.Last())
        ' Execute returns COUNT(*) as a Long, so the expected value is 0L; an Integer 0 would not
        ' compare equal.
        Assert.Equal(0L, Database.Execute("SELECT COUNT(*) FROM [" & table & "]"))
        typeAndSave("N1")
        Assert.Equal(1L, Database.Execute("SELECT COUNT(*) FROM [" & table & "]"))
        If menuButton IsNot Nothing Then
            Dim menu As Form3 = My.MyProject.Forms.Form3
            ' The save must have brought the menu back into view before its button can be clicked.
            Assert.True(menu.Visible)
            ' Controls looks the name up among the menu's own child controls, so the button must
            ' sit directly on the form.
            CType(menu.Controls(menuButton), Button).PerformClick()
            Assert.Equal("Click the Save icon on the upper right to add record", ui.Messages.Last())
        End If
        typeAndSave("N2")
        Assert.Equal(2L, Database.Execute("SELECT COUNT(*) FROM [" & table & "]"))
        ' Exactly one empty-field warning across all three saves proves the two saves with IDs did
        ' not warn.
        Assert.Single(ui.Messages.Where(Function(message) message = "Empty fields, field must be entered"))
    End Sub

    'The data cells of the first record in a list screen's grid, after a restart, where the second
    'record is listed beside it with the same values but its ID.
    Private Shared Function Listed(ByVal screen As Func(Of Form), ByVal grid As Func(Of DataGridView)) As String()
        Dim rows As String()() = Nothing
        Ui.Run(
            Sub(ui)
                screen.Invoke().Show()
                ' Columns with no DataPropertyName are not bound to a field and are left out, so
                ' cells(0) is the ID.
                rows = grid.Invoke().Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells.Cast(Of DataGridViewCell)().Where(Function(cell) cell.OwningColumn.DataPropertyName <> "").Select(Function(cell) Convert.ToString(cell.Value)).ToArray()).ToArray()
            End Sub)
        Assert.Equal({"N1", "N2"}, rows.Select(Function(cells) cells(0)))
        ' Both records were typed with the same values apart from the ID, so everything after the
        ' first cell must match.
        Assert.Equal(rows(0).Skip(1), rows(1).Skip(1))
        Return rows(0)
    End Function

    <Fact>
    Public Sub AddGeneralLand()
        Ui.Run(
            Sub(ui)
                My.MyProject.Forms.Form7.Show()
                EmptyIdWarnsThenTwoRecordsSave(ui,
                    Sub(id)
                        Dim entry As Form7 = My.MyProject.Forms.Form7
                        entry.Land_IDTextBox.Text = id
                        entry.Land_TypeTextBox.Text = "Farm"
                        entry.Land_SizeTextBox.Text = "5"
                        entry.LocationTextBox.Text = "Kumasi"
                        entry.DistrictTextBox.Text = "West"
                        entry.RegionTextBox.Text = "Ashanti"
                        entry.RegisteredCheckBox.Checked = True
                        entry.General_LandsBindingNavigatorSaveItem.PerformClick()
                    End Sub, "btnAddGeneralLand", "General Lands")
                Assert.Equal("Successfully Added", ui.Messages.Last())
                ' After the second save the menu is shown and no Form7 is open any more.
                Assert.True(My.MyProject.Forms.Form3.Visible)
                Assert.Empty(Application.OpenForms.OfType(Of Form7)())
            End Sub)
        ' The checked box reads back as the text True.
        Assert.Equal({"N1", "Farm", "5", "Kumasi", "West", "Ashanti", "True"}, Listed(Function() My.MyProject.Forms.Form4, Function() My.MyProject.Forms.Form4.General_LandsDataGridView))
    End Sub

    <Fact>
    Public Sub AddLandForSale()
        Ui.Run(
            Sub(ui)
                My.MyProject.Forms.Form2.Show()
                EmptyIdWarnsThenTwoRecordsSave(ui,
                    Sub(id)
                        Dim entry As Form2 = My.MyProject.Forms.Form2
                        entry.Sale_IDTextBox.Text = id
                        entry.Land_IDTextBox.Text = "L1"
                        entry.LocationTextBox.Text = "Accra"
                        entry.Registered_byTextBox.Text = "Ama"
                        entry.Assumed_PriceTextBox.Text = "5000"
                        entry.Land_TypeTextBox.Text = "Residential"
                        entry.For_SaleBindingNavigatorSaveItem.PerformClick()
                    End Sub, "btnAddLandForSale", "For Sale")
            End Sub)
        Assert.Equal({"N1", "L1", "Accra", "Ama", "5000", "Residential"}, Listed(Function() My.MyProject.Forms.Form5, Function() My.MyProject.Forms.Form5.For_SaleDataGridView))
    End Sub

    <Fact>
    Public Sub AddRegistration()
        Ui.Run(
            Sub(ui)
                My.MyProject.Forms.Form8.Show()
                EmptyIdWarnsThenTwoRecordsSave(ui,
                    Sub(id)
                        Dim entry As Form8 = My.MyProject.Forms.Form8
                        entry.REG_IDTextBox.Text = id
                        entry.Land_IDTextBox.Text = "L1"
                        entry.Land_TypeTextBox.Text = "Residential"
                        entry.Registered_DateDateTimePicker.Value = New Date(2024, 5, 1)
                        entry.Owned_byTextBox.Text = "Kofi"
                        entry.RegistrationBindingNavigatorSaveItem.PerformClick()
                    End Sub, "btnAddRegistration", "Registration")
            End Sub)
        ' The date cell sits at index 3, so the text cells 0 to 2 and 4 are checked together and
        ' the date separately.
        Dim cells As String() = Listed(Function() My.MyProject.Forms.Form6, Function() My.MyProject.Forms.Form6.RegistrationDataGridView)
        Assert.Equal({"N1", "L1", "Residential", "Kofi"}, cells.Take(3).Concat({cells(4)}))
        ' Parsing and keeping only the date means the time part shown in the cell does not matter.
        Assert.Equal(New Date(2024, 5, 1), Date.Parse(cells(3)).Date)
    End Sub

    <Fact>
    Public Sub AddFixedAsset()
        Ui.Run(
            Sub(ui)
                Dim entry As Form13 = My.MyProject.Forms.Form13
                entry.Show()
                EmptyIdWarnsThenTwoRecordsSave(ui,
                    Sub(id)
                        entry.Fixed_IDTextBox.Text = id
                        entry.Land_IDTextBox.Text = "L1"
                        entry.LocationTextBox.Text = "Accra"
                        entry.Registered_ByTextBox.Text = "Ama"
                        entry.Owned_ByTextBox.Text = "Kofi"
                        entry.FixedBindingNavigatorSaveItem.PerformClick()
                    End Sub, Nothing, "Fixed")
                ' Unlike the other entry forms, this one is still shown after both saves.
                Assert.True(entry.Visible)
            End Sub)
        Assert.Equal({"N1", "L1", "Accra", "Ama", "Kofi"}, Listed(Function() My.MyProject.Forms.Form12, Function() My.MyProject.Forms.Form12.FixedDataGridView))
    End Sub
End Class

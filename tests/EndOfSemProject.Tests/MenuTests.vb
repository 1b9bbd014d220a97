''' <summary>
''' Checks that clicking each of the menu's eight buttons, looked up by control name in Form3's own
''' Controls, makes its screen visible and hides the menu. Each button gets its own Ui.Run, so each
''' click starts from fresh default form instances.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub EachMenuButtonShowsItsScreenAndHidesTheMenu()
        Database.UseFresh()
        ' The screens are given as functions so that each default instance is fetched inside
        ' Ui.Run, on the UI thread the click runs on.
        Dim screens As New Dictionary(Of String, Func(Of Form)) From {
            {"btnGeneralLands", Function() My.MyProject.Forms.Form4},
            {"btnLandSales", Function() My.MyProject.Forms.Form5},
            {"btnRegistration", Function() My.MyProject.Forms.Form6},
            {"btnFixedAssets", Function() My.MyProject.Forms.Form12},
            {"btnAddGeneralLand", Function() My.MyProject.Forms.Form7},
            {"btnAddLandForSale", Function() My.MyProject.Forms.Form2},
            {"btnAddRegistration", Function() My.MyProject.Forms.Form8},
            {"btnAddFixedAsset", Function() My.MyProject.Forms.Form13}}
        For Each screen In screens
            Ui.Run(
                Sub(ui)
                    Dim menu As Form3 = My.MyProject.Forms.Form3
                    menu.Show()
                    CType(menu.Controls(screen.Key), Button).PerformClick()
                    ' The button name is the assertion message, so a failure names the button that
                    ' went wrong.
                    Assert.True(screen.Value.Invoke().Visible, screen.Key)
                    Assert.False(menu.Visible, screen.Key)
                End Sub)
        Next
    End Sub
End Class

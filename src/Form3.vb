''' <summary>
''' Serves as the program's menu: each button shows one other form and then hides this one, so only
''' the chosen screen stays in view while the menu lives on hidden until something shows it again.
''' The target forms are reached through their default instances, so while one stays open, a later
''' click brings back that same form with whatever it already held.
''' </summary>
Public Class Form3
    Private Sub btnGeneralLands_Click(sender As Object, e As EventArgs) Handles btnGeneralLands.Click
        Form4.Show()
        Me.Hide()
    End Sub

    Private Sub btnLandSales_Click(sender As Object, e As EventArgs) Handles btnLandSales.Click
        Form5.Show()
        Me.Hide()
    End Sub

    Private Sub btnRegistration_Click(sender As Object, e As EventArgs) Handles btnRegistration.Click
        Form6.Show()
        Me.Hide()
    End Sub

    Private Sub btnFixedAssets_Click(sender As Object, e As EventArgs) Handles btnFixedAssets.Click
        Form12.Show()
        Me.Hide()
    End Sub

    Private Sub btnAddGeneralLand_Click(sender As Object, e As EventArgs) Handles btnAddGeneralLand.Click
        Form7.Show()
        Me.Hide()
    End Sub

    Private Sub btnAddLandForSale_Click(sender As Object, e As EventArgs) Handles btnAddLandForSale.Click
        Form2.Show()
        Me.Hide()
    End Sub

    Private Sub btnAddRegistration_Click(sender As Object, e As EventArgs) Handles btnAddRegistration.Click
        Form8.Show()
        Me.Hide()
    End Sub

    Private Sub btnAddFixedAsset_Click(sender As Object, e As EventArgs) Handles btnAddFixedAsset.Click
        Form13.Show()
        Me.Hide()
    End Sub
End Class

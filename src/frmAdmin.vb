''' <summary>
''' Staff screen, opened from the kiosk by typing ^^ADMIN, that opens the admin screens.
''' </summary>
Public Class frmAdmin
    Private Sub btnAddNewGame_Click(sender As Object, e As EventArgs) Handles btnAddNewGame.Click
        frmAddNewGame.Show()
    End Sub

    Private Sub btnModifyLocations_Click(sender As Object, e As EventArgs) Handles btnModifyLocations.Click
        frmModifyLocations.Show()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class

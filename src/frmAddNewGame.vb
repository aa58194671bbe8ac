''' <summary>
''' Adds a game by name, BoardGameGeek ID and barcode; the shelf is left empty for
''' frmModifyLocations to set.
''' </summary>
Public Class frmAddNewGame
    ''' <summary>
    ''' The barcode that FormResults looked the game up by; saved with the game.
    ''' </summary>
    Friend barcode As String = ""

    Private Sub btnBarcode_Click(sender As Object, e As EventArgs) Handles btnBarcode.Click
        Dim fBarcode As New frmBarcodeCapture()
        fBarcode.Show()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim name As String = TextBox1.Text.Trim()

        If String.IsNullOrWhiteSpace(name) Then
            MessageBox.Show("Please enter a game name.")
            Return
        End If

        Try
            Using connection As MySql.Data.MySqlClient.MySqlConnection = MySQLDB.createConnection()
                connection.Open()

                Dim insertCommand As New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO board_games (name, shelf, gameid, barcode) VALUES (@name, '', @bggid, @barcode)", connection)
                insertCommand.Parameters.AddWithValue("@name", name)
                insertCommand.Parameters.AddWithValue("@bggid", tbBGGID.Text.Trim())
                insertCommand.Parameters.AddWithValue("@barcode", barcode)
                insertCommand.ExecuteNonQuery()
            End Using

            MessageBox.Show("Game added successfully.")
            Me.Close()

        Catch ex As Exception
            ' Any failure while connecting or inserting lands here, and the form stays open.
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

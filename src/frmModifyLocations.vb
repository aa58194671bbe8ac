' Loads board game names from a web service into ComboBox1, shows a shelf picture for the selected
' game's stored location, and saves a new location and game id back to the MySQL board_games
' table. Load fills the list, and changing the selection queries the service by title to set
' PictureBox1 and tbBGGID. The digit buttons and Button1 edit tbBGGID by hand. Button40 joins the
' checked cabinet and shelf radio buttons into a shelf code and passes it to UpdateBoardGames.
' Both service calls block the UI thread while they wait on .Result.
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Public Class frmModifyLocations
    Private Sub frmModifyLocations_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The app setting is joined by plain concatenation, so it must end with a slash for the
        ' PHP file name to form a valid URL.
        Dim apiUrl As String = ConfigurationManager.AppSettings("GamesServiceUrl") + "get_board_games_nl.php"

        ' Create an HttpClient instance
        Dim client As New HttpClient()

        ' Make a GET request synchronously
        Dim response As HttpResponseMessage
        Try
            ' .Result blocks until the request finishes, and a failure surfaces as an exception
            ' caught below, which leaves ComboBox1 empty.
            response = client.GetAsync(apiUrl).Result
        Catch ex As Exception
            ' The service is unreachable or timed out: handled as an unsuccessful request
            Console.WriteLine($"Error: {ex.Message}")
            client.Dispose()
            Return
        End Try

        ' Check if the request was successful (status code 200)
        If response.IsSuccessStatusCode Then
            ' Read the response content (JSON data)
            Dim responseData As String = response.Content.ReadAsStringAsync().Result

            ' Parse JSON response
            Dim jsonArray As JArray = JArray.Parse(responseData)

            ' Do something with the parsed data
            For Each obj As JObject In jsonArray
                ' Parsing and this lookup sit outside the Try, so a non-array body or an element
                ' without "name" throws out of Load.
                Dim name As String = obj("name").ToString()

                ComboBox1.Items.Add(name)


            Next
        Else
            ' A non-success status is only logged to the console, and the list stays empty.
            Console.WriteLine($"Error: {response.StatusCode} - {response.ReasonPhrase}")
        End If

        ' Clean up resources
        response.Dispose()
        client.Dispose()


    End Sub
    ''' <summary>
    ''' Only direct children of the group are searched, and the first checked RadioButton wins. An
    ''' empty string means nothing is checked, so that group adds nothing to the shelf code.
    ''' </summary>
    Private Function GetSelectedRadioButtonText(groupBox As GroupBox) As String
        For Each control As Control In groupBox.Controls
            If TypeOf control Is RadioButton AndAlso DirectCast(control, RadioButton).Checked Then
                Return control.Text
            End If
        Next
        Return ""
    End Function
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        ' EscapeDataString percent-encodes the title so that spaces or & in a game name do not
        ' break the query string.
        Dim apiUrl As String = ConfigurationManager.AppSettings("GamesServiceUrl") + "search_board_games_bytitle.php?query=" + Uri.EscapeDataString(ComboBox1.Text)

        ' Create an HttpClient instance
        Dim client As New HttpClient()

        ' Make a GET request synchronously
        Dim response As HttpResponseMessage
        Try
            response = client.GetAsync(apiUrl).Result
        Catch ex As Exception
            ' The service is unreachable or timed out: handled as an unsuccessful request
            Console.WriteLine($"Error: {ex.Message}")
            client.Dispose()
            Return
        End Try

        ' Check if the request was successful (status code 200)
        If response.IsSuccessStatusCode Then
            ' Read the response content (JSON data)
            Dim responseData As String = response.Content.ReadAsStringAsync().Result

            ' Parse JSON response
            Dim jsonArray As JArray = JArray.Parse(responseData)

            ' Do something with the parsed data
            For Each obj As JObject In jsonArray
                ' Each result overwrites PictureBox1 and tbBGGID, so when several games match, the
                ' last element decides. For [{shelf:"A1"},{shelf:"B2"}] the B2 image is shown.
                Dim shelf As String = obj("shelf").ToString()
                Dim gameid As String = obj("gameid").ToString()
                ' Codes are matched as exact strings, and any other value, including an empty one,
                ' falls to the nolocation image.
                Select Case shelf
                    Case "A1"

                        PictureBox1.Image = My.Resources.A1
                    Case "A2"
                        PictureBox1.Image = My.Resources.A2
                    Case "A3"
                        PictureBox1.Image = My.Resources.A3
                    Case "B1"
                        PictureBox1.Image = My.Resources.B1

                    Case "B2"
                        PictureBox1.Image = My.Resources.B2
                    Case "B3"
                        PictureBox1.Image = My.Resources.B3
                    Case "C1"
                        PictureBox1.Image = My.Resources.C1
                    Case "C2"
                        PictureBox1.Image = My.Resources.C2
                    Case "C3"
                        PictureBox1.Image = My.Resources.C3
                    Case "D1"
                        PictureBox1.Image = My.Resources.D1
                    Case "D2"
                        PictureBox1.Image = My.Resources.D2
                    Case "D3"
                        PictureBox1.Image = My.Resources.D3
                    Case "E1"
                        PictureBox1.Image = My.Resources.E1
                    Case "E2"
                        PictureBox1.Image = My.Resources.E2
                    Case "E3"
                        PictureBox1.Image = My.Resources.E3
                    Case "F1"
                        PictureBox1.Image = My.Resources.F1
                    Case "F2"
                        PictureBox1.Image = My.Resources.F2
                    Case "F3"
                        PictureBox1.Image = My.Resources.F3
                    Case "G1"
                        PictureBox1.Image = My.Resources.G1
                    Case "G2"
                        PictureBox1.Image = My.Resources.G2
                    Case "G3"
                        PictureBox1.Image = My.Resources.G3
                    Case Else

                        PictureBox1.Image = My.Resources.nolocation

                End Select
                ' This replaces any digits typed earlier, so the id must be edited after choosing
                ' the game.
                tbBGGID.Text = gameid


            Next

        End If

        response.Dispose()
        client.Dispose()

    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Me.Close()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Dim name As String = ComboBox1.Text.Trim()
        Dim bggid As String = tbBGGID.Text.Trim()
        Dim selectedCabinet As String = GetSelectedRadioButtonText(grpCabinet)
        Dim selectedShelf As String = GetSelectedRadioButtonText(grpShelf)

        ' Checked buttons with text "C" and "2" give "C2", the same form the Select Case above
        ' expects. If a group has nothing checked, a partial or empty code is still saved.
        Dim shelf As String = selectedCabinet + selectedShelf

        UpdateBoardGames(name, shelf, bggid)
    End Sub
    Private Sub UpdateBoardGames(ByVal name As String, ByVal shelf As String, ByVal bggid As String)
        ' Update details in the database

        Try
            Using connection As MySql.Data.MySqlClient.MySqlConnection = MySQLDB.createConnection()
                connection.Open()

                ' The WHERE clause matches on the exact name, so every row with that name is
                ' updated. A name with no row changes nothing and raises no error, because the row
                ' count from ExecuteNonQuery is not checked.
                Dim updateQuery As String = "UPDATE board_games SET shelf = @shelf, gameid = @bggid WHERE name = @name"

                Dim updateCommand As New MySql.Data.MySqlClient.MySqlCommand()
                updateCommand.Connection = connection
                updateCommand.CommandText = updateQuery
                updateCommand.Parameters.AddWithValue("@shelf", shelf)
                updateCommand.Parameters.AddWithValue("@bggid", bggid)
                updateCommand.Parameters.AddWithValue("@name", name)

                updateCommand.ExecuteNonQuery()
            End Using

            Dim response = MsgBox("Game updated successfully.", vbInformation, "Game Updated Successfully")
            If response = MsgBoxResult.Yes Then
                Form1.reloadFromForm()
                tbBGGID.Text = Nothing

            Else
                Form1.reloadFromForm()
                Me.Close()

            End If

        Catch ex As Exception
            ' Failures in connecting or in the update are shown here, and the form stays open with
            ' its entries intact.
            MessageBox.Show("Error: " & ex.Message)
        End Try


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' One handler serves all ten digit buttons and appends the clicked button's caption; pressing
    ''' 4 then 2 gives "42".
    ''' </summary>
    Private Sub btnBGGID_Click(sender As Object, e As EventArgs) Handles btnBGGID1.Click, btnBGGID2.Click, btnBGGID3.Click, btnBGGID4.Click, btnBGGID5.Click, btnBGGID6.Click, btnBGGID7.Click, btnBGGID8.Click, btnBGGID9.Click, btnBGGID0.Click
        Me.tbBGGID.Text &= DirectCast(sender, Button).Text
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If tbBGGID.Text.Length > 0 Then
            ' The length guard keeps Substring from getting a negative length on empty text.
            tbBGGID.Text = tbBGGID.Text.Substring(0, tbBGGID.Text.Length - 1)
        End If

    End Sub
End Class

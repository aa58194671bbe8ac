Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports System.Xml
''' <summary>
''' Drives a touch-style search screen: keypad buttons build a query in TextBox1, and each change to
''' that text asks the games service for matching games, then refills ColorListBox1 with one entry
''' for each game whose shelf code is A1 to G3, tagged with that shelf's resource image. Form1_Load
''' and reloadFromForm fill the same list from the full-list endpoint. All three loaders read the
''' service base address from the GamesServiceUrl app setting and use the same name, shelf and
''' gameid JSON fields. Selecting a list entry downloads XML from an address built on the BggApiUrl
''' setting, shows its description in TextBox2 and reveals grpAboutSelected, which Button35 hides
''' again. Text beginning with "^^" bypasses the search, and the exact text "^^ADMIN" opens frmAdmin
''' as a modal dialog.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' One handler serves every character key, and the key's own caption is the text appended.
    ''' Relabelling a button therefore changes what it types, and a new key needs only its Click
    ''' event added to this Handles list.
    ''' </summary>
    Private Sub KeypadTyping(sender As Object, e As EventArgs) Handles btnKeyPadA.Click, btnKeyPadPeriod.Click, btnKeyPadSpace.Click, btnKeyPad0.Click, btnKeyPad9.Click, btnKeyPad8.Click, btnKeyPad7.Click, btnKeyPad6.Click, btnKeyPad5.Click, btnKeyPad4.Click, btnKeyPad3.Click, btnKeyPad2.Click, btnKeyPad1.Click, btnKeyPadP.Click, btnKeyPadO.Click, btnKeyPadI.Click, btnKeyPadU.Click, btnKeyPadY.Click, btnKeyPadT.Click, btnKeyPadR.Click, btnKeyPadE.Click, btnKeyPadW.Click, btnKeyPadQ.Click, btnKeyPadUpper.Click, btnKeyPadM.Click, btnKeyPadN.Click, btnKeyPadB.Click, btnKeyPadV.Click, btnKeyPadC.Click, btnKeyPadX.Click, btnKeyPadZ.Click, btnKeyPadL.Click, btnKeyPadK.Click, btnKeyPadJ.Click, btnKeyPadH.Click, btnKeyPadG.Click, btnKeyPadF.Click, btnKeyPadD.Click, btnKeyPadS.Click
        ' Appending changes TextBox1.Text, which raises TextChanged, so every key press triggers a
        ' fresh search. For example, pressing keys captioned C, A, T sends three requests, with
        ' queries "C", "CA" and "CAT". CType throws InvalidCastException if a control that is not
        ' a Button is ever wired here.
        TextBox1.Text += CType(sender, Button).Text
    End Sub

    ''' <summary>
    ''' Runs on every text change, including changes made in code by the keypad, the backspace key,
    ''' the clear button and the admin branch below. Each run whose text does not start with "^^"
    ''' replaces the list contents with the service's answer for the current text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Text starting with "^^" is treated as a command. It is never sent to the search service
        ' and leaves the list as it was.
        If TextBox1.Text.StartsWith("^^") Then
            Select Case TextBox1.Text

                ' Only an exact, case-sensitive match opens the admin dialog. Partial input such
                ' as "^^ADM" does nothing while it is being typed, because Case Else is empty.
                Case "^^ADMIN"

                    ' Clearing the box here raises TextChanged again before the dialog opens. The
                    ' re-entrant call sees an empty string, takes the search branch and
                    ' repopulates the list using an empty query, so the command text is gone from
                    ' the box while the dialog is up.
                    TextBox1.Text = vbNullString
                    ' ShowDialog holds this handler until frmAdmin closes, and the keypad form
                    ' cannot be used meanwhile.
                    frmAdmin.ShowDialog()

                Case Else

            End Select
        Else

            ' Cleared first so results never mix between queries. Afterwards the list holds only
            ' entries from this one response, or nothing if the request fails.
            ColorListBox1.Items.Clear()

            ' Specify the URL of the API you want to request data from
            Dim apiUrl As String = ConfigurationManager.AppSettings("GamesServiceUrl") + "search_board_games.php?query=" + TextBox1.Text

            ' Create an HttpClient instance
            Dim client As HttpClient = New HttpClient()

            ' Send a GET request to the API and retrieve the response
            Dim response As HttpResponseMessage
            Try
                ' .Result makes the UI thread wait until the response arrives. A transport failure
                ' surfaces as an AggregateException, which the Catch below takes because it
                ' catches every Exception.
                response = client.GetAsync(apiUrl).Result
            Catch ex As Exception
                ' The service is unreachable or timed out: the list stays empty, as on an unsuccessful request
                Console.WriteLine($"Error: {ex.Message}")
                client.Dispose()
                ' Returning here is required because response is only assigned inside the Try.
                ' Falling through would reach response.IsSuccessStatusCode and response.Dispose
                ' with no response object.
                Return
            End Try

            ' Verify that the request was successful
            If response.IsSuccessStatusCode Then
                ' Read the response content as a string
                Dim responseContent As String = response.Content.ReadAsStringAsync().Result

                ' Parse the JSON string
                Dim json As JArray = JArray.Parse(responseContent)

                ' Access the individual items of the list
                For Each item As JObject In json
                    ' Each array element must be a JSON object with name, shelf and gameid keys.
                    ' An element that is not an object fails the For Each cast. A missing key
                    ' makes the indexer return Nothing, so ToString throws and ends the handler
                    ' with the list partly filled.
                    Dim name As String = item("name").ToString()
                    Dim shelf As String = item("shelf").ToString()
                    ' gameid is read as text, so a numeric JSON value arrives in its textual form;
                    ' for example 42 becomes "42".
                    Dim bggid As String = item("gameid").ToString()


                    ' Shelf codes map one-to-one onto same-named images in My.Resources: seven
                    ' letters A to G times digits 1 to 3 gives the 21 handled cases. Matching is
                    ' exact and case-sensitive, so "a1" or " A1" falls to Case Else.
                    Select Case shelf
                        ' Example: {"name":"Chess","shelf":"A1","gameid":"42"} becomes an entry
                        ' with text Chess, the system window text colour, the A1 image and the
                        ' string 42.
                        Case "A1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "A2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "A3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "B1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "B2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "B3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "C1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "C2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "C3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "D1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "D2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "D3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "E1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "E2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "E3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "F1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "F2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "F3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "G1"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G1, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "G2"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G2, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        Case "G3"
                            Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G3, bggid)
                            ColorListBox1.Items.Add(ColorListBoxItem)
                        ' Any other shelf value, including an empty string, adds nothing, so games
                        ' without a recognised shelf code never appear in the results.
                        Case Else

                    End Select

                Next
            Else
                ' Handle unsuccessful request
                Console.WriteLine($"Error: {response.StatusCode} - {response.ReasonPhrase}")
            End If

            ' Dispose the response and the HttpClient
            response.Dispose()
            client.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Closes the detail panel without changing the list selection.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        grpAboutSelected.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the list once at startup from the full-list endpoint instead of the search endpoint,
    ''' and does not clear ColorListBox1 first. It follows the same request, parse and shelf-mapping
    ''' steps as the search branch and reloadFromForm. A change to the JSON fields or shelf codes
    ''' must therefore be made in all three places.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Specify the URL of the API you want to request data from
        Dim apiUrl As String = ConfigurationManager.AppSettings("GamesServiceUrl") + "get_board_games.php"

        ' Create an HttpClient instance
        Dim client As HttpClient = New HttpClient()

        ' Send a GET request to the API and retrieve the response
        Dim response As HttpResponseMessage
        Try
            ' This runs inside the Load event, so the form is not shown until this waiting request
            ' finishes or fails.
            response = client.GetAsync(apiUrl).Result
        Catch ex As Exception
            ' The service is unreachable or timed out: the list stays empty, as on an unsuccessful request
            Console.WriteLine($"Error: {ex.Message}")
            client.Dispose()
            Return
        End Try

        ' Verify that the request was successful
        If response.IsSuccessStatusCode Then
            ' Read the response content as a string
            Dim responseContent As String = response.Content.ReadAsStringAsync().Result

            ' Parse the JSON string
            Dim json As JArray = JArray.Parse(responseContent)

            ' Access the individual items of the list
            For Each item As JObject In json
                Dim name As String = item("name").ToString()
                Dim shelf As String = item("shelf").ToString()
                Dim bggid As String = item("gameid").ToString()


                ' Same shelf table as the search branch, so entries with other shelf values are
                ' left out of the startup list too.
                Select Case shelf
                    Case "A1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "A2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "A3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "B1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "B2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "B3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "C1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "C2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "C3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "D1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "D2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "D3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "E1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "E2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "E3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "F1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "F2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "F3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "G1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G1, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "G2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G2, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "G3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G3, bggid)
                        ColorListBox1.Items.Add(ColorListBoxItem)
                    Case Else

                End Select

            Next
        Else
            ' Handle unsuccessful request
            Console.WriteLine($"Error: {response.StatusCode} - {response.ReasonPhrase}")
        End If

        ' Dispose the response and the HttpClient
        response.Dispose()
        client.Dispose()


    End Sub

    ''' <summary>
    ''' Shared, so other forms can trigger a refresh without holding a Form1 reference. It reaches
    ''' the controls through Visual Basic's default Form1 instance, so it updates the visible form
    ''' only when that form is the default instance.
    ''' </summary>
    Public Shared Sub reloadFromForm()

        ' Clearing first makes a reload replace the contents. Running Form1_Load's steps alone on
        ' an already filled list would append a second copy of every game.
        Form1.ColorListBox1.Items.Clear()

        ' Specify the URL of the API you want to request data from
        Dim apiUrl As String = ConfigurationManager.AppSettings("GamesServiceUrl") + "get_board_games.php"

        ' Create an HttpClient instance
        Dim client As HttpClient = New HttpClient()

        ' Send a GET request to the API and retrieve the response
        Dim response As HttpResponseMessage
        Try
            ' The wait happens on whichever thread calls this method, and the default instance's
            ' controls are then changed from that same thread. Callers must therefore invoke it on
            ' the UI thread that owns the form.
            response = client.GetAsync(apiUrl).Result
        Catch ex As Exception
            ' The service is unreachable or timed out: the list stays empty, as on an unsuccessful request
            Console.WriteLine($"Error: {ex.Message}")
            client.Dispose()
            ' As in the other two loaders, returning early avoids touching the unassigned
            ' response, and here the list stays cleared.
            Return
        End Try

        ' Verify that the request was successful
        If response.IsSuccessStatusCode Then
            ' Read the response content as a string
            Dim responseContent As String = response.Content.ReadAsStringAsync().Result

            ' Parse the JSON string
            Dim json As JArray = JArray.Parse(responseContent)

            ' Access the individual items of the list
            For Each item As JObject In json
                Dim name As String = item("name").ToString()
                Dim shelf As String = item("shelf").ToString()
                Dim bggid As String = item("gameid").ToString()


                ' Adds to Form1.ColorListBox1 rather than to an instance member, because a Shared
                ' method has no Me. Otherwise the table is the same as the other two.
                Select Case shelf
                    Case "A1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "A2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "A3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.A3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "B1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "B2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "B3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.B3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "C1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "C2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "C3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.C3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "D1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "D2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "D3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.D3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "E1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "E2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "E3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.E3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "F1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "F2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "F3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.F3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "G1"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G1, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "G2"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G2, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case "G3"
                        Dim ColorListBoxItem As New ColorListBoxItem(name, SystemColors.WindowText, My.Resources.G3, bggid)
                        Form1.ColorListBox1.Items.Add(ColorListBoxItem)
                    Case Else

                End Select

            Next
        Else
            ' Handle unsuccessful request
            Console.WriteLine($"Error: {response.StatusCode} - {response.ReasonPhrase}")
        End If

        ' Dispose the response and the HttpClient
        response.Dispose()
        client.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes one character from the end of the query. The new text raises TextChanged, so each
    ''' backspace runs a new search; for example "CAT" becomes "CA" and the list is refilled for CA.
    ''' </summary>
    Private Sub btnKeyPadBS_Click(sender As Object, e As EventArgs) Handles btnKeyPadBS.Click
        ' Guards against an empty box, where Substring(0, -1) would throw
        ' ArgumentOutOfRangeException.
        If TextBox1.Text.Length > 0 Then
            ' Get the current string length
            Dim currentLength As Integer = TextBox1.Text.Length

            ' Remove the last character from the string by using the Substring method
            Me.TextBox1.Text = TextBox1.Text.Substring(0, currentLength - 1)
        End If
    End Sub


    ''' <summary>
    ''' Loads details for the newly selected game and shows them in grpAboutSelected. When nothing
    ''' is selected, or the entry has no game id, the panel is hidden instead.
    ''' </summary>
    Private Sub ColorListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ColorListBox1.SelectedIndexChanged


        ' SelectedItem is Nothing when no row is selected. The assignment relies on implicit
        ' conversion from Object, so every item placed in the list has to be a ColorListBoxItem.
        Dim selectedGameItem As ColorListBoxItem = ColorListBox1.SelectedItem
        ' In Visual Basic, comparing a string to vbNullString with = treats Nothing and "" as
        ' equal, so a missing id and an empty id both hide the panel. AndAlso keeps BGGGameID from
        ' being read when no item is selected.
        If selectedGameItem IsNot Nothing AndAlso Not selectedGameItem.BGGGameID = vbNullString Then
            ' The id is appended directly to the BggApiUrl setting, followed by "?". For id 42 the
            ' address is that setting's value with "42?" on the end.
            Dim GameURL As String = ConfigurationManager.AppSettings("BggApiUrl") + selectedGameItem.BGGGameID + "?"


            ' The title is set before the download, so it shows even when the fetch below fails.
            lblGameTitle.Text = selectedGameItem.Text


            ' Load the XML
            Using webClient As New WebClient()
                ' Any failure in downloading, parsing or reading lands in the Catch, which writes
                ' the message into TextBox2 instead of letting the exception escape the handler.
                Try
                    Dim xml As String = webClient.DownloadString(GameURL)

                    ' Parse the XML document
                    Dim xmlDoc As New XmlDocument()
                    ' LoadXml throws XmlException on malformed content, and that also goes to the
                    ' Catch.
                    xmlDoc.LoadXml(xml)

                    ' Select the description node
                    Dim descriptionNode As XmlNode = xmlDoc.SelectSingleNode("//description")

                    ' The XPath //description picks the first description element anywhere in the
                    ' document. If there is none, the panel still opens, showing a placeholder
                    ' message.
                    If Not descriptionNode Is Nothing Then
                        ' Get the description value
                        Dim description As String = descriptionNode.InnerText

                        ' Replace special characters with their proper representation
                        description = description.Replace("&mdash;", "—")
                        ' InnerText has already decoded one level of XML escaping. Markup stored
                        ' as &lt;br/&gt; or &amp;quot; in the XML therefore reads <br/> or &quot;
                        ' here, and these Replace calls turn it into line breaks and quote
                        ' characters. Only these exact spellings are handled, so "<BR>" or other
                        ' entities pass through unchanged.
                        description = description.Replace("<br>", vbNewLine)
                        description = description.Replace("<br/>", vbNewLine)
                        description = description.Replace("<br />", vbNewLine)
                        description = description.Replace("&quot;", """")
                        ' &rsquo; becomes a plain apostrophe, not a curly one.
                        description = description.Replace("&rsquo;", "'")

                        ' Print the description value
                        TextBox2.Text = description
                    Else
                        TextBox2.Text = "Description not found in XML."
                    End If
                Catch ex As Exception
                    ' The message includes the full request address, so the id and the BggApiUrl
                    ' setting in use can be read on screen.
                    TextBox2.Text = "Error fetching data from " + GameURL + ": {" + ex.Message
                Finally
                    ' Show the about
                    grpAboutSelected.Visible = True
                End Try
            End Using

        Else

            ' Show the about
            grpAboutSelected.Visible = False

        End If

        selectedGameItem = Nothing

    End Sub

    Private Sub grpAboutSelected_Enter(sender As Object, e As EventArgs) Handles grpAboutSelected.Enter

    End Sub

    ''' <summary>
    ''' Empties the query. The resulting TextChanged runs a search with an empty query string, so
    ''' the list then shows whatever the service returns for an empty search.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = vbNullString
    End Sub
End Class

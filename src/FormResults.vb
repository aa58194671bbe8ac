' Looks up games for a scanned barcode, lists them, and hands the chosen one to the add-game form.
' On Load, FetchAndDisplayResults requests the configured URL plus the barcode, deserializes the
' JSON into ApiResult, and fills the list view. Each row's Tag keeps its BggInfo so that Click can
' preview the thumbnail and DoubleClick can name the game. Button40 copies the selected name, id
' and barcode into frmAddNewGame and closes. An empty result or any failure shows a message and
' closes the form.
Imports System.Collections.Generic
Imports System.Net
Imports System.Net.Http
Imports System.Threading.Tasks
Imports Newtonsoft.Json
Imports System.Windows.Forms

Public Class FormResults

    Private ReadOnly _barcode As String
    ''' <summary>
    ''' The barcode is appended with no separator, so this value must already end where the barcode
    ''' belongs.
    ''' </summary>
    Private ReadOnly _apiUrl As String = ConfigurationManager.AppSettings("GameUpcApiUrl")
    Private ReadOnly _apiKey As String = "YOUR_API_KEY"

    Public Sub New(barcode As String)
        InitializeComponent()
        _barcode = barcode
    End Sub

    ''' <summary>
    ''' Column order matters: the name is the item text, SubItems(1) is the id and SubItems(2) is
    ''' the thumbnail URL; Button40 reads the id by that index.
    ''' </summary>
    Private Sub PopulateListView(results As List(Of BggInfo))
        lvResults.Items.Clear()

        For Each game In results
            Dim item As New ListViewItem(game.name)
            item.SubItems.Add(game.id)
            item.SubItems.Add(game.thumbnail_url)
            item.Tag = game ' Store the game object for later use
            lvResults.Items.Add(item)
        Next
    End Sub

    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        If lvResults.SelectedItems.Count > 0 Then
            ' Only the first selected row is used.
            Dim selectedGame As BggInfo = DirectCast(lvResults.SelectedItems(0).Tag, BggInfo)
            ' Perform action with selected game
            MessageBox.Show($"You selected: {selectedGame.name}")
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Me.Close()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click

        If lvResults.SelectedItems.Count = 0 Then
            MessageBox.Show("Please select a game before saving.")
            Return
        End If

        Dim selectedItem As ListViewItem = lvResults.SelectedItems(0)

        Dim gameName As String = selectedItem.Text
        ' Index 1 is the id because SubItems(0) is the item's own text.
        Dim gameId As String = selectedItem.SubItems(1).Text

        ' Set the values to the next form's textboxes
        frmAddNewGame.TextBox1.Text = gameName
        frmAddNewGame.tbBGGID.Text = gameId
        ' The barcode travels with the name and id, so all three are set before this form closes.
        frmAddNewGame.barcode = _barcode

        ' Close the results form
        Me.Close()
    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count > 0 Then
            Dim selectedGame As BggInfo = DirectCast(lvResults.SelectedItems(0).Tag, BggInfo)

            Dim imageUrl As String = selectedGame.thumbnail_url
            LoadImageIntoPictureBox(imageUrl)
        End If
    End Sub

    Private Sub LoadImageIntoPictureBox(imageUrl As String)
        Try
            ' Create a WebClient to download the image
            Dim client As New Net.WebClient()
            ' The download is synchronous, so the form stays unresponsive until it finishes; a
            ' bad, empty or Nothing URL lands in the Catch.
            Dim imageBytes As Byte() = client.DownloadData(imageUrl)
            client.Dispose()

            ' Convert the bytes to a memory stream and load a copy into PictureBox, since an image read
            ' from a stream needs that stream for its whole life; the previous image is released
            Using ms As New System.IO.MemoryStream(imageBytes), loaded As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                Dim previous As System.Drawing.Image = PictureBox1.Image
                PictureBox1.Image = New System.Drawing.Bitmap(loaded)
                ' The old image is disposed only after the new one is assigned, so the box never
                ' holds a disposed image; `?.` covers the first load.
                previous?.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show($"Failed to load image: {ex.Message}")
        End Try
    End Sub


    ''' <summary>
    ''' Async Sub is required for an event handler; the awaited function catches its own errors.
    ''' </summary>
    Private Async Sub FormResults_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await FetchAndDisplayResults()
    End Sub

    Private Async Function FetchAndDisplayResults() As Task

        Using client As New HttpClient()
            ' With a base ending in "/" and barcode 123, the request goes to base/123.
            Dim requestUrl As String = $"{_apiUrl}{_barcode}"

            ' Set the API key in the request headers
            client.DefaultRequestHeaders.Add("x-api-key", _apiKey)

            Try
                ' GetStringAsync throws on a non-success status, which the Catch below handles.
                Dim response As String = Await client.GetStringAsync(requestUrl)

                Dim apiResult As ApiResult = JsonConvert.DeserializeObject(Of ApiResult)(response)

                ' A missing bgg_info key, which leaves the list Nothing, and an empty list are
                ' both treated as no results.
                If apiResult.bgg_info IsNot Nothing AndAlso apiResult.bgg_info.Any() Then
                    PopulateListView(apiResult.bgg_info)
                Else
                    MessageBox.Show("No results found.")
                    Me.Close()
                End If
            Catch ex As Exception
                ' Network, HTTP and JSON errors all end here: a message is shown and the form
                ' closes.
                MessageBox.Show($"Error: {ex.Message}")
                Me.Close()
            End Try

        End Using
    End Function

End Class

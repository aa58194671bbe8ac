' Stand-in, for this machine, of three servers that can't be had here, on one HttpListener:
' - games/…: the club's PHP games service, answering from board_games in the local MariaDB;
' - xmlapi/boardgame/<id>: the BoardGameGeek XML API, answering from bgg.xml;
' - dev/upc/<barcode>: the GameUPC barcode API, answering from gameupc.json, and thumbs/…, the
'   blank placeholder image that its thumbnail_url values point at.
' Run as: mono GameClubStubs.exe <folder of bgg.xml, gameupc.json and blank.png>
Module Program
    Const BaseUrl As String = "http://127.0.0.1:8085/"
    ' The database, user and password that the kiosk's MySQLDB uses.
    Const ConnectionString As String = "SERVER=127.0.0.1;USER ID=games_user;PASSWORD=YOUR_PASSWORD_HERE;DATABASE=games_db;"
    Const Columns As String = "SELECT id, name, shelf, gameid FROM board_games "

    Private dataFolder As String

    Sub Main(args As String())
        dataFolder = args(0)
        Dim listener As New HttpListener()
        listener.Prefixes.Add(BaseUrl)
        listener.Start()
        Console.WriteLine("Listening on " & BaseUrl)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.WriteLine(ex)
                Reply(context, HttpStatusCode.InternalServerError, "text/plain", Encoding.UTF8.GetBytes(ex.Message))
            End Try
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim route As String = context.Request.Url.AbsolutePath
        Dim query As String = context.Request.QueryString("query")
        Dim json As String = Nothing

        Select Case route
            Case "/games/get_board_games.php", "/games/get_board_games_nl.php"
                json = Games(Columns & "ORDER BY name", Nothing)
            Case "/games/search_board_games.php"
                json = Games(Columns & "WHERE name LIKE CONCAT('%', @query, '%') ORDER BY name", If(query, ""))
            Case "/games/search_board_games_bytitle.php"
                json = Games(Columns & "WHERE name = @query ORDER BY name", If(query, ""))
        End Select

        If json IsNot Nothing Then
            Reply(context, HttpStatusCode.OK, "application/json", Encoding.UTF8.GetBytes(json))
        ElseIf route.StartsWith("/xmlapi/boardgame/") Then
            Reply(context, HttpStatusCode.OK, "text/xml", Encoding.UTF8.GetBytes(BoardGame(route.Substring(18))))
        ElseIf route.StartsWith("/dev/upc/") Then
            If String.IsNullOrEmpty(context.Request.Headers("x-api-key")) Then
                Reply(context, HttpStatusCode.Unauthorized, "application/json", Encoding.UTF8.GetBytes("{""error"": ""missing x-api-key""}"))
            Else
                Reply(context, HttpStatusCode.OK, "application/json", Encoding.UTF8.GetBytes(Upc(route.Substring(9))))
            End If
        ElseIf route.StartsWith("/thumbs/") Then
            Reply(context, HttpStatusCode.OK, "image/png", File.ReadAllBytes(Path.Combine(dataFolder, "blank.png")))
        Else
            Reply(context, HttpStatusCode.NotFound, "text/plain", Encoding.UTF8.GetBytes("Not found"))
        End If
    End Sub

    ''' <summary>Rows of board_games as a JSON array of objects with string values.</summary>
    Private Function Games(sql As String, query As String) As String
        Dim rows As New JArray()
        Using connection As New MySqlConnection(ConnectionString)
            connection.Open()
            Dim command As New MySqlCommand(sql, connection)
            command.Parameters.AddWithValue("@query", query)
            Using reader As MySqlDataReader = command.ExecuteReader()
                While reader.Read()
                    Dim row As New JObject()
                    For Each column As String In {"id", "name", "shelf", "gameid"}
                        row(column) = reader(column).ToString()
                    Next
                    rows.Add(row)
                End While
            End Using
        End Using
        Return rows.ToString()
    End Function

    ''' <summary>The boardgame with this objectid from bgg.xml; one it doesn't hold has no description.</summary>
    Private Function BoardGame(id As String) As String
        Dim data As New XmlDocument()
        data.Load(Path.Combine(dataFolder, "bgg.xml"))
        Dim answer As New XmlDocument()
        answer.LoadXml("<boardgames/>")
        For Each game As XmlElement In data.DocumentElement.SelectNodes("boardgame")
            If game.GetAttribute("objectid") = id Then
                answer.DocumentElement.AppendChild(answer.ImportNode(game, True))
                Return answer.OuterXml
            End If
        Next
        Dim missing As XmlElement = answer.CreateElement("boardgame")
        missing.SetAttribute("objectid", id)
        answer.DocumentElement.AppendChild(missing)
        Return answer.OuterXml
    End Function

    ''' <summary>The candidate games for a barcode from gameupc.json; an unknown one has no bgg_info.</summary>
    Private Function Upc(barcode As String) As String
        Dim data As JObject = JObject.Parse(File.ReadAllText(Path.Combine(dataFolder, "gameupc.json")))
        Dim answer As New JObject()
        answer("upc") = barcode
        Dim candidates As JArray = TryCast(data(barcode), JArray)
        If candidates IsNot Nothing Then
            Dim info As New JArray()
            For Each candidate As JObject In candidates
                info.Add(New JObject(New JProperty("id", candidate("id")), New JProperty("name", candidate("name")),
                                     New JProperty("thumbnail_url", BaseUrl & "thumbs/" & candidate("id").ToString() & ".png"),
                                     New JProperty("update_url", BaseUrl & "dev/upc/" & barcode & "/bgg_id/" & candidate("id").ToString())))
            Next
            answer("bgg_info") = info
        End If
        Return answer.ToString()
    End Function

    Private Sub Reply(context As HttpListenerContext, status As HttpStatusCode, contentType As String, body As Byte())
        context.Response.StatusCode = status
        context.Response.ContentType = contentType
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub
End Module

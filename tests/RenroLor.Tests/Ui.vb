''' <summary>
''' Drives the forms as a person would, on the test's own thread: pumps the message loop, answers
''' message boxes and finds the forms that the program opened; seeds and removes test rows.
''' </summary>
Friend Module Ui
    Friend ReadOnly Property Forms As RenroLor.My.MyProject.MyForms
        Get
            Return RenroLor.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Pumps the message loop until the condition holds; False after ten seconds.</summary>
    Friend Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Runs the action from the message loop as soon as the condition holds, even inside a
    ''' modal dialog's own loop.</summary>
    Friend Sub WhenReady(condition As Func(Of Boolean), action As Action)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If condition() Then
                                       timer.Stop()
                                       action()
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Does what opens message boxes, presses OK on each that shows until the action has
    ''' returned and at least one has come, and returns their texts, one a line.</summary>
    Friend Function MessageFrom(doIt As Action) As String
        Dim texts As New List(Of String)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Open(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm")
                                       texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        doIt()
        Assert.That(PumpUntil(Function() texts.Count > 0), "no message box")
        timer.Stop()
        Return String.Join(vbLf, texts)
    End Function

    Friend Function Open(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>Runs the work on a command for the SQL, with the values as @0, @1, …, on a connection of
    ''' its own from MySQLDB.</summary>
    Private Function Run(Of T)(sql As String, values As Object(), work As Func(Of MySqlCommand, T)) As T
        Using connection As MySqlConnection = MySQLDB.createConnection()
            connection.Open()
            Dim command As New MySqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@" & i, values(i))
            Next
            Return work(command)
        End Using
    End Function

    Private Function Rows(sql As String, ParamArray values As Object()) As List(Of String())
        Return Run(sql, values, Function(command)
                                    Dim found As New List(Of String())
                                    Using reader As MySqlDataReader = command.ExecuteReader()
                                        While reader.Read()
                                            found.Add(Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetString(i)).ToArray())
                                        End While
                                    End Using
                                    Return found
                                End Function)
    End Function

    Friend Sub Seed(name As String, shelf As String, gameid As String)
        Run("INSERT INTO board_games (name, shelf, gameid) VALUES (@0, @1, @2)", {name, shelf, gameid}, Function(command) command.ExecuteNonQuery())
    End Sub

    ''' <summary>The row's shelf, gameid and barcode, or Nothing when there is no row of that name.</summary>
    Friend Function Row(name As String) As String()
        Return Rows("SELECT shelf, gameid, barcode FROM board_games WHERE name = @0", name).FirstOrDefault()
    End Function

    Friend Function Names(Optional sql As String = "SELECT name FROM board_games ORDER BY name") As List(Of String)
        Return Rows(sql).Select(Function(r) r(0)).ToList()
    End Function

    Friend Function Listed(list As ColorListBox) As List(Of String)
        Return list.Items.Cast(Of ColorListBoxItem)().Select(Function(i) i.Text).ToList()
    End Function

    ''' <summary>Runs the action with GamesServiceUrl pointing at a port of this machine where nothing
    ''' listens, then restores it and drops the kiosk so that the next test loads it afresh. Mono reads
    ''' appSettings afresh from its loaded configuration at each call, so the test changes it there.</summary>
    Friend Sub WithGamesServiceDown(action As Action)
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance
        Dim system As Object = GetType(Configuration.ConfigurationManager).GetField("configSystem", flags).GetValue(Nothing)
        Dim loaded As Configuration.Configuration = system.GetType().GetProperty("Configuration", flags).GetValue(system)
        Dim setting As Configuration.KeyValueConfigurationElement = loaded.AppSettings.Settings("GamesServiceUrl")
        Dim url As String = setting.Value
        setting.Value = New UriBuilder(url) With {.Port = 1}.ToString()
        Try
            action()
        Finally
            setting.Value = url
            Forms.Form1 = Nothing
        End Try
    End Sub

    ''' <summary>Removes the rows that the tests added and closes every form but the kiosk.</summary>
    Friend Sub CleanUp()
        Run("DELETE FROM board_games WHERE name LIKE 'zz Test%'", {}, Function(command) command.ExecuteNonQuery())
        For Each f As Form In Open(Of Form)().Where(Function(o) Not TypeOf o Is Form1)
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Module

' Builds an unopened MySQL connection from a server name in application settings and fixed login
' and database values.
Imports MySql.Data.MySqlClient

Public Class MySQLDB
    Public Shared Function createConnection() As MySqlConnection
        ' If the setting is missing, Nothing concatenates as an empty server name.
        Dim Server As String = ConfigurationManager.AppSettings("DatabaseServer")
        Dim Username As String = "games_user"
        Dim Password As String = "YOUR_PASSWORD_HERE"
        Dim DB As String = "games_db"

        Try
            ' initialize connection
            Return New MySqlConnection("SERVER=" & Server & ";USER ID=" & Username & ";PASSWORD=" & Password & ";DATABASE=" & DB & ";")

        Catch myConnectionErrorException As MySqlException
            Return Nothing

        End Try
    End Function
End Class

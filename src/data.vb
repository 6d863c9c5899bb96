Imports Mono.Data.Sqlite
''' <summary>
''' Keeps one SQLite connection built from the dataConnectionString setting and shares it with every
''' caller. A caller runs Connect, which opens the connection only if it is not already open. It
''' then runs sel or selb, which leaves a reader in dr or drb. The caller must read that reader
''' before Disconnect closes the connection it reads from.
''' </summary>
Module data
    Private con As New SqliteConnection(My.Settings.dataConnectionString)
    Public dr As SqliteDataReader
    Public drb As SqliteDataReader

    Public Sub Connect()
        If con.State <> ConnectionState.Open Then
            con.Open()
        End If
    End Sub

    Public Sub Disconnect()
        con.Close()
    End Sub

    Public Sub sel(ByVal sql As String)
        Dim cmd As New SqliteCommand(sql, con)
        dr = cmd.ExecuteReader()
    End Sub

    Public Sub selb(ByVal sql As String)
        Dim cmd As New SqliteCommand(sql, con)
        drb = cmd.ExecuteReader()
    End Sub
End Module

Imports System.IO
Imports Mono.Data.Sqlite

'A fresh database made from the program's schema in a folder of its own, where the program's
'connection string (|DataDirectory|) points.
Friend Module Database

    Friend Sub UseFresh()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Land_Management_System.sql")))
    End Sub

    Friend Function Execute(ByVal sql As String) As Object
        Using connection As New SqliteConnection(My.MySettings.Default.Land_Management_SystemConnectionString)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
End Module

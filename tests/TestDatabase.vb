Imports System.IO
Imports Microsoft.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Makes a new database from the shipped schema in a folder of its own and points |DataDirectory| at it.
Module TestDatabase
    Function Create() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "das51-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, "DAS5Database.sdf")
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DAS5Database.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return file
    End Function
End Module

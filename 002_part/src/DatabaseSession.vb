Imports System.Data.SQLite

''' <summary>
''' Pairs one SQLite connection with one command, both private to each instance.
''' </summary>
Friend Class DatabaseSession
    Private _connection As SQLiteConnection
    Private _command As SQLiteCommand
End Class

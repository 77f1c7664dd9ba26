' Holds one SQLite connection and one SQLite command as private fields.
Imports System.Data.SQLite

Friend Class DatabaseContext
    Private db As SQLiteConnection
    Private cmd As SQLiteCommand
End Class

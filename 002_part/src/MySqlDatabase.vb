' Declares a private MySQL connection and command pair as fields of the class.
Imports MySql.Data.MySqlClient

Public Class MySqlDatabase

#Region " Declarations "
    Dim Conn As MySqlConnection
    Dim Cmd As MySqlCommand

#End Region


End Class

Imports MySql.Data.MySqlClient

Public Class TYmysql
    ''' <summary>
    ''' Held per instance, so TYmysql objects don't share connection or command.
    ''' </summary>
    Private mysqlcon As MySqlConnection
    Private mysqlcom As MySqlCommand


End Class

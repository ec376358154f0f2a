Imports Npgsql

Namespace Global.Consus_Common

    Public Class User
        Public Property Name As String
        Public Property Username As String

        ''' <summary>The active users (Active True) or the inactive ones.</summary>
        Public Shared Function List(Active As Boolean) As DataTable
            Return Database_Connection.Table("SELECT name AS ""Name"", username AS ""Username"" FROM users WHERE active = @Active ORDER BY name",
                                             New NpgsqlParameter("Active", Active))
        End Function

        ''' <summary>The active user whose Username is the given login name, or Nothing when there is none.</summary>
        Public Shared Function Active(Username As String) As User
            Dim dt = Database_Connection.Table("SELECT name, username FROM users WHERE active AND username = @Username",
                                               New NpgsqlParameter("Username", Username))
            If dt.Rows.Count = 0 Then Return Nothing
            Return New User With {.Name = CStr(dt.Rows(0)("name")), .Username = CStr(dt.Rows(0)("username"))}
        End Function
    End Class

End Namespace

Imports Npgsql

Namespace Global.Consus_Common

    Public Class Log

        ''' <summary>Writes the error's message and where it arose to the log table, with the user and the time.</summary>
        Public Shared Sub Exception(CurrentUser As User, ex As System.Exception)
            Database_Connection.Execute("INSERT INTO log (logged_at, username, message, source) VALUES (@LoggedAt, @Username, @Message, @Source)",
                                        New NpgsqlParameter("LoggedAt", Now),
                                        New NpgsqlParameter("Username", If(CObj(CurrentUser?.Username), DBNull.Value)),
                                        New NpgsqlParameter("Message", ex.Message),
                                        New NpgsqlParameter("Source", If(CObj(ex.StackTrace), DBNull.Value)))
        End Sub
    End Class

End Namespace

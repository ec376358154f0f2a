Imports Npgsql

Namespace Global.Consus_Common

    ''' <summary>Facts about the database server, each as the server reports it.</summary>
    Public Class System_Info

        Public Shared Function DatabaseSize() As String
            Return CStr(Database_Connection.Scalar("SELECT pg_size_pretty(pg_database_size(current_database()))"))
        End Function

        Public Shared Function SQLVersion() As String
            Return CStr(Database_Connection.Scalar("SELECT version()"))
        End Function

        ''' <summary>
        ''' The named server setting. PostgreSQL has no editions, so for "Edition" the build that
        ''' version() reports (platform, compiler and word size) is given.
        ''' </summary>
        Public Shared Function SQLProperty(Name As String) As String
            Return Convert.ToString(Database_Connection.Scalar("SELECT CASE WHEN @Name = 'Edition' THEN split_part(version(), ' on ', 2) ELSE current_setting(@Name, true) END",
                                                   New NpgsqlParameter("Name", Name)))
        End Function
    End Class

End Namespace

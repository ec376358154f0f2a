Imports Npgsql

Namespace Global.Consus_Common

    ''' <summary>The program's connection to its database, made from the ConnectionString setting.</summary>
    Public Class Database_Connection
        Private Shared _SQLConnection As NpgsqlConnection

        ''' <summary>The open connection; it is opened on first use, and again if it has been closed.</summary>
        Public Shared ReadOnly Property SQLConnection As NpgsqlConnection
            Get
                If _SQLConnection Is Nothing Then _SQLConnection = New NpgsqlConnection(Global.Eldadex.My.Settings.ConnectionString)
                If _SQLConnection.State <> ConnectionState.Open Then _SQLConnection.Open()
                Return _SQLConnection
            End Get
        End Property

        ''' <summary>Runs a query and returns its rows.</summary>
        Friend Shared Function Table(SQL As String, ParamArray Parameters() As NpgsqlParameter) As DataTable
            Dim dt As New DataTable
            Using da As New NpgsqlDataAdapter(Command(SQL, Parameters))
                da.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>Runs a query and returns the first column of its first row, or Nothing when there are no rows.</summary>
        Friend Shared Function Scalar(SQL As String, ParamArray Parameters() As NpgsqlParameter) As Object
            Using cmd = Command(SQL, Parameters)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Friend Shared Sub Execute(SQL As String, ParamArray Parameters() As NpgsqlParameter)
            Using cmd = Command(SQL, Parameters)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Shared Function Command(SQL As String, Parameters() As NpgsqlParameter) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(SQL, SQLConnection)
            cmd.Parameters.AddRange(Parameters)
            Return cmd
        End Function
    End Class

End Namespace

Imports Npgsql

Namespace Global.Consus_Common

    Public Class Settings

        ''' <summary>The value stored under Name in the settings table; where no row has that name, DefaultValue as text.</summary>
        Public Shared Function Setting(Name As String, DefaultValue As Object) As String
            Dim Value = Database_Connection.Scalar("SELECT value FROM settings WHERE name = @Name", New NpgsqlParameter("Name", Name))
            If Value Is Nothing Then Return CStr(DefaultValue)
            Return CStr(Value)
        End Function
    End Class

End Namespace

Imports Npgsql

Namespace Global.Consus_Common

    Public Class QA_Facility_Warning

        ''' <summary>Facility checks whose next due date is on or before the cutoff.</summary>
        Public Shared Function List(Cutoff As Date) As DataTable
            Return Database_Connection.Table("SELECT id AS ""ID"", facility AS ""Facility"", check_name AS ""Check"", next_due AS ""Next Due"" " &
                                             "FROM facility_checks WHERE next_due <= @Cutoff ORDER BY next_due",
                                             New NpgsqlParameter("Cutoff", Cutoff))
        End Function
    End Class

End Namespace

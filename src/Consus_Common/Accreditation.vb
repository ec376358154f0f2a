Imports Npgsql

Namespace Global.Consus_Common

    Public Class Accreditation

        ''' <summary>
        ''' Supplier accreditations whose end date falls before today plus GracePeriod days, with the
        ''' supplier's name; for every supplier when SupplierID is Nothing.
        ''' </summary>
        Public Shared Function List(SupplierID As Object, GracePeriod As Integer) As DataTable
            Return Database_Connection.Table("SELECT a.id AS ""ID"", s.name AS ""Supplier"", a.accreditation AS ""Accreditation"", a.end_date AS ""End Date"" " &
                                             "FROM supplier_accreditations a JOIN suppliers s ON s.id = a.supplier_id " &
                                             "WHERE a.end_date < @Limit AND (@SupplierID IS NULL OR a.supplier_id = @SupplierID) ORDER BY a.end_date",
                                             New NpgsqlParameter("Limit", NpgsqlTypes.NpgsqlDbType.Date) With {.Value = Date.Today.AddDays(GracePeriod)},
                                             New NpgsqlParameter("SupplierID", NpgsqlTypes.NpgsqlDbType.Uuid) With {.Value = If(SupplierID, DBNull.Value)})
        End Function
    End Class

End Namespace

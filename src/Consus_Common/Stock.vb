Imports Npgsql

Namespace Global.Consus_Common

    Public Class Stock

        ''' <summary>
        ''' Pallets, one row each, with their product, quantity, dates, the product's old-stock age in
        ''' days (0 for none) and the next QA check due (null when none is due). An argument passed as
        ''' Nothing filters nothing.
        ''' </summary>
        ''' <param name="OnStock">True: only pallets still on stock.</param>
        ''' <param name="IncludeFinished">False: only pallets of raw product.</param>
        ''' <param name="StockUnit">The unit the product is stocked in, such as "PALLET".</param>
        ''' <param name="CreatedFrom">Only pallets created on or after this.</param>
        ''' <param name="IncludeSecondClass">False: second-class pallets are left out.</param>
        Public Shared Function List(OnStock As Boolean, IncludeFinished As Boolean, StockUnit As String, CreatedFrom As Date,
                                    PalletID As Object, ProductID As Object, ConsignmentID As Object, IncludeSecondClass As Boolean,
                                    ProductionOrderID As Object, SupplierID As Object, SalesOrderID As Object, CreatedTo As Object) As DataTable
            Return Database_Connection.Table(
                "SELECT p.id AS ""ID"", p.pallet_number AS ""Pallet"", pr.name AS ""Product"", p.quantity AS ""Quantity"", " &
                "p.created_date AS ""Created Date"", p.received_date AS ""Received Date"", pr.old_stock_days AS ""Old Stock Days"", " &
                "p.next_qa_check AS ""NextQACheck"" " &
                "FROM pallets p JOIN products pr ON pr.id = p.product_id LEFT JOIN consignments c ON c.id = p.consignment_id " &
                "WHERE (p.on_stock OR NOT @OnStock) AND (NOT pr.finished OR @IncludeFinished) " &
                "AND (@StockUnit IS NULL OR pr.stock_unit = @StockUnit) AND p.created_date >= @CreatedFrom " &
                "AND (@PalletID IS NULL OR p.id = @PalletID) AND (@ProductID IS NULL OR p.product_id = @ProductID) " &
                "AND (@ConsignmentID IS NULL OR p.consignment_id = @ConsignmentID) AND (NOT p.second_class OR @IncludeSecondClass) " &
                "AND (@ProductionOrderID IS NULL OR p.production_order_id = @ProductionOrderID) AND (@SupplierID IS NULL OR c.supplier_id = @SupplierID) " &
                "AND (@SalesOrderID IS NULL OR p.sales_order_id = @SalesOrderID) AND (@CreatedTo IS NULL OR p.created_date <= @CreatedTo) " &
                "ORDER BY p.created_date",
                New NpgsqlParameter("OnStock", OnStock), New NpgsqlParameter("IncludeFinished", IncludeFinished),
                New NpgsqlParameter("StockUnit", NpgsqlTypes.NpgsqlDbType.Text) With {.Value = If(CObj(StockUnit), DBNull.Value)},
                New NpgsqlParameter("CreatedFrom", CreatedFrom),
                IdParameter("PalletID", PalletID), IdParameter("ProductID", ProductID), IdParameter("ConsignmentID", ConsignmentID),
                New NpgsqlParameter("IncludeSecondClass", IncludeSecondClass),
                IdParameter("ProductionOrderID", ProductionOrderID), IdParameter("SupplierID", SupplierID), IdParameter("SalesOrderID", SalesOrderID),
                New NpgsqlParameter("CreatedTo", NpgsqlTypes.NpgsqlDbType.Timestamp) With {.Value = If(CreatedTo, DBNull.Value)})
        End Function

        Private Shared Function IdParameter(Name As String, Value As Object) As NpgsqlParameter
            Return New NpgsqlParameter(Name, NpgsqlTypes.NpgsqlDbType.Uuid) With {.Value = If(Value, DBNull.Value)}
        End Function
    End Class

End Namespace

Imports Npgsql
Imports Common_Tasks.Controls
Imports Consus_Common

''' <summary>
''' The dashboard tiles that the menu panels show, each a Dashboard_Number stored under its own Name,
''' with their numbers read from the database.
''' </summary>
Public Class Dashboard
    ''' <summary>
    ''' Tiles keyed by their Name. Values are stored as Object, so SetTile casts them back to
    ''' Dashboard_Number. The same tile objects are reused on every reload, so anything already
    ''' holding a tile sees its new number.
    ''' </summary>
    Public Shared lstDashboardItems As New Dictionary(Of String, Object)

    ''' <summary>
    ''' {0} and {1} are filled by String.Format with the fixed table and column names in
    ''' LoadDashboardData. BETWEEN includes both bounds.
    ''' </summary>
    Private Const OrderCount As String = "SELECT count(*) FROM {0} WHERE complete = @Complete AND {1} BETWEEN @From AND @Today"
    Private Const PalletCount As String = "SELECT count(*) FROM pallets p JOIN products pr ON pr.id = p.product_id WHERE p.on_stock AND pr.finished = @Finished"
    Private Const OldPallets As String = " AND pr.old_stock_days > 0 AND coalesce(p.received_date, p.created_date) + pr.old_stock_days * interval '1 day' <= @Now"
    Private Const QACount As String = "SELECT count(*) FROM pallets WHERE qa_status = @Status AND qa_checked >= @From AND qa_checked < @Tomorrow"

    ''' <summary>Creates the tiles the first time, and sets every tile's number from the database.</summary>
    Public Shared Sub LoadDashboardData()
        ' Today is read once, so every tile is counted against the same day.
        Dim Today As Date = Date.Today
        ' Six days back, with both bounds included, spans seven days. If today is the 10th, the
        ' range is the 4th to the 10th.
        Dim Week As Date = Today.AddDays(-6)

        ' Each order kind yields four tiles: open and complete, each for today and for seven days.
        ' Keys look like "SALES_OrderHeaders_Open7Days".
        For Each Orders In {New With {.Key = "SALES_OrderHeaders", .Table = "sales_order_headers", .DateColumn = "order_date",
                                      .Today = My.Resources.Dashboard_Strings.SalesHeader_Today, .Week = My.Resources.Dashboard_Strings.SalesHeader_7_Days},
                            New With {.Key = "PURCHASE_Consignemnts", .Table = "consignments", .DateColumn = "consignment_date",
                                      .Today = My.Resources.Dashboard_Strings.Consignments_Today, .Week = My.Resources.Dashboard_Strings.Consignments_7_Days},
                            New With {.Key = "PRODUCTION_Orders", .Table = "production_orders", .DateColumn = "order_date",
                                      .Today = My.Resources.Dashboard_Strings.Production_Today, .Week = My.Resources.Dashboard_Strings.Production_7_Days}}
            Dim SQL = String.Format(OrderCount, Orders.Table, Orders.DateColumn)
            For Each Complete In {False, True}
                Dim Suffix = If(Complete, "_Complete", "_Open")
                Dim State = If(Complete, My.Resources.Dashboard_Strings.Complete, My.Resources.Dashboard_Strings.Open)
                ' The today tile passes the same date as both bounds of BETWEEN.
                SetTile(Orders.Key & Suffix, Orders.Today & vbNewLine & State, SQL,
                        New NpgsqlParameter("Complete", Complete), New NpgsqlParameter("From", Today), New NpgsqlParameter("Today", Today))
                SetTile(Orders.Key & Suffix & "7Days", Orders.Week & vbNewLine & State, SQL,
                        New NpgsqlParameter("Complete", Complete), New NpgsqlParameter("From", Week), New NpgsqlParameter("Today", Today))
            Next
        Next

        SetTile("STOCK_Pallets_PalletsRaw", My.Resources.Dashboard_Strings.Stock_OnStock_Raw, PalletCount, New NpgsqlParameter("Finished", False))
        SetTile("STOCK_Pallets_PalletsFinished", My.Resources.Dashboard_Strings.Stock_OnStock_Finished, PalletCount, New NpgsqlParameter("Finished", True))
        SetTile("STOCK_Pallets_PalletsOldRaw", My.Resources.Dashboard_Strings.Stock_OnStock_Raw_Old, PalletCount & OldPallets,
                New NpgsqlParameter("Finished", False), New NpgsqlParameter("Now", Now))
        SetTile("STOCK_Pallets_PalletsOldFinished", My.Resources.Dashboard_Strings.Stock_OnStock_Finished_Old, PalletCount & OldPallets,
                New NpgsqlParameter("Finished", True), New NpgsqlParameter("Now", Now))

        For Each Status In {New With {.Key = "Green", .Value = "GREEN", .Caption = My.Resources.Dashboard_Strings.QA_Green},
                            New With {.Key = "Amber", .Value = "AMBER", .Caption = My.Resources.Dashboard_Strings.QA_Amber},
                            New With {.Key = "Red", .Value = "RED", .Caption = My.Resources.Dashboard_Strings.QA_Red}}
            ' Three statuses, each for today and for seven days, give six QA tiles that share the
            ' same upper bound of tomorrow.
            SetTile("QA_Pallets_" & Status.Key & "_Today", My.Resources.Dashboard_Strings.QA_Today & vbNewLine & Status.Caption, QACount,
                    New NpgsqlParameter("Status", Status.Value), New NpgsqlParameter("From", Today), New NpgsqlParameter("Tomorrow", Today.AddDays(1)))
            SetTile("QA_Pallets_" & Status.Key & "_7Day", My.Resources.Dashboard_Strings.QA_7_Days & vbNewLine & Status.Caption, QACount,
                    New NpgsqlParameter("Status", Status.Value), New NpgsqlParameter("From", Week), New NpgsqlParameter("Tomorrow", Today.AddDays(1)))
        Next
    End Sub

    Private Shared Sub SetTile(Key As String, Caption As String, SQL As String, ParamArray Parameters() As NpgsqlParameter)
        ' The caption is set only when the tile is created. Later calls only refresh Number, so a
        ' changed caption string does not reach an existing tile.
        If Not lstDashboardItems.ContainsKey(Key) Then lstDashboardItems.Add(Key, New Dashboard_Number With {.Name = Key, .Caption = Caption})
        ' count(*) comes back as a 64-bit value, and CInt narrows it to Integer; a count above
        ' Integer.MaxValue would make CInt throw.
        DirectCast(lstDashboardItems(Key), Dashboard_Number).Number = CInt(Database_Connection.Scalar(SQL, Parameters))
    End Sub
End Class

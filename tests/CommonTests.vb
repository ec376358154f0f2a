Imports Common_Tasks.Controls
Imports Consus_Common
Imports Eldadex

''' <summary>
''' xUnit makes a new instance for each test, so the constructor's ResetDatabase gives every test
''' empty tables, the current login as the active 'Test User' and no dashboard tiles.
''' </summary>
Public Class CommonTests
    Public Sub New()
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub SettingGivesTheStoredValueElseTheDefaultAsText()
        ' A stored value comes back as its text, here "true". A name with no row gives back the
        ' default, False here, as the text "False".
        Setting("RunFormsInDialog", "true")
        Assert.Equal("true", Settings.Setting("RunFormsInDialog", False))
        Assert.Equal("False", Settings.Setting("Bespoke_Drarivik", False))
    End Sub

    ''' <summary>
    ''' Reads a tile's figure. A tile that is not a Dashboard_Number throws on the cast.
    ''' </summary>
    Private Shared Function Tile(Key As String) As Integer
        Return DirectCast(Dashboard.lstDashboardItems(Key), Dashboard_Number).Number
    End Function

    <Fact>
    Public Sub DashboardCountsOrdersStockAndQAOverTodayAndSevenDays()
        ' Six orders. Today gives 2 open and 1 complete. Over seven days, the order from six days
        ' ago makes 3 open, while seven days ago and tomorrow fall outside.
        Sql("INSERT INTO sales_order_headers (order_date, complete) VALUES (current_date, false), (current_date, false), (current_date, true), " &
            "(current_date - 6, false), (current_date - 7, false), (current_date + 1, false)")
        ' The order is complete three days back, so it counts over seven days (1) but not today
        ' (0).
        Sql("INSERT INTO production_orders (order_date, complete) VALUES (current_date - 3, true)")
        ' Potatoes is raw stock with old_stock_days 3. Chips is finished and has no old-stock
        ' limit.
        Sql("INSERT INTO products (id, name, old_stock_days) VALUES ('00000000-0000-0000-0000-000000000001', 'Potatoes', 3)")
        Sql("INSERT INTO products (id, name, finished) VALUES ('00000000-0000-0000-0000-000000000002', 'Chips', true)")
        ' P5 is off stock, so it counts nowhere. The raw pallets are P1 to P3, and only P1 is old:
        ' P3 was created nine days ago but received a day ago, and the expected count of 1 takes
        ' its age from that. P4 is nine days old yet not counted old. For QA, P1 is green today,
        ' P2's amber three days ago counts only over seven days, and P3's red eight days ago
        ' counts in neither.
        Sql("INSERT INTO pallets (pallet_number, product_id, quantity, created_date, received_date, on_stock, qa_status, qa_checked) VALUES " &
            "('P1', '00000000-0000-0000-0000-000000000001', 1, now() - interval '5 days', NULL, true, 'GREEN', now()), " &
            "('P2', '00000000-0000-0000-0000-000000000001', 1, now() - interval '1 day', NULL, true, 'AMBER', now() - interval '3 days'), " &
            "('P3', '00000000-0000-0000-0000-000000000001', 1, now() - interval '9 days', now() - interval '1 day', true, 'RED', now() - interval '8 days'), " &
            "('P4', '00000000-0000-0000-0000-000000000002', 1, now() - interval '9 days', NULL, true, NULL, NULL), " &
            "('P5', '00000000-0000-0000-0000-000000000001', 1, now() - interval '9 days', NULL, false, NULL, NULL)")

        Dashboard.LoadDashboardData()

        Assert.Equal({2, 1, 3, 1}, {Tile("SALES_OrderHeaders_Open"), Tile("SALES_OrderHeaders_Complete"), Tile("SALES_OrderHeaders_Open7Days"), Tile("SALES_OrderHeaders_Complete7Days")})
        Assert.Equal({0, 1}, {Tile("PRODUCTION_Orders_Complete"), Tile("PRODUCTION_Orders_Complete7Days")})
        Assert.Equal({0, 0}, {Tile("PURCHASE_Consignemnts_Open"), Tile("PURCHASE_Consignemnts_Open7Days")})
        Assert.Equal({3, 1, 1, 0}, {Tile("STOCK_Pallets_PalletsRaw"), Tile("STOCK_Pallets_PalletsFinished"), Tile("STOCK_Pallets_PalletsOldRaw"), Tile("STOCK_Pallets_PalletsOldFinished")})
        Assert.Equal({1, 0, 1, 0}, {Tile("QA_Pallets_Green_Today"), Tile("QA_Pallets_Amber_Today"), Tile("QA_Pallets_Amber_7Day"), Tile("QA_Pallets_Red_7Day")})
        Assert.Equal("Sales Orders Today" & vbNewLine & "Open", DirectCast(Dashboard.lstDashboardItems("SALES_OrderHeaders_Open"), Dashboard_Number).Caption)
        ' Each tile's control is named by its key in lstDashboardItems.
        Assert.True(Dashboard.lstDashboardItems.All(Function(kv) DirectCast(kv.Value, Control).Name = kv.Key))
    End Sub

    <Fact>
    Public Sub AboutShowsTheSystemFiguresAndColoursTheExpiryDates()
        Setting("Database_Version", "1.0")
        Setting("LicensedTo", "Acme Foods")
        ' Support that expired yesterday must show dark red. A licence that expires today still
        ' shows dark green, with its date.
        Setting("SupportExpiry", Date.Today.AddDays(-1).ToString("yyyy-MM-dd"))
        Setting("LicenseExpiry", Date.Today.ToString("yyyy-MM-dd"))
        ' With the test user added by ResetDatabase, this gives one active and one inactive user.
        Sql("INSERT INTO users (username, name, active) VALUES ('left', 'Former User', false)")

        Using frm As New frmAbout
            frm.Show()

            Assert.Equal("1.0.0.0", frm.lblApplicationVersion.Text)
            Assert.Equal("Test User (" & Environment.UserName & ")", frm.lblCurrentUser.Text)
            Assert.Equal("1.0", frm.lblDatabaseVersion.Text)
            Assert.Equal("Acme Foods", frm.lblLicensedTo.Text)
            Assert.Equal("1 active, 1 inactive", frm.lblNumberOfUsers.Text)
            Assert.Equal("eldadex", frm.lblDatabase.Text)
            Assert.Matches("^\d+ (bytes|kB|MB)$", frm.lblDatabaseSize.Text)
            Assert.StartsWith("PostgreSQL 15", frm.lblSQLVersion.Text)
            Assert.Contains("64-bit", frm.lblSQLEdition.Text)
            Assert.Equal(Color.DarkRed, frm.lblSupportStatus.ForeColor)
            Assert.Equal(Color.DarkGreen, frm.lblLicenseStatus.ForeColor)
            Assert.Equal(Date.Today.ToShortDateString, frm.lblLicenseStatus.Text)
            ' LicenseServer.Modules always throws, so no module is listed.
            Assert.Equal("", frm.lblSystemModules.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeLogShipsBesideTheProgramAndTheLinkDoesNothingWhereThereIsNone()
        Dim ProgramFolder = AppDomain.CurrentDomain.BaseDirectory
        Assert.True(IO.File.Exists(IO.Path.Combine(ProgramFolder, "ChangeLog.txt")))
        Dim WorkingFolder = Environment.CurrentDirectory
        ' The working folder moves to the temp folder, where the test expects no change log, and a
        ' click must then open no window.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Using frm As New frmAbout
                frm.Show()
                Assert.Empty(WindowsOpenedBy(Sub() ClickOn(frm.lblChangeLog)))
            End Using
        Finally
            ' Restored in every case, so the move does not carry into later tests.
            Environment.CurrentDirectory = WorkingFolder
        End Try
    End Sub

    <Fact>
    Public Sub AHandlersErrorIsShownAndLoggedWithTheUser()
        ' Hiding the table makes the form's LoadDetails query fail, and the handler must show that
        ' error and log it.
        Sql("ALTER TABLE supplier_accreditations RENAME TO supplier_accreditations_away")
        Try
            Dim frm As New frmSupplier_Accreditation_Warnings
            ' WindowsOpenedBy closes each window as it shows, so ShowDialog returns.
            Dim Opened = WindowsOpenedBy(Sub() frm.ShowDialog(MainMenu.CurrentUser))

            Assert.Equal("frmSupplier_Accreditation_Warnings.LoadDetails", Opened.First.Title)
            Assert.Contains("supplier_accreditations", Opened.First.Message)
            Assert.Equal(Environment.UserName, Sql("SELECT username FROM log"))
            Assert.Equal(Opened.First.Message, Sql("SELECT message FROM log"))
            Assert.Contains("LoadDetails", CStr(Sql("SELECT source FROM log")))
        Finally
            ' Renamed back in every case, since ResetDatabase truncates supplier_accreditations by
            ' name before each later test.
            Sql("ALTER TABLE supplier_accreditations_away RENAME TO supplier_accreditations")
        End Try
    End Sub

    <Fact>
    Public Sub ADashboardErrorShowsTheMessageAndWhereItArose()
        ' A plain Label in place of a Dashboard_Number makes AddDashboardControl fail. The next
        ' test's ResetDatabase clears the tiles again.
        Dashboard.lstDashboardItems("STOCK_Pallets_PalletsRaw") = New Label

        Using Panel As New frmStockPanel
            ' The test expects the panel to add its tiles, and so hit the error, when its text
            ' becomes ACTIVE.
            Dim Opened = WindowsOpenedBy(Sub() Panel.Text = "ACTIVE")

            Assert.Equal("Error", Opened.Single.Title)
            ' The message must end with a new line and then, in brackets, the full class name and
            ' the method where the error arose.
            Assert.EndsWith(vbNewLine & "(Consus.frmStockPanel.AddDashboardControl)", Opened.Single.Message)
        End Using
    End Sub
End Class

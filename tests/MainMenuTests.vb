Imports Common_Tasks.Controls
Imports Eldadex

Public Class MainMenuTests
    Implements IDisposable

    Public Sub New()
        ResetDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MainMenu.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsTheCurrentUserLoadsTheDashboardThenShowsTheWarnings()
        ' The open order dated today should make the SALES_OrderHeaders_Open tile read 1. The
        ' check due yesterday is overdue, which is what makes startup open the facility warnings
        ' window.
        Sql("INSERT INTO sales_order_headers (order_date, complete) VALUES (current_date, false)")
        Sql("INSERT INTO facility_checks (facility, check_name, next_due) VALUES ('Cold Store', 'Probe', now() - interval '1 day')")
        ' Starts at -1 so the tile-count assertion fails visibly if the warnings window never
        ' opens and the callback never runs.
        Dim TilesWhenWarned As Integer = -1

        ' The callback runs while the warnings window is open. Reading the tile count there proves
        ' the dashboard already held all 22 tiles before the warnings appeared. Closing the window
        ' lets startup carry on.
        Dim Opened = WindowsOpenedBy(Sub() StartMainMenu(), Keep:=MainMenu,
                                     Answer:=Sub(f)
                                                 TilesWhenWarned = Dashboard.lstDashboardItems.Count
                                                 f.Close()
                                             End Sub)

        Assert.Equal(Environment.UserName, MainMenu.CurrentUser.Username)
        Assert.Equal("Test User", MainMenu.lblUser.Text)
        Assert.IsType(Of frmFacility_Warnings)(Opened.Single.Form)
        Assert.Equal(22, TilesWhenWarned)
        Assert.Equal(1, DirectCast(Dashboard.lstDashboardItems("SALES_OrderHeaders_Open"), Dashboard_Number).Number)
        ' The menu must be usable again once the warnings window has been answered.
        Assert.True(MainMenu.Enabled)
    End Sub

    <Fact>
    Public Sub StartWithoutAnActiveUserSaysSoAndEnds()
        ' With every user inactive, no user can match the Windows login name.
        Sql("UPDATE users SET active = false")
        ' Captured before startup so IsDisposed is checked on the same instance that startup ran
        ' with.
        Dim Main = MainMenu

        Dim Opened = WindowsOpenedBy(Sub() StartMainMenu(), Keep:=Main)

        Assert.Equal("There is no active user with the login name " & Environment.UserName & ".", Opened.Single.Message)
        ' After the message, startup disposes the menu instead of leaving it open.
        Assert.True(Main.IsDisposed)
    End Sub

    ''' <summary>
    ''' Each row gives the navigation button, the panel expected in pnlContent, its tile names in
    ''' display order, one program button on that panel, and the program name expected in the
    ''' launched window's title. An empty tile list skips the tile check. The Farming row reuses the
    ''' purchase tiles and the Export row reuses the sales tiles.
    ''' </summary>
    <Theory>
    <InlineData("btnStock", "frmStockPanel", "STOCK_Pallets_PalletsRaw STOCK_Pallets_PalletsFinished STOCK_Pallets_PalletsOldRaw STOCK_Pallets_PalletsOldFinished", "btnProducts", "Product_Maintenance.frmProducts")>
    <InlineData("btnSales", "frmSalesPanel", "SALES_OrderHeaders_Open SALES_OrderHeaders_Complete SALES_OrderHeaders_Open7Days SALES_OrderHeaders_Complete7Days", "btnCustomers", "Customer_Maintenance.frmCustomers")>
    <InlineData("btnPurchase", "frmPurchasePanel", "PURCHASE_Consignemnts_Open PURCHASE_Consignemnts_Complete PURCHASE_Consignemnts_Open7Days PURCHASE_Consignemnts_Complete7Days", "btnSuppliers", "Supplier_Maintenance.frmSuppliers")>
    <InlineData("btnProduction", "frmProductionPanel", "PRODUCTION_Orders_Open PRODUCTION_Orders_Complete PRODUCTION_Orders_Open7Days PRODUCTION_Orders_Complete7Days", "btnBillOfMaterials", "Bill_Of_Material_Maintenance.frmBillOfMaterials")>
    <InlineData("btnQA", "frmQAPanel", "QA_Pallets_Green_Today QA_Pallets_Amber_Today QA_Pallets_Red_Today QA_Pallets_Green_7Day QA_Pallets_Amber_7Day QA_Pallets_Red_7Day", "btnTraceability", "Traceability.frmTraceability")>
    <InlineData("btnFarming", "frmFarmingPanel", "PURCHASE_Consignemnts_Open PURCHASE_Consignemnts_Complete PURCHASE_Consignemnts_Open7Days PURCHASE_Consignemnts_Complete7Days", "btnFields", "Field_Maintenance.frmFields")>
    <InlineData("btnExport", "frmExport_3rd_Party", "SALES_OrderHeaders_Open SALES_OrderHeaders_Complete SALES_OrderHeaders_Open7Days SALES_OrderHeaders_Complete7Days", "btnExport_POD", "Export_Accounts.frmExportPOD")>
    <InlineData("btnBespoke", "frmBespoke_Staples", "", "btnLoadingBayMaint", "Loading_Display.frmLoading_Bays")>
    Public Sub EachNavigationButtonShowsItsPanelWithItsTilesWhoseButtonsOpenTheirPrograms(NavigationButton As String, PanelName As String, Tiles As String, ProgramButton As String, Program As String)
        Dim Main = StartMainMenu()

        ClickOn(Find(Of Button)(Main, NavigationButton))

        ' Single fails if the previous panel stayed visible or if no panel was shown, so exactly
        ' one child of pnlContent may be visible.
        Dim Panel = DirectCast(Main.pnlContent.Controls.Cast(Of Control).Single(Function(c) c.Visible), Form)
        Assert.Equal(PanelName, Panel.Name)
        Assert.Equal("ACTIVE", Panel.Text)
        If Tiles <> "" Then
            ' Compared as ordered sequences, so the tiles must be added to fpnlDashboard in the
            ' same order as the space-separated list.
            Assert.Equal(Tiles.Split(" "c), Find(Of FlowLayoutPanel)(Panel, "fpnlDashboard").Controls.Cast(Of Control).Select(Function(c) c.Name))
        End If
        Dim Opened = WindowsOpenedBy(Sub() ClickOn(Find(Of Control)(Panel, ProgramButton)))
        ' Titles are the program name, " - ", the display name, and the login in parentheses, for
        ' example "Customer_Maintenance.frmCustomers - Test User (login)".
        Assert.Equal(Program & " - Test User (" & Environment.UserName & ")", Opened.Single.Title)
    End Sub

    <Fact>
    Public Sub TilesComeBackToAPanelThatIsShownAgain()
        Dim Main = StartMainMenu()
        ClickOn(Main.btnSales)
        ClickOn(Main.btnExport)
        ' Moving from sales to export leaves the sales panel with no tiles.
        Assert.Equal(0, Find(Of FlowLayoutPanel)(Global.Eldadex.My.MyProject.Forms.frmSalesPanel, "fpnlDashboard").Controls.Count)

        ClickOn(Main.btnSales)

        ' Showing sales again rebuilds its four tiles and hides the export panel.
        Assert.Equal(4, Find(Of FlowLayoutPanel)(Global.Eldadex.My.MyProject.Forms.frmSalesPanel, "fpnlDashboard").Controls.Count)
        Assert.False(Global.Eldadex.My.MyProject.Forms.frmExport_3rd_Party.Visible)
    End Sub

    <Fact>
    Public Sub UserDropDownOpensAboutAndTheDashboard()
        Dim Main = StartMainMenu()
        ' Clicking the user label opens the drop-down. It is clicked again before the dashboard
        ' link because following a link hides the drop-down, as checked at the end.
        ClickOn(Main.lblUser)
        Assert.True(Main.pnlUserDropDown.Visible)
        Dim TilesShown As Integer = -1

        Dim About = WindowsOpenedBy(Sub() ClickOn(Main.lnkAbout))
        ClickOn(Main.lblUser)
        Dim DashboardForm = WindowsOpenedBy(Sub() ClickOn(Main.lnkDashboard),
                                            Answer:=Sub(f)
                                                        ' Read while the demo dashboard is still open; it
                                                        ' must hold the same 22 tiles as the main dashboard.
                                                        TilesShown = DirectCast(f, frmDashboard_Demo).fpnl_Dashboard_Elements.Controls.Count
                                                        f.Close()
                                                    End Sub)

        Assert.IsType(Of frmAbout)(About.Single.Form)
        Assert.IsType(Of frmDashboard_Demo)(DashboardForm.Single.Form)
        Assert.Equal(22, TilesShown)
        Assert.False(Main.pnlUserDropDown.Visible)
    End Sub
End Class

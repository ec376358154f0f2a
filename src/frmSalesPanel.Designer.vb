<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesPanel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.btnDespatchFieldSource = New Common_Tasks.Controls.MainMenuButton()
        Me.btn_POD_Posting = New Common_Tasks.Controls.MainMenuButton()
        Me.btn_POD_Rejection_Reasons = New Common_Tasks.Controls.MainMenuButton()
        Me.btn_Product_Date_Codes = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSalesForecast = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSales_Price_Schedule = New Common_Tasks.Controls.MainMenuButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnRemoveFromDespatch = New Common_Tasks.Controls.MainMenuButton()
        Me.btnDespatch = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPalletForDespatch = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPreDespatch = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSalesOrders = New Common_Tasks.Controls.MainMenuButton()
        Me.btnHaulier_Manifests = New Common_Tasks.Controls.MainMenuButton()
        Me.btnCustomers = New Common_Tasks.Controls.MainMenuButton()
        Me.btnDespatchSourceReport = New Common_Tasks.Controls.MainMenuButton()
        Me.btnImportEDIOrders = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSalesOrdersReport = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPositiveRelease = New Common_Tasks.Controls.MainMenuButton()
        Me.btnMarketing_Org = New Common_Tasks.Controls.MainMenuButton()
        Me.btnCustomer_Returns = New Common_Tasks.Controls.MainMenuButton()
        Me.btnDespatchQuestions = New Common_Tasks.Controls.MainMenuButton()
        Me.btnDespatchPallet_Report = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.pnlMain.Controls.Add(Me.btnDespatchPallet_Report)
        Me.pnlMain.Controls.Add(Me.btnDespatchFieldSource)
        Me.pnlMain.Controls.Add(Me.btn_POD_Posting)
        Me.pnlMain.Controls.Add(Me.btn_POD_Rejection_Reasons)
        Me.pnlMain.Controls.Add(Me.btn_Product_Date_Codes)
        Me.pnlMain.Controls.Add(Me.btnSalesForecast)
        Me.pnlMain.Controls.Add(Me.btnSales_Price_Schedule)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnRemoveFromDespatch)
        Me.pnlMain.Controls.Add(Me.btnDespatch)
        Me.pnlMain.Controls.Add(Me.btnPalletForDespatch)
        Me.pnlMain.Controls.Add(Me.btnPreDespatch)
        Me.pnlMain.Controls.Add(Me.btnSalesOrders)
        Me.pnlMain.Controls.Add(Me.btnHaulier_Manifests)
        Me.pnlMain.Controls.Add(Me.btnCustomers)
        Me.pnlMain.Controls.Add(Me.btnDespatchSourceReport)
        Me.pnlMain.Controls.Add(Me.btnImportEDIOrders)
        Me.pnlMain.Controls.Add(Me.btnSalesOrdersReport)
        Me.pnlMain.Controls.Add(Me.btnPositiveRelease)
        Me.pnlMain.Controls.Add(Me.btnMarketing_Org)
        Me.pnlMain.Controls.Add(Me.btnCustomer_Returns)
        Me.pnlMain.Controls.Add(Me.btnDespatchQuestions)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1036, 636)
        Me.pnlMain.TabIndex = 0
        '
        'btnDespatchFieldSource
        '
        Me.btnDespatchFieldSource.BackColor = System.Drawing.Color.DimGray
        Me.btnDespatchFieldSource.ForeColor = System.Drawing.Color.White
        Me.btnDespatchFieldSource.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnDespatchFieldSource.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDespatchFieldSource.Location = New System.Drawing.Point(486, 486)
        Me.btnDespatchFieldSource.Name = "btnDespatchFieldSource"
        Me.btnDespatchFieldSource.Size = New System.Drawing.Size(231, 54)
        Me.btnDespatchFieldSource.SubText = "Reports"
        Me.btnDespatchFieldSource.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDespatchFieldSource.SubTextForeColor = System.Drawing.Color.White
        Me.btnDespatchFieldSource.TabIndex = 52
        Me.btnDespatchFieldSource.TitleText = "Despatch Field Source"
        '
        'btn_POD_Posting
        '
        Me.btn_POD_Posting.BackColor = System.Drawing.Color.DimGray
        Me.btn_POD_Posting.ForeColor = System.Drawing.Color.White
        Me.btn_POD_Posting.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btn_POD_Posting.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_POD_Posting.Location = New System.Drawing.Point(723, 337)
        Me.btn_POD_Posting.Name = "btn_POD_Posting"
        Me.btn_POD_Posting.Size = New System.Drawing.Size(231, 54)
        Me.btn_POD_Posting.SubText = "Despatch"
        Me.btn_POD_Posting.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_POD_Posting.SubTextForeColor = System.Drawing.Color.White
        Me.btn_POD_Posting.TabIndex = 51
        Me.btn_POD_Posting.TitleText = "POD Posting"
        '
        'btn_POD_Rejection_Reasons
        '
        Me.btn_POD_Rejection_Reasons.BackColor = System.Drawing.Color.DimGray
        Me.btn_POD_Rejection_Reasons.ForeColor = System.Drawing.Color.White
        Me.btn_POD_Rejection_Reasons.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btn_POD_Rejection_Reasons.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_POD_Rejection_Reasons.Location = New System.Drawing.Point(723, 571)
        Me.btn_POD_Rejection_Reasons.Name = "btn_POD_Rejection_Reasons"
        Me.btn_POD_Rejection_Reasons.Size = New System.Drawing.Size(231, 54)
        Me.btn_POD_Rejection_Reasons.SubText = "Maintenance"
        Me.btn_POD_Rejection_Reasons.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_POD_Rejection_Reasons.SubTextForeColor = System.Drawing.Color.White
        Me.btn_POD_Rejection_Reasons.TabIndex = 50
        Me.btn_POD_Rejection_Reasons.TitleText = "POD Rejection Reason Codes"
        '
        'btn_Product_Date_Codes
        '
        Me.btn_Product_Date_Codes.BackColor = System.Drawing.Color.DimGray
        Me.btn_Product_Date_Codes.ForeColor = System.Drawing.Color.White
        Me.btn_Product_Date_Codes.Image = My.Resources.Resources.ConsignmentsPNG24
        Me.btn_Product_Date_Codes.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Product_Date_Codes.Location = New System.Drawing.Point(12, 260)
        Me.btn_Product_Date_Codes.Name = "btn_Product_Date_Codes"
        Me.btn_Product_Date_Codes.Size = New System.Drawing.Size(231, 54)
        Me.btn_Product_Date_Codes.SubText = "Date Scheduling"
        Me.btn_Product_Date_Codes.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Product_Date_Codes.SubTextForeColor = System.Drawing.Color.White
        Me.btn_Product_Date_Codes.TabIndex = 49
        Me.btn_Product_Date_Codes.TitleText = "Product Date Codes"
        '
        'btnSalesForecast
        '
        Me.btnSalesForecast.BackColor = System.Drawing.Color.DimGray
        Me.btnSalesForecast.ForeColor = System.Drawing.Color.White
        Me.btnSalesForecast.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnSalesForecast.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSalesForecast.Location = New System.Drawing.Point(249, 260)
        Me.btnSalesForecast.Name = "btnSalesForecast"
        Me.btnSalesForecast.Size = New System.Drawing.Size(231, 54)
        Me.btnSalesForecast.SubText = "Forecast"
        Me.btnSalesForecast.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesForecast.SubTextForeColor = System.Drawing.Color.White
        Me.btnSalesForecast.TabIndex = 48
        Me.btnSalesForecast.TitleText = "Forecast"
        '
        'btnSales_Price_Schedule
        '
        Me.btnSales_Price_Schedule.BackColor = System.Drawing.Color.DimGray
        Me.btnSales_Price_Schedule.ForeColor = System.Drawing.Color.White
        Me.btnSales_Price_Schedule.Image = My.Resources.Resources.ConsignmentsPNG24
        Me.btnSales_Price_Schedule.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSales_Price_Schedule.Location = New System.Drawing.Point(723, 200)
        Me.btnSales_Price_Schedule.Name = "btnSales_Price_Schedule"
        Me.btnSales_Price_Schedule.Size = New System.Drawing.Size(231, 54)
        Me.btnSales_Price_Schedule.SubText = "Pricing"
        Me.btnSales_Price_Schedule.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSales_Price_Schedule.SubTextForeColor = System.Drawing.Color.White
        Me.btnSales_Price_Schedule.TabIndex = 47
        Me.btnSales_Price_Schedule.TitleText = "Sales Price Schedule"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(12, 467)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 16)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Reports"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 554)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Maintenance"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 318)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Despatch"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 16)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Orders"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(1019, 178)
        Me.fpnlDashboard.TabIndex = 42
        '
        'btnRemoveFromDespatch
        '
        Me.btnRemoveFromDespatch.BackColor = System.Drawing.Color.DimGray
        Me.btnRemoveFromDespatch.ForeColor = System.Drawing.Color.White
        Me.btnRemoveFromDespatch.Image = My.Resources.Resources.VarietiesPNG24
        Me.btnRemoveFromDespatch.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRemoveFromDespatch.Location = New System.Drawing.Point(486, 397)
        Me.btnRemoveFromDespatch.Name = "btnRemoveFromDespatch"
        Me.btnRemoveFromDespatch.Size = New System.Drawing.Size(231, 54)
        Me.btnRemoveFromDespatch.SubText = "Despatch"
        Me.btnRemoveFromDespatch.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveFromDespatch.SubTextForeColor = System.Drawing.Color.White
        Me.btnRemoveFromDespatch.TabIndex = 35
        Me.btnRemoveFromDespatch.TitleText = "Remove Pallet from Despatch"
        '
        'btnDespatch
        '
        Me.btnDespatch.BackColor = System.Drawing.Color.DimGray
        Me.btnDespatch.ForeColor = System.Drawing.Color.White
        Me.btnDespatch.Image = My.Resources.Resources.DispatchesPNG24
        Me.btnDespatch.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDespatch.Location = New System.Drawing.Point(249, 337)
        Me.btnDespatch.Name = "btnDespatch"
        Me.btnDespatch.Size = New System.Drawing.Size(231, 54)
        Me.btnDespatch.SubText = "Despatch"
        Me.btnDespatch.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDespatch.SubTextForeColor = System.Drawing.Color.White
        Me.btnDespatch.TabIndex = 34
        Me.btnDespatch.TitleText = "Despatches"
        '
        'btnPalletForDespatch
        '
        Me.btnPalletForDespatch.BackColor = System.Drawing.Color.DimGray
        Me.btnPalletForDespatch.ForeColor = System.Drawing.Color.White
        Me.btnPalletForDespatch.Image = My.Resources.Resources.VarietiesPNG24
        Me.btnPalletForDespatch.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPalletForDespatch.Location = New System.Drawing.Point(249, 397)
        Me.btnPalletForDespatch.Name = "btnPalletForDespatch"
        Me.btnPalletForDespatch.Size = New System.Drawing.Size(231, 54)
        Me.btnPalletForDespatch.SubText = "Despatch"
        Me.btnPalletForDespatch.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPalletForDespatch.SubTextForeColor = System.Drawing.Color.White
        Me.btnPalletForDespatch.TabIndex = 33
        Me.btnPalletForDespatch.TitleText = "Pick Pallets for Despatch"
        '
        'btnPreDespatch
        '
        Me.btnPreDespatch.BackColor = System.Drawing.Color.DimGray
        Me.btnPreDespatch.ForeColor = System.Drawing.Color.White
        Me.btnPreDespatch.Image = My.Resources.Resources.ProductsPNG24
        Me.btnPreDespatch.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPreDespatch.Location = New System.Drawing.Point(486, 337)
        Me.btnPreDespatch.Name = "btnPreDespatch"
        Me.btnPreDespatch.Size = New System.Drawing.Size(231, 54)
        Me.btnPreDespatch.SubText = "Despatch"
        Me.btnPreDespatch.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreDespatch.SubTextForeColor = System.Drawing.Color.White
        Me.btnPreDespatch.TabIndex = 32
        Me.btnPreDespatch.TitleText = "Pre Despatch"
        '
        'btnSalesOrders
        '
        Me.btnSalesOrders.BackColor = System.Drawing.Color.DimGray
        Me.btnSalesOrders.ForeColor = System.Drawing.Color.White
        Me.btnSalesOrders.Image = My.Resources.Resources.ConsignmentsPNG24
        Me.btnSalesOrders.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSalesOrders.Location = New System.Drawing.Point(12, 200)
        Me.btnSalesOrders.Name = "btnSalesOrders"
        Me.btnSalesOrders.Size = New System.Drawing.Size(231, 54)
        Me.btnSalesOrders.SubText = "Orders"
        Me.btnSalesOrders.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesOrders.SubTextForeColor = System.Drawing.Color.White
        Me.btnSalesOrders.TabIndex = 31
        Me.btnSalesOrders.TitleText = "Sales Orders"
        '
        'btnHaulier_Manifests
        '
        Me.btnHaulier_Manifests.BackColor = System.Drawing.Color.DimGray
        Me.btnHaulier_Manifests.ForeColor = System.Drawing.Color.White
        Me.btnHaulier_Manifests.Image = My.Resources.Resources.Vehicle
        Me.btnHaulier_Manifests.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnHaulier_Manifests.Location = New System.Drawing.Point(12, 337)
        Me.btnHaulier_Manifests.Name = "btnHaulier_Manifests"
        Me.btnHaulier_Manifests.Size = New System.Drawing.Size(231, 54)
        Me.btnHaulier_Manifests.SubText = "Despatch"
        Me.btnHaulier_Manifests.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHaulier_Manifests.SubTextForeColor = System.Drawing.Color.White
        Me.btnHaulier_Manifests.TabIndex = 30
        Me.btnHaulier_Manifests.TitleText = "Haulier Manifests"
        '
        'btnCustomers
        '
        Me.btnCustomers.BackColor = System.Drawing.Color.DimGray
        Me.btnCustomers.ForeColor = System.Drawing.Color.White
        Me.btnCustomers.Image = My.Resources.Resources.Sales
        Me.btnCustomers.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCustomers.Location = New System.Drawing.Point(12, 573)
        Me.btnCustomers.Name = "btnCustomers"
        Me.btnCustomers.Size = New System.Drawing.Size(231, 54)
        Me.btnCustomers.SubText = "Maintenance"
        Me.btnCustomers.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomers.SubTextForeColor = System.Drawing.Color.White
        Me.btnCustomers.TabIndex = 29
        Me.btnCustomers.TitleText = "Customers"
        '
        'btnDespatchSourceReport
        '
        Me.btnDespatchSourceReport.BackColor = System.Drawing.Color.DimGray
        Me.btnDespatchSourceReport.ForeColor = System.Drawing.Color.White
        Me.btnDespatchSourceReport.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnDespatchSourceReport.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDespatchSourceReport.Location = New System.Drawing.Point(249, 486)
        Me.btnDespatchSourceReport.Name = "btnDespatchSourceReport"
        Me.btnDespatchSourceReport.Size = New System.Drawing.Size(231, 54)
        Me.btnDespatchSourceReport.SubText = "Reports"
        Me.btnDespatchSourceReport.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDespatchSourceReport.SubTextForeColor = System.Drawing.Color.White
        Me.btnDespatchSourceReport.TabIndex = 28
        Me.btnDespatchSourceReport.TitleText = "Despatch Source Report"
        '
        'btnImportEDIOrders
        '
        Me.btnImportEDIOrders.BackColor = System.Drawing.Color.DimGray
        Me.btnImportEDIOrders.ForeColor = System.Drawing.Color.White
        Me.btnImportEDIOrders.Image = My.Resources.Resources.Purchase_2PNG8
        Me.btnImportEDIOrders.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImportEDIOrders.Location = New System.Drawing.Point(249, 200)
        Me.btnImportEDIOrders.Name = "btnImportEDIOrders"
        Me.btnImportEDIOrders.Size = New System.Drawing.Size(231, 54)
        Me.btnImportEDIOrders.SubText = "Orders"
        Me.btnImportEDIOrders.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportEDIOrders.SubTextForeColor = System.Drawing.Color.White
        Me.btnImportEDIOrders.TabIndex = 27
        Me.btnImportEDIOrders.TitleText = "Import EDI Orders"
        '
        'btnSalesOrdersReport
        '
        Me.btnSalesOrdersReport.BackColor = System.Drawing.Color.DimGray
        Me.btnSalesOrdersReport.ForeColor = System.Drawing.Color.White
        Me.btnSalesOrdersReport.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnSalesOrdersReport.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSalesOrdersReport.Location = New System.Drawing.Point(12, 486)
        Me.btnSalesOrdersReport.Name = "btnSalesOrdersReport"
        Me.btnSalesOrdersReport.Size = New System.Drawing.Size(231, 54)
        Me.btnSalesOrdersReport.SubText = "Reports"
        Me.btnSalesOrdersReport.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesOrdersReport.SubTextForeColor = System.Drawing.Color.White
        Me.btnSalesOrdersReport.TabIndex = 26
        Me.btnSalesOrdersReport.TitleText = "Sales Orders Report"
        '
        'btnPositiveRelease
        '
        Me.btnPositiveRelease.BackColor = System.Drawing.Color.DimGray
        Me.btnPositiveRelease.ForeColor = System.Drawing.Color.White
        Me.btnPositiveRelease.Image = My.Resources.Resources.ProductsPNG24
        Me.btnPositiveRelease.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPositiveRelease.Location = New System.Drawing.Point(12, 397)
        Me.btnPositiveRelease.Name = "btnPositiveRelease"
        Me.btnPositiveRelease.Size = New System.Drawing.Size(231, 54)
        Me.btnPositiveRelease.SubText = "Despatch"
        Me.btnPositiveRelease.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPositiveRelease.SubTextForeColor = System.Drawing.Color.White
        Me.btnPositiveRelease.TabIndex = 25
        Me.btnPositiveRelease.TitleText = "Positive Release Pallet"
        '
        'btnMarketing_Org
        '
        Me.btnMarketing_Org.BackColor = System.Drawing.Color.DimGray
        Me.btnMarketing_Org.ForeColor = System.Drawing.Color.White
        Me.btnMarketing_Org.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnMarketing_Org.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMarketing_Org.Location = New System.Drawing.Point(486, 573)
        Me.btnMarketing_Org.Name = "btnMarketing_Org"
        Me.btnMarketing_Org.Size = New System.Drawing.Size(231, 54)
        Me.btnMarketing_Org.SubText = "Maintenance"
        Me.btnMarketing_Org.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarketing_Org.SubTextForeColor = System.Drawing.Color.White
        Me.btnMarketing_Org.TabIndex = 24
        Me.btnMarketing_Org.TitleText = "Marketing Organisations"
        '
        'btnCustomer_Returns
        '
        Me.btnCustomer_Returns.BackColor = System.Drawing.Color.DimGray
        Me.btnCustomer_Returns.ForeColor = System.Drawing.Color.White
        Me.btnCustomer_Returns.Image = My.Resources.Resources.VehiclePNG24
        Me.btnCustomer_Returns.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCustomer_Returns.Location = New System.Drawing.Point(486, 200)
        Me.btnCustomer_Returns.Name = "btnCustomer_Returns"
        Me.btnCustomer_Returns.Size = New System.Drawing.Size(231, 54)
        Me.btnCustomer_Returns.SubText = "Maintenance"
        Me.btnCustomer_Returns.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomer_Returns.SubTextForeColor = System.Drawing.Color.White
        Me.btnCustomer_Returns.TabIndex = 23
        Me.btnCustomer_Returns.TitleText = "Customer Returns"
        '
        'btnDespatchQuestions
        '
        Me.btnDespatchQuestions.BackColor = System.Drawing.Color.DimGray
        Me.btnDespatchQuestions.ForeColor = System.Drawing.Color.White
        Me.btnDespatchQuestions.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnDespatchQuestions.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDespatchQuestions.Location = New System.Drawing.Point(249, 573)
        Me.btnDespatchQuestions.Name = "btnDespatchQuestions"
        Me.btnDespatchQuestions.Size = New System.Drawing.Size(231, 54)
        Me.btnDespatchQuestions.SubText = "Maintenance"
        Me.btnDespatchQuestions.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDespatchQuestions.SubTextForeColor = System.Drawing.Color.White
        Me.btnDespatchQuestions.TabIndex = 22
        Me.btnDespatchQuestions.TitleText = "Despatch Questions"
        '
        'btnDespatchPallet_Report
        '
        Me.btnDespatchPallet_Report.BackColor = System.Drawing.Color.DimGray
        Me.btnDespatchPallet_Report.ForeColor = System.Drawing.Color.White
        Me.btnDespatchPallet_Report.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnDespatchPallet_Report.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDespatchPallet_Report.Location = New System.Drawing.Point(723, 486)
        Me.btnDespatchPallet_Report.Name = "btnDespatchPallet_Report"
        Me.btnDespatchPallet_Report.Size = New System.Drawing.Size(231, 54)
        Me.btnDespatchPallet_Report.SubText = "Reports"
        Me.btnDespatchPallet_Report.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDespatchPallet_Report.SubTextForeColor = System.Drawing.Color.White
        Me.btnDespatchPallet_Report.TabIndex = 53
        Me.btnDespatchPallet_Report.TitleText = "Depot Pallets Report"
        '
        'frmSalesPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 636)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmSalesPanel"
        Me.Text = "frmSalesPanel"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnDespatchQuestions As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnCustomer_Returns As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnMarketing_Org As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPositiveRelease As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnSalesOrdersReport As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnImportEDIOrders As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnDespatchSourceReport As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnCustomers As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnHaulier_Manifests As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnSalesOrders As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPreDespatch As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPalletForDespatch As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnDespatch As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnRemoveFromDespatch As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents fpnlDashboard As FlowLayoutPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnSales_Price_Schedule As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btn_Product_Date_Codes As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnSalesForecast As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btn_POD_Rejection_Reasons As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btn_POD_Posting As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnDespatchFieldSource As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnDespatchPallet_Report As Common_Tasks.Controls.MainMenuButton
End Class

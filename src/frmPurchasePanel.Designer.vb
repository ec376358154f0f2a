<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchasePanel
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
        Me.btnConsignment_Price_Schedule = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingForecast = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSalesForecast = New Common_Tasks.Controls.MainMenuButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnPurchases = New Common_Tasks.Controls.MainMenuButton()
        Me.btnConsignment_Report = New Common_Tasks.Controls.MainMenuButton()
        Me.btnChangePalletDetails = New Common_Tasks.Controls.MainMenuButton()
        Me.btnRegions = New Common_Tasks.Controls.MainMenuButton()
        Me.btnCountries = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSuppliers = New Common_Tasks.Controls.MainMenuButton()
        Me.btnConsignments = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnConsignment_Price_Schedule)
        Me.pnlMain.Controls.Add(Me.btnPackagingForecast)
        Me.pnlMain.Controls.Add(Me.btnSalesForecast)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnPurchases)
        Me.pnlMain.Controls.Add(Me.btnConsignment_Report)
        Me.pnlMain.Controls.Add(Me.btnChangePalletDetails)
        Me.pnlMain.Controls.Add(Me.btnRegions)
        Me.pnlMain.Controls.Add(Me.btnCountries)
        Me.pnlMain.Controls.Add(Me.btnSuppliers)
        Me.pnlMain.Controls.Add(Me.btnConsignments)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1063, 549)
        Me.pnlMain.TabIndex = 1
        '
        'btnConsignment_Price_Schedule
        '
        Me.btnConsignment_Price_Schedule.BackColor = System.Drawing.Color.DimGray
        Me.btnConsignment_Price_Schedule.ForeColor = System.Drawing.Color.White
        Me.btnConsignment_Price_Schedule.Image = My.Resources.Resources.ConsignmentsPNG24
        Me.btnConsignment_Price_Schedule.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConsignment_Price_Schedule.Location = New System.Drawing.Point(723, 200)
        Me.btnConsignment_Price_Schedule.Name = "btnConsignment_Price_Schedule"
        Me.btnConsignment_Price_Schedule.Size = New System.Drawing.Size(231, 54)
        Me.btnConsignment_Price_Schedule.SubText = "Pricing"
        Me.btnConsignment_Price_Schedule.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsignment_Price_Schedule.SubTextForeColor = System.Drawing.Color.White
        Me.btnConsignment_Price_Schedule.TabIndex = 51
        Me.btnConsignment_Price_Schedule.TitleText = "Consignment Price Schedule"
        '
        'btnPackagingForecast
        '
        Me.btnPackagingForecast.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingForecast.ForeColor = System.Drawing.Color.White
        Me.btnPackagingForecast.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnPackagingForecast.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingForecast.Location = New System.Drawing.Point(486, 200)
        Me.btnPackagingForecast.Name = "btnPackagingForecast"
        Me.btnPackagingForecast.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingForecast.SubText = "Forecast"
        Me.btnPackagingForecast.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingForecast.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingForecast.TabIndex = 50
        Me.btnPackagingForecast.TitleText = "Packaging"
        '
        'btnSalesForecast
        '
        Me.btnSalesForecast.BackColor = System.Drawing.Color.DimGray
        Me.btnSalesForecast.ForeColor = System.Drawing.Color.White
        Me.btnSalesForecast.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnSalesForecast.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSalesForecast.Location = New System.Drawing.Point(249, 200)
        Me.btnSalesForecast.Name = "btnSalesForecast"
        Me.btnSalesForecast.Size = New System.Drawing.Size(231, 54)
        Me.btnSalesForecast.SubText = "Forecast"
        Me.btnSalesForecast.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesForecast.SubTextForeColor = System.Drawing.Color.White
        Me.btnSalesForecast.TabIndex = 49
        Me.btnSalesForecast.TitleText = "Sales"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 457)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Maintenance"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 365)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Reports"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(12, 273)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Pallets"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Consignments"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(1063, 178)
        Me.fpnlDashboard.TabIndex = 20
        '
        'btnPurchases
        '
        Me.btnPurchases.BackColor = System.Drawing.Color.DimGray
        Me.btnPurchases.ForeColor = System.Drawing.Color.White
        Me.btnPurchases.Image = My.Resources.Resources.PurchaseNEWPNG24
        Me.btnPurchases.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPurchases.Location = New System.Drawing.Point(249, 384)
        Me.btnPurchases.Name = "btnPurchases"
        Me.btnPurchases.Size = New System.Drawing.Size(231, 54)
        Me.btnPurchases.SubText = "Report"
        Me.btnPurchases.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchases.SubTextForeColor = System.Drawing.Color.White
        Me.btnPurchases.TabIndex = 19
        Me.btnPurchases.TitleText = "Purchase Transactions"
        '
        'btnConsignment_Report
        '
        Me.btnConsignment_Report.BackColor = System.Drawing.Color.DimGray
        Me.btnConsignment_Report.ForeColor = System.Drawing.Color.White
        Me.btnConsignment_Report.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnConsignment_Report.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConsignment_Report.Location = New System.Drawing.Point(12, 384)
        Me.btnConsignment_Report.Name = "btnConsignment_Report"
        Me.btnConsignment_Report.Size = New System.Drawing.Size(231, 54)
        Me.btnConsignment_Report.SubText = "Report"
        Me.btnConsignment_Report.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsignment_Report.SubTextForeColor = System.Drawing.Color.White
        Me.btnConsignment_Report.TabIndex = 19
        Me.btnConsignment_Report.TitleText = "Consignment Reporting"
        '
        'btnChangePalletDetails
        '
        Me.btnChangePalletDetails.BackColor = System.Drawing.Color.DimGray
        Me.btnChangePalletDetails.ForeColor = System.Drawing.Color.White
        Me.btnChangePalletDetails.Image = My.Resources.Resources.Pallet
        Me.btnChangePalletDetails.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnChangePalletDetails.Location = New System.Drawing.Point(12, 292)
        Me.btnChangePalletDetails.Name = "btnChangePalletDetails"
        Me.btnChangePalletDetails.Size = New System.Drawing.Size(231, 54)
        Me.btnChangePalletDetails.SubText = "Variety, Country, Region ..."
        Me.btnChangePalletDetails.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangePalletDetails.SubTextForeColor = System.Drawing.Color.White
        Me.btnChangePalletDetails.TabIndex = 19
        Me.btnChangePalletDetails.TitleText = "Change Pallet Details"
        '
        'btnRegions
        '
        Me.btnRegions.BackColor = System.Drawing.Color.DimGray
        Me.btnRegions.ForeColor = System.Drawing.Color.White
        Me.btnRegions.Image = My.Resources.Resources.Settingsbutton
        Me.btnRegions.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRegions.Location = New System.Drawing.Point(249, 476)
        Me.btnRegions.Name = "btnRegions"
        Me.btnRegions.Size = New System.Drawing.Size(231, 54)
        Me.btnRegions.SubText = "Regions in Countries"
        Me.btnRegions.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegions.SubTextForeColor = System.Drawing.Color.White
        Me.btnRegions.TabIndex = 19
        Me.btnRegions.TitleText = "Regions / Countries"
        '
        'btnCountries
        '
        Me.btnCountries.BackColor = System.Drawing.Color.DimGray
        Me.btnCountries.ForeColor = System.Drawing.Color.White
        Me.btnCountries.Image = My.Resources.Resources.Settingsbutton
        Me.btnCountries.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCountries.Location = New System.Drawing.Point(12, 476)
        Me.btnCountries.Name = "btnCountries"
        Me.btnCountries.Size = New System.Drawing.Size(231, 54)
        Me.btnCountries.SubText = "Country of Origin"
        Me.btnCountries.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCountries.SubTextForeColor = System.Drawing.Color.White
        Me.btnCountries.TabIndex = 19
        Me.btnCountries.TitleText = "Countries"
        '
        'btnSuppliers
        '
        Me.btnSuppliers.BackColor = System.Drawing.Color.DimGray
        Me.btnSuppliers.ForeColor = System.Drawing.Color.White
        Me.btnSuppliers.Image = My.Resources.Resources.FarmingPNG24
        Me.btnSuppliers.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSuppliers.Location = New System.Drawing.Point(486, 476)
        Me.btnSuppliers.Name = "btnSuppliers"
        Me.btnSuppliers.Size = New System.Drawing.Size(231, 54)
        Me.btnSuppliers.SubText = "Farms, Gangs, Hauliers"
        Me.btnSuppliers.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuppliers.SubTextForeColor = System.Drawing.Color.White
        Me.btnSuppliers.TabIndex = 19
        Me.btnSuppliers.TitleText = "Suppliers"
        '
        'btnConsignments
        '
        Me.btnConsignments.BackColor = System.Drawing.Color.DimGray
        Me.btnConsignments.ForeColor = System.Drawing.Color.White
        Me.btnConsignments.Image = My.Resources.Resources.PalletePNG24
        Me.btnConsignments.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConsignments.Location = New System.Drawing.Point(12, 200)
        Me.btnConsignments.Name = "btnConsignments"
        Me.btnConsignments.Size = New System.Drawing.Size(231, 54)
        Me.btnConsignments.SubText = "Purchase Orders"
        Me.btnConsignments.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsignments.SubTextForeColor = System.Drawing.Color.White
        Me.btnConsignments.TabIndex = 19
        Me.btnConsignments.TitleText = "Consignments"
        '
        'frmPurchasePanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 549)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmPurchasePanel"
        Me.Text = "frmPurchasePanel"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnConsignments As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPurchases As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnConsignment_Report As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnChangePalletDetails As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnRegions As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnCountries As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnSuppliers As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents fpnlDashboard As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnSalesForecast As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingForecast As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnConsignment_Price_Schedule As Common_Tasks.Controls.MainMenuButton
End Class

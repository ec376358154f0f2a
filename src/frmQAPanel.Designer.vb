<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQAPanel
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
        Me.btnAmberStatusOverride = New Common_Tasks.Controls.MainMenuButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnQA_Check_Types = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTemplates = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProductLabels = New Common_Tasks.Controls.MainMenuButton()
        Me.btnQAFooterTemplate = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTraceability_Footer_Template = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProductSpecifications = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProductQAItemsTemplate = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPositiveReleasePallet = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPositive_Release_KeyChecks_Maint = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTemperature_Alerts = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProduct_Label_Checks = New Common_Tasks.Controls.MainMenuButton()
        Me.btnLabel_Room_Checks = New Common_Tasks.Controls.MainMenuButton()
        Me.btnShelfLife = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingChecks = New Common_Tasks.Controls.MainMenuButton()
        Me.btnFacilityChecks = New Common_Tasks.Controls.MainMenuButton()
        Me.btnQAProductCheck = New Common_Tasks.Controls.MainMenuButton()
        Me.btnLineStartUpChecks = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTraceability = New Common_Tasks.Controls.MainMenuButton()
        Me.btnShelfLifeRequiredHeaders = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.btnShelfLifeRequiredHeaders)
        Me.pnlMain.Controls.Add(Me.btnAmberStatusOverride)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnQA_Check_Types)
        Me.pnlMain.Controls.Add(Me.btnTemplates)
        Me.pnlMain.Controls.Add(Me.btnProductLabels)
        Me.pnlMain.Controls.Add(Me.btnQAFooterTemplate)
        Me.pnlMain.Controls.Add(Me.btnTraceability_Footer_Template)
        Me.pnlMain.Controls.Add(Me.btnProductSpecifications)
        Me.pnlMain.Controls.Add(Me.btnProductQAItemsTemplate)
        Me.pnlMain.Controls.Add(Me.btnPositiveReleasePallet)
        Me.pnlMain.Controls.Add(Me.btnPositive_Release_KeyChecks_Maint)
        Me.pnlMain.Controls.Add(Me.btnTemperature_Alerts)
        Me.pnlMain.Controls.Add(Me.btnProduct_Label_Checks)
        Me.pnlMain.Controls.Add(Me.btnLabel_Room_Checks)
        Me.pnlMain.Controls.Add(Me.btnShelfLife)
        Me.pnlMain.Controls.Add(Me.btnPackagingChecks)
        Me.pnlMain.Controls.Add(Me.btnFacilityChecks)
        Me.pnlMain.Controls.Add(Me.btnQAProductCheck)
        Me.pnlMain.Controls.Add(Me.btnLineStartUpChecks)
        Me.pnlMain.Controls.Add(Me.btnTraceability)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1175, 685)
        Me.pnlMain.TabIndex = 2
        '
        'btnAmberStatusOverride
        '
        Me.btnAmberStatusOverride.BackColor = System.Drawing.Color.DimGray
        Me.btnAmberStatusOverride.ForeColor = System.Drawing.Color.White
        Me.btnAmberStatusOverride.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnAmberStatusOverride.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAmberStatusOverride.Location = New System.Drawing.Point(12, 406)
        Me.btnAmberStatusOverride.Name = "btnAmberStatusOverride"
        Me.btnAmberStatusOverride.Size = New System.Drawing.Size(231, 54)
        Me.btnAmberStatusOverride.SubText = "Checks"
        Me.btnAmberStatusOverride.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmberStatusOverride.SubTextForeColor = System.Drawing.Color.White
        Me.btnAmberStatusOverride.TabIndex = 46
        Me.btnAmberStatusOverride.TitleText = "Amber Status Override"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(12, 565)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Maintenance"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 474)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Alerts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 16)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Checks"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 16)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Traceability"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(1158, 178)
        Me.fpnlDashboard.TabIndex = 40
        '
        'btnQA_Check_Types
        '
        Me.btnQA_Check_Types.BackColor = System.Drawing.Color.DimGray
        Me.btnQA_Check_Types.ForeColor = System.Drawing.Color.White
        Me.btnQA_Check_Types.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnQA_Check_Types.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnQA_Check_Types.Location = New System.Drawing.Point(249, 584)
        Me.btnQA_Check_Types.Name = "btnQA_Check_Types"
        Me.btnQA_Check_Types.Size = New System.Drawing.Size(231, 54)
        Me.btnQA_Check_Types.SubText = "Maintenance"
        Me.btnQA_Check_Types.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQA_Check_Types.SubTextForeColor = System.Drawing.Color.White
        Me.btnQA_Check_Types.TabIndex = 39
        Me.btnQA_Check_Types.TitleText = "Facility && Production Line QA Template"
        '
        'btnTemplates
        '
        Me.btnTemplates.BackColor = System.Drawing.Color.DimGray
        Me.btnTemplates.ForeColor = System.Drawing.Color.White
        Me.btnTemplates.Image = My.Resources.Resources.PalletePNG24
        Me.btnTemplates.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTemplates.Location = New System.Drawing.Point(486, 584)
        Me.btnTemplates.Name = "btnTemplates"
        Me.btnTemplates.Size = New System.Drawing.Size(231, 54)
        Me.btnTemplates.SubText = "Maintenance"
        Me.btnTemplates.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTemplates.SubTextForeColor = System.Drawing.Color.White
        Me.btnTemplates.TabIndex = 38
        Me.btnTemplates.TitleText = "Packaging && Labels  QA Templates"
        '
        'btnProductLabels
        '
        Me.btnProductLabels.BackColor = System.Drawing.Color.DimGray
        Me.btnProductLabels.ForeColor = System.Drawing.Color.White
        Me.btnProductLabels.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnProductLabels.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductLabels.Location = New System.Drawing.Point(12, 644)
        Me.btnProductLabels.Name = "btnProductLabels"
        Me.btnProductLabels.Size = New System.Drawing.Size(231, 54)
        Me.btnProductLabels.SubText = "Maintenance"
        Me.btnProductLabels.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductLabels.SubTextForeColor = System.Drawing.Color.White
        Me.btnProductLabels.TabIndex = 37
        Me.btnProductLabels.TitleText = "Product Labels "
        '
        'btnQAFooterTemplate
        '
        Me.btnQAFooterTemplate.BackColor = System.Drawing.Color.DimGray
        Me.btnQAFooterTemplate.ForeColor = System.Drawing.Color.White
        Me.btnQAFooterTemplate.Image = My.Resources.Resources.Settingsbutton
        Me.btnQAFooterTemplate.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnQAFooterTemplate.Location = New System.Drawing.Point(723, 644)
        Me.btnQAFooterTemplate.Name = "btnQAFooterTemplate"
        Me.btnQAFooterTemplate.Size = New System.Drawing.Size(231, 54)
        Me.btnQAFooterTemplate.SubText = "Maintenance"
        Me.btnQAFooterTemplate.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQAFooterTemplate.SubTextForeColor = System.Drawing.Color.White
        Me.btnQAFooterTemplate.TabIndex = 36
        Me.btnQAFooterTemplate.TitleText = "QA Footers"
        '
        'btnTraceability_Footer_Template
        '
        Me.btnTraceability_Footer_Template.BackColor = System.Drawing.Color.DimGray
        Me.btnTraceability_Footer_Template.ForeColor = System.Drawing.Color.White
        Me.btnTraceability_Footer_Template.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnTraceability_Footer_Template.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTraceability_Footer_Template.Location = New System.Drawing.Point(486, 644)
        Me.btnTraceability_Footer_Template.Name = "btnTraceability_Footer_Template"
        Me.btnTraceability_Footer_Template.Size = New System.Drawing.Size(231, 54)
        Me.btnTraceability_Footer_Template.SubText = "Maintenance"
        Me.btnTraceability_Footer_Template.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTraceability_Footer_Template.SubTextForeColor = System.Drawing.Color.White
        Me.btnTraceability_Footer_Template.TabIndex = 35
        Me.btnTraceability_Footer_Template.TitleText = "Traceability Footers"
        '
        'btnProductSpecifications
        '
        Me.btnProductSpecifications.BackColor = System.Drawing.Color.DimGray
        Me.btnProductSpecifications.ForeColor = System.Drawing.Color.White
        Me.btnProductSpecifications.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnProductSpecifications.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductSpecifications.Location = New System.Drawing.Point(723, 584)
        Me.btnProductSpecifications.Name = "btnProductSpecifications"
        Me.btnProductSpecifications.Size = New System.Drawing.Size(231, 54)
        Me.btnProductSpecifications.SubText = "Maintenance"
        Me.btnProductSpecifications.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductSpecifications.SubTextForeColor = System.Drawing.Color.White
        Me.btnProductSpecifications.TabIndex = 34
        Me.btnProductSpecifications.TitleText = "Product Specifications"
        '
        'btnProductQAItemsTemplate
        '
        Me.btnProductQAItemsTemplate.BackColor = System.Drawing.Color.DimGray
        Me.btnProductQAItemsTemplate.ForeColor = System.Drawing.Color.White
        Me.btnProductQAItemsTemplate.Image = My.Resources.Resources.ProductsPNG24
        Me.btnProductQAItemsTemplate.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductQAItemsTemplate.Location = New System.Drawing.Point(12, 584)
        Me.btnProductQAItemsTemplate.Name = "btnProductQAItemsTemplate"
        Me.btnProductQAItemsTemplate.Size = New System.Drawing.Size(231, 54)
        Me.btnProductQAItemsTemplate.SubText = "Maintenance"
        Me.btnProductQAItemsTemplate.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductQAItemsTemplate.SubTextForeColor = System.Drawing.Color.White
        Me.btnProductQAItemsTemplate.TabIndex = 33
        Me.btnProductQAItemsTemplate.TitleText = "Product QA Items Templates"
        '
        'btnPositiveReleasePallet
        '
        Me.btnPositiveReleasePallet.BackColor = System.Drawing.Color.DimGray
        Me.btnPositiveReleasePallet.ForeColor = System.Drawing.Color.White
        Me.btnPositiveReleasePallet.Image = My.Resources.Resources.Pallet
        Me.btnPositiveReleasePallet.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPositiveReleasePallet.Location = New System.Drawing.Point(723, 346)
        Me.btnPositiveReleasePallet.Name = "btnPositiveReleasePallet"
        Me.btnPositiveReleasePallet.Size = New System.Drawing.Size(231, 54)
        Me.btnPositiveReleasePallet.SubText = "Checks"
        Me.btnPositiveReleasePallet.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPositiveReleasePallet.SubTextForeColor = System.Drawing.Color.White
        Me.btnPositiveReleasePallet.TabIndex = 32
        Me.btnPositiveReleasePallet.TitleText = "Positive Release Pallet"
        '
        'btnPositive_Release_KeyChecks_Maint
        '
        Me.btnPositive_Release_KeyChecks_Maint.BackColor = System.Drawing.Color.DimGray
        Me.btnPositive_Release_KeyChecks_Maint.ForeColor = System.Drawing.Color.White
        Me.btnPositive_Release_KeyChecks_Maint.Image = My.Resources.Resources.Pallet
        Me.btnPositive_Release_KeyChecks_Maint.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPositive_Release_KeyChecks_Maint.Location = New System.Drawing.Point(249, 644)
        Me.btnPositive_Release_KeyChecks_Maint.Name = "btnPositive_Release_KeyChecks_Maint"
        Me.btnPositive_Release_KeyChecks_Maint.Size = New System.Drawing.Size(231, 54)
        Me.btnPositive_Release_KeyChecks_Maint.SubText = "Maintenance"
        Me.btnPositive_Release_KeyChecks_Maint.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPositive_Release_KeyChecks_Maint.SubTextForeColor = System.Drawing.Color.White
        Me.btnPositive_Release_KeyChecks_Maint.TabIndex = 31
        Me.btnPositive_Release_KeyChecks_Maint.TitleText = "Positive Release Key Checks "
        '
        'btnTemperature_Alerts
        '
        Me.btnTemperature_Alerts.BackColor = System.Drawing.Color.DimGray
        Me.btnTemperature_Alerts.ForeColor = System.Drawing.Color.White
        Me.btnTemperature_Alerts.Image = My.Resources.Resources.StockPNG24
        Me.btnTemperature_Alerts.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTemperature_Alerts.Location = New System.Drawing.Point(12, 493)
        Me.btnTemperature_Alerts.Name = "btnTemperature_Alerts"
        Me.btnTemperature_Alerts.Size = New System.Drawing.Size(231, 54)
        Me.btnTemperature_Alerts.SubText = "Alert Monitoring"
        Me.btnTemperature_Alerts.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTemperature_Alerts.SubTextForeColor = System.Drawing.Color.White
        Me.btnTemperature_Alerts.TabIndex = 30
        Me.btnTemperature_Alerts.TitleText = "Pallet Temperature Alerts"
        '
        'btnProduct_Label_Checks
        '
        Me.btnProduct_Label_Checks.BackColor = System.Drawing.Color.DimGray
        Me.btnProduct_Label_Checks.ForeColor = System.Drawing.Color.White
        Me.btnProduct_Label_Checks.Image = My.Resources.Resources.ProductsPNG24
        Me.btnProduct_Label_Checks.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProduct_Label_Checks.Location = New System.Drawing.Point(12, 346)
        Me.btnProduct_Label_Checks.Name = "btnProduct_Label_Checks"
        Me.btnProduct_Label_Checks.Size = New System.Drawing.Size(231, 54)
        Me.btnProduct_Label_Checks.SubText = "Checks"
        Me.btnProduct_Label_Checks.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProduct_Label_Checks.SubTextForeColor = System.Drawing.Color.White
        Me.btnProduct_Label_Checks.TabIndex = 29
        Me.btnProduct_Label_Checks.TitleText = "Product Label Checks"
        '
        'btnLabel_Room_Checks
        '
        Me.btnLabel_Room_Checks.BackColor = System.Drawing.Color.DimGray
        Me.btnLabel_Room_Checks.ForeColor = System.Drawing.Color.White
        Me.btnLabel_Room_Checks.Image = My.Resources.Resources.ProductsPNG24
        Me.btnLabel_Room_Checks.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLabel_Room_Checks.Location = New System.Drawing.Point(723, 286)
        Me.btnLabel_Room_Checks.Name = "btnLabel_Room_Checks"
        Me.btnLabel_Room_Checks.Size = New System.Drawing.Size(231, 54)
        Me.btnLabel_Room_Checks.SubText = "Checks"
        Me.btnLabel_Room_Checks.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_Room_Checks.SubTextForeColor = System.Drawing.Color.White
        Me.btnLabel_Room_Checks.TabIndex = 28
        Me.btnLabel_Room_Checks.TitleText = "Label Room Checks"
        '
        'btnShelfLife
        '
        Me.btnShelfLife.BackColor = System.Drawing.Color.DimGray
        Me.btnShelfLife.ForeColor = System.Drawing.Color.White
        Me.btnShelfLife.Image = My.Resources.Resources.SalesordersPNG8
        Me.btnShelfLife.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnShelfLife.Location = New System.Drawing.Point(12, 286)
        Me.btnShelfLife.Name = "btnShelfLife"
        Me.btnShelfLife.Size = New System.Drawing.Size(231, 54)
        Me.btnShelfLife.SubText = "Checks"
        Me.btnShelfLife.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShelfLife.SubTextForeColor = System.Drawing.Color.White
        Me.btnShelfLife.TabIndex = 27
        Me.btnShelfLife.TitleText = "Shelf Life"
        '
        'btnPackagingChecks
        '
        Me.btnPackagingChecks.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingChecks.ForeColor = System.Drawing.Color.White
        Me.btnPackagingChecks.Image = My.Resources.Resources.PalletePNG24
        Me.btnPackagingChecks.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingChecks.Location = New System.Drawing.Point(249, 346)
        Me.btnPackagingChecks.Name = "btnPackagingChecks"
        Me.btnPackagingChecks.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingChecks.SubText = "Checks"
        Me.btnPackagingChecks.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingChecks.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingChecks.TabIndex = 26
        Me.btnPackagingChecks.TitleText = "Packaging Checks"
        '
        'btnFacilityChecks
        '
        Me.btnFacilityChecks.BackColor = System.Drawing.Color.DimGray
        Me.btnFacilityChecks.ForeColor = System.Drawing.Color.White
        Me.btnFacilityChecks.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnFacilityChecks.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFacilityChecks.Location = New System.Drawing.Point(486, 286)
        Me.btnFacilityChecks.Name = "btnFacilityChecks"
        Me.btnFacilityChecks.Size = New System.Drawing.Size(231, 54)
        Me.btnFacilityChecks.SubText = "Checks"
        Me.btnFacilityChecks.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFacilityChecks.SubTextForeColor = System.Drawing.Color.White
        Me.btnFacilityChecks.TabIndex = 25
        Me.btnFacilityChecks.TitleText = "Facility Checks"
        '
        'btnQAProductCheck
        '
        Me.btnQAProductCheck.BackColor = System.Drawing.Color.DimGray
        Me.btnQAProductCheck.ForeColor = System.Drawing.Color.White
        Me.btnQAProductCheck.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnQAProductCheck.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnQAProductCheck.Location = New System.Drawing.Point(249, 286)
        Me.btnQAProductCheck.Name = "btnQAProductCheck"
        Me.btnQAProductCheck.Size = New System.Drawing.Size(231, 54)
        Me.btnQAProductCheck.SubText = "Checks"
        Me.btnQAProductCheck.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQAProductCheck.SubTextForeColor = System.Drawing.Color.White
        Me.btnQAProductCheck.TabIndex = 24
        Me.btnQAProductCheck.TitleText = "QA Product Checks"
        '
        'btnLineStartUpChecks
        '
        Me.btnLineStartUpChecks.BackColor = System.Drawing.Color.DimGray
        Me.btnLineStartUpChecks.ForeColor = System.Drawing.Color.White
        Me.btnLineStartUpChecks.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnLineStartUpChecks.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLineStartUpChecks.Location = New System.Drawing.Point(486, 346)
        Me.btnLineStartUpChecks.Name = "btnLineStartUpChecks"
        Me.btnLineStartUpChecks.Size = New System.Drawing.Size(231, 54)
        Me.btnLineStartUpChecks.SubText = "Checks"
        Me.btnLineStartUpChecks.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLineStartUpChecks.SubTextForeColor = System.Drawing.Color.White
        Me.btnLineStartUpChecks.TabIndex = 23
        Me.btnLineStartUpChecks.TitleText = "Line Start Up Checks"
        '
        'btnTraceability
        '
        Me.btnTraceability.BackColor = System.Drawing.Color.DimGray
        Me.btnTraceability.ForeColor = System.Drawing.Color.White
        Me.btnTraceability.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnTraceability.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTraceability.Location = New System.Drawing.Point(12, 200)
        Me.btnTraceability.Name = "btnTraceability"
        Me.btnTraceability.Size = New System.Drawing.Size(231, 54)
        Me.btnTraceability.SubText = "Reports"
        Me.btnTraceability.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTraceability.SubTextForeColor = System.Drawing.Color.White
        Me.btnTraceability.TabIndex = 22
        Me.btnTraceability.TitleText = "Traceability"
        '
        'btnShelfLifeRequiredHeaders
        '
        Me.btnShelfLifeRequiredHeaders.BackColor = System.Drawing.Color.DimGray
        Me.btnShelfLifeRequiredHeaders.ForeColor = System.Drawing.Color.White
        Me.btnShelfLifeRequiredHeaders.Image = My.Resources.Resources.Settingsbutton
        Me.btnShelfLifeRequiredHeaders.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnShelfLifeRequiredHeaders.Location = New System.Drawing.Point(12, 704)
        Me.btnShelfLifeRequiredHeaders.Name = "btnShelfLifeRequiredHeaders"
        Me.btnShelfLifeRequiredHeaders.Size = New System.Drawing.Size(231, 54)
        Me.btnShelfLifeRequiredHeaders.SubText = "Maintenance"
        Me.btnShelfLifeRequiredHeaders.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShelfLifeRequiredHeaders.SubTextForeColor = System.Drawing.Color.White
        Me.btnShelfLifeRequiredHeaders.TabIndex = 47
        Me.btnShelfLifeRequiredHeaders.TitleText = "Shelf Life Required Headers"
        '
        'frmQAPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1175, 685)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmQAPanel"
        Me.Text = "frmQAPanel"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnQA_Check_Types As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTemplates As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProductLabels As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnQAFooterTemplate As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTraceability_Footer_Template As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProductSpecifications As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProductQAItemsTemplate As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPositiveReleasePallet As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPositive_Release_KeyChecks_Maint As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTemperature_Alerts As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProduct_Label_Checks As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnLabel_Room_Checks As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnShelfLife As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingChecks As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFacilityChecks As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnQAProductCheck As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnLineStartUpChecks As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTraceability As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents fpnlDashboard As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnAmberStatusOverride As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnShelfLifeRequiredHeaders As Common_Tasks.Controls.MainMenuButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductionPanel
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnProductionEntry = New Common_Tasks.Controls.MainMenuButton()
        Me.btnBillOfMaterials = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProductionLine_Maintenace = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProduction_Report = New Common_Tasks.Controls.MainMenuButton()
        Me.btnYieldReport = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingStock = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProduction_ConsignmentWasteReport = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTouchscreenSim = New Common_Tasks.Controls.MainMenuButton()
        Me.btnGrading_Report = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnGrading_Report)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnProductionEntry)
        Me.pnlMain.Controls.Add(Me.btnBillOfMaterials)
        Me.pnlMain.Controls.Add(Me.btnProductionLine_Maintenace)
        Me.pnlMain.Controls.Add(Me.btnProduction_Report)
        Me.pnlMain.Controls.Add(Me.btnYieldReport)
        Me.pnlMain.Controls.Add(Me.btnPackagingStock)
        Me.pnlMain.Controls.Add(Me.btnProduction_ConsignmentWasteReport)
        Me.pnlMain.Controls.Add(Me.btnTouchscreenSim)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(981, 524)
        Me.pnlMain.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 361)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Maintenance"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Reports"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Production"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(981, 178)
        Me.fpnlDashboard.TabIndex = 32
        '
        'btnProductionEntry
        '
        Me.btnProductionEntry.BackColor = System.Drawing.Color.DimGray
        Me.btnProductionEntry.ForeColor = System.Drawing.Color.White
        Me.btnProductionEntry.Image = My.Resources.Resources.ProductionPNG24
        Me.btnProductionEntry.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductionEntry.Location = New System.Drawing.Point(12, 200)
        Me.btnProductionEntry.Name = "btnProductionEntry"
        Me.btnProductionEntry.Size = New System.Drawing.Size(231, 54)
        Me.btnProductionEntry.SubText = "Order Entry"
        Me.btnProductionEntry.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductionEntry.SubTextForeColor = System.Drawing.Color.White
        Me.btnProductionEntry.TabIndex = 29
        Me.btnProductionEntry.TitleText = "Production Entry"
        '
        'btnBillOfMaterials
        '
        Me.btnBillOfMaterials.BackColor = System.Drawing.Color.DimGray
        Me.btnBillOfMaterials.ForeColor = System.Drawing.Color.White
        Me.btnBillOfMaterials.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnBillOfMaterials.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBillOfMaterials.Location = New System.Drawing.Point(249, 380)
        Me.btnBillOfMaterials.Name = "btnBillOfMaterials"
        Me.btnBillOfMaterials.Size = New System.Drawing.Size(231, 54)
        Me.btnBillOfMaterials.SubText = "Maintenance"
        Me.btnBillOfMaterials.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBillOfMaterials.SubTextForeColor = System.Drawing.Color.White
        Me.btnBillOfMaterials.TabIndex = 28
        Me.btnBillOfMaterials.TitleText = "Bill Of Materials"
        '
        'btnProductionLine_Maintenace
        '
        Me.btnProductionLine_Maintenace.BackColor = System.Drawing.Color.DimGray
        Me.btnProductionLine_Maintenace.ForeColor = System.Drawing.Color.White
        Me.btnProductionLine_Maintenace.Image = My.Resources.Resources.SettingsPNG24
        Me.btnProductionLine_Maintenace.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductionLine_Maintenace.Location = New System.Drawing.Point(12, 380)
        Me.btnProductionLine_Maintenace.Name = "btnProductionLine_Maintenace"
        Me.btnProductionLine_Maintenace.Size = New System.Drawing.Size(231, 54)
        Me.btnProductionLine_Maintenace.SubText = "Maintenance"
        Me.btnProductionLine_Maintenace.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductionLine_Maintenace.SubTextForeColor = System.Drawing.Color.White
        Me.btnProductionLine_Maintenace.TabIndex = 27
        Me.btnProductionLine_Maintenace.TitleText = "Production Line"
        '
        'btnProduction_Report
        '
        Me.btnProduction_Report.BackColor = System.Drawing.Color.DimGray
        Me.btnProduction_Report.ForeColor = System.Drawing.Color.White
        Me.btnProduction_Report.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnProduction_Report.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProduction_Report.Location = New System.Drawing.Point(486, 289)
        Me.btnProduction_Report.Name = "btnProduction_Report"
        Me.btnProduction_Report.Size = New System.Drawing.Size(231, 54)
        Me.btnProduction_Report.SubText = "Reports"
        Me.btnProduction_Report.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProduction_Report.SubTextForeColor = System.Drawing.Color.White
        Me.btnProduction_Report.TabIndex = 26
        Me.btnProduction_Report.TitleText = "Production Report"
        '
        'btnYieldReport
        '
        Me.btnYieldReport.BackColor = System.Drawing.Color.DimGray
        Me.btnYieldReport.ForeColor = System.Drawing.Color.White
        Me.btnYieldReport.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnYieldReport.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnYieldReport.Location = New System.Drawing.Point(249, 289)
        Me.btnYieldReport.Name = "btnYieldReport"
        Me.btnYieldReport.Size = New System.Drawing.Size(231, 54)
        Me.btnYieldReport.SubText = "Reports"
        Me.btnYieldReport.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYieldReport.SubTextForeColor = System.Drawing.Color.White
        Me.btnYieldReport.TabIndex = 25
        Me.btnYieldReport.TitleText = "Yield Report"
        '
        'btnPackagingStock
        '
        Me.btnPackagingStock.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingStock.ForeColor = System.Drawing.Color.White
        Me.btnPackagingStock.Image = My.Resources.Resources.ProductsPNG24
        Me.btnPackagingStock.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingStock.Location = New System.Drawing.Point(486, 200)
        Me.btnPackagingStock.Name = "btnPackagingStock"
        Me.btnPackagingStock.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingStock.SubText = "Stock"
        Me.btnPackagingStock.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingStock.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingStock.TabIndex = 24
        Me.btnPackagingStock.TitleText = "Packaging/Label Stock"
        '
        'btnProduction_ConsignmentWasteReport
        '
        Me.btnProduction_ConsignmentWasteReport.BackColor = System.Drawing.Color.DimGray
        Me.btnProduction_ConsignmentWasteReport.ForeColor = System.Drawing.Color.White
        Me.btnProduction_ConsignmentWasteReport.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnProduction_ConsignmentWasteReport.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProduction_ConsignmentWasteReport.Location = New System.Drawing.Point(12, 289)
        Me.btnProduction_ConsignmentWasteReport.Name = "btnProduction_ConsignmentWasteReport"
        Me.btnProduction_ConsignmentWasteReport.Size = New System.Drawing.Size(231, 54)
        Me.btnProduction_ConsignmentWasteReport.SubText = "Reports"
        Me.btnProduction_ConsignmentWasteReport.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProduction_ConsignmentWasteReport.SubTextForeColor = System.Drawing.Color.White
        Me.btnProduction_ConsignmentWasteReport.TabIndex = 23
        Me.btnProduction_ConsignmentWasteReport.TitleText = "Consignment Waste"
        '
        'btnTouchscreenSim
        '
        Me.btnTouchscreenSim.BackColor = System.Drawing.Color.DimGray
        Me.btnTouchscreenSim.ForeColor = System.Drawing.Color.White
        Me.btnTouchscreenSim.Image = My.Resources.Resources.TouchscreensimPNG24
        Me.btnTouchscreenSim.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTouchscreenSim.Location = New System.Drawing.Point(249, 200)
        Me.btnTouchscreenSim.Name = "btnTouchscreenSim"
        Me.btnTouchscreenSim.Size = New System.Drawing.Size(231, 54)
        Me.btnTouchscreenSim.SubText = "Simulator"
        Me.btnTouchscreenSim.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTouchscreenSim.SubTextForeColor = System.Drawing.Color.White
        Me.btnTouchscreenSim.TabIndex = 22
        Me.btnTouchscreenSim.TitleText = "Touchscreen"
        '
        'btnGrading_Report
        '
        Me.btnGrading_Report.BackColor = System.Drawing.Color.DimGray
        Me.btnGrading_Report.ForeColor = System.Drawing.Color.White
        Me.btnGrading_Report.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnGrading_Report.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGrading_Report.Location = New System.Drawing.Point(723, 289)
        Me.btnGrading_Report.Name = "btnGrading_Report"
        Me.btnGrading_Report.Size = New System.Drawing.Size(231, 54)
        Me.btnGrading_Report.SubText = "Reports"
        Me.btnGrading_Report.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrading_Report.SubTextForeColor = System.Drawing.Color.White
        Me.btnGrading_Report.TabIndex = 35
        Me.btnGrading_Report.TitleText = "Grading Report"
        '
        'frmProductionPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(981, 524)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmProductionPanel"
        Me.Text = "frmProductionPanel"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnProductionEntry As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnBillOfMaterials As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProductionLine_Maintenace As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProduction_Report As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnYieldReport As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingStock As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProduction_ConsignmentWasteReport As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTouchscreenSim As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents fpnlDashboard As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGrading_Report As Common_Tasks.Controls.MainMenuButton
End Class

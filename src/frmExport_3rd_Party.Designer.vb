<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExport_3rd_Party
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
        Me.btnFieldLabour_Labour = New Common_Tasks.Controls.MainMenuButton()
        Me.btnFieldLabour_Crop_Maintenance = New Common_Tasks.Controls.MainMenuButton()
        Me.btnFieldLabour_Task_Maintenance = New Common_Tasks.Controls.MainMenuButton()
        Me.btnFieldLabour_Rig_Maintenance = New Common_Tasks.Controls.MainMenuButton()
        Me.btnExport_POD = New Common_Tasks.Controls.MainMenuButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnImportExportData = New Common_Tasks.Controls.MainMenuButton()
        Me.btnExport_Labour = New Common_Tasks.Controls.MainMenuButton()
        Me.btnExport_Despatches = New Common_Tasks.Controls.MainMenuButton()
        Me.btnFielLabour_Export = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnFielLabour_Export)
        Me.pnlMain.Controls.Add(Me.btnFieldLabour_Labour)
        Me.pnlMain.Controls.Add(Me.btnFieldLabour_Crop_Maintenance)
        Me.pnlMain.Controls.Add(Me.btnFieldLabour_Task_Maintenance)
        Me.pnlMain.Controls.Add(Me.btnFieldLabour_Rig_Maintenance)
        Me.pnlMain.Controls.Add(Me.btnExport_POD)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnImportExportData)
        Me.pnlMain.Controls.Add(Me.btnExport_Labour)
        Me.pnlMain.Controls.Add(Me.btnExport_Despatches)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(741, 445)
        Me.pnlMain.TabIndex = 2
        '
        'btnFieldLabour_Labour
        '
        Me.btnFieldLabour_Labour.BackColor = System.Drawing.Color.DimGray
        Me.btnFieldLabour_Labour.ForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Labour.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnFieldLabour_Labour.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFieldLabour_Labour.Location = New System.Drawing.Point(486, 200)
        Me.btnFieldLabour_Labour.Name = "btnFieldLabour_Labour"
        Me.btnFieldLabour_Labour.Size = New System.Drawing.Size(231, 54)
        Me.btnFieldLabour_Labour.SubText = "Labour Posting"
        Me.btnFieldLabour_Labour.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFieldLabour_Labour.SubTextForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Labour.TabIndex = 31
        Me.btnFieldLabour_Labour.TitleText = "Field Labour"
        '
        'btnFieldLabour_Crop_Maintenance
        '
        Me.btnFieldLabour_Crop_Maintenance.BackColor = System.Drawing.Color.DimGray
        Me.btnFieldLabour_Crop_Maintenance.ForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Crop_Maintenance.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnFieldLabour_Crop_Maintenance.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFieldLabour_Crop_Maintenance.Location = New System.Drawing.Point(249, 379)
        Me.btnFieldLabour_Crop_Maintenance.Name = "btnFieldLabour_Crop_Maintenance"
        Me.btnFieldLabour_Crop_Maintenance.Size = New System.Drawing.Size(231, 54)
        Me.btnFieldLabour_Crop_Maintenance.SubText = "Crop Maintenance"
        Me.btnFieldLabour_Crop_Maintenance.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFieldLabour_Crop_Maintenance.SubTextForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Crop_Maintenance.TabIndex = 30
        Me.btnFieldLabour_Crop_Maintenance.TitleText = "Field Labour"
        '
        'btnFieldLabour_Task_Maintenance
        '
        Me.btnFieldLabour_Task_Maintenance.BackColor = System.Drawing.Color.DimGray
        Me.btnFieldLabour_Task_Maintenance.ForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Task_Maintenance.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnFieldLabour_Task_Maintenance.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFieldLabour_Task_Maintenance.Location = New System.Drawing.Point(249, 320)
        Me.btnFieldLabour_Task_Maintenance.Name = "btnFieldLabour_Task_Maintenance"
        Me.btnFieldLabour_Task_Maintenance.Size = New System.Drawing.Size(231, 54)
        Me.btnFieldLabour_Task_Maintenance.SubText = "Task Maintenance"
        Me.btnFieldLabour_Task_Maintenance.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFieldLabour_Task_Maintenance.SubTextForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Task_Maintenance.TabIndex = 29
        Me.btnFieldLabour_Task_Maintenance.TitleText = "Field Labour"
        '
        'btnFieldLabour_Rig_Maintenance
        '
        Me.btnFieldLabour_Rig_Maintenance.BackColor = System.Drawing.Color.DimGray
        Me.btnFieldLabour_Rig_Maintenance.ForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Rig_Maintenance.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnFieldLabour_Rig_Maintenance.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFieldLabour_Rig_Maintenance.Location = New System.Drawing.Point(249, 260)
        Me.btnFieldLabour_Rig_Maintenance.Name = "btnFieldLabour_Rig_Maintenance"
        Me.btnFieldLabour_Rig_Maintenance.Size = New System.Drawing.Size(231, 54)
        Me.btnFieldLabour_Rig_Maintenance.SubText = "Rig Maintenance"
        Me.btnFieldLabour_Rig_Maintenance.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFieldLabour_Rig_Maintenance.SubTextForeColor = System.Drawing.Color.White
        Me.btnFieldLabour_Rig_Maintenance.TabIndex = 28
        Me.btnFieldLabour_Rig_Maintenance.TitleText = "Field Labour"
        '
        'btnExport_POD
        '
        Me.btnExport_POD.BackColor = System.Drawing.Color.DimGray
        Me.btnExport_POD.ForeColor = System.Drawing.Color.White
        Me.btnExport_POD.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnExport_POD.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExport_POD.Location = New System.Drawing.Point(249, 200)
        Me.btnExport_POD.Name = "btnExport_POD"
        Me.btnExport_POD.Size = New System.Drawing.Size(231, 54)
        Me.btnExport_POD.SubText = "Export to CSV"
        Me.btnExport_POD.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport_POD.SubTextForeColor = System.Drawing.Color.White
        Me.btnExport_POD.TabIndex = 27
        Me.btnExport_POD.TitleText = "Export POD's"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Export"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(741, 178)
        Me.fpnlDashboard.TabIndex = 25
        '
        'btnImportExportData
        '
        Me.btnImportExportData.BackColor = System.Drawing.Color.DimGray
        Me.btnImportExportData.ForeColor = System.Drawing.Color.White
        Me.btnImportExportData.Image = My.Resources.Resources.PalletePNG24
        Me.btnImportExportData.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImportExportData.Location = New System.Drawing.Point(12, 320)
        Me.btnImportExportData.Name = "btnImportExportData"
        Me.btnImportExportData.Size = New System.Drawing.Size(231, 54)
        Me.btnImportExportData.SubText = "Export"
        Me.btnImportExportData.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportExportData.SubTextForeColor = System.Drawing.Color.White
        Me.btnImportExportData.TabIndex = 24
        Me.btnImportExportData.TitleText = "Import/Export Data"
        '
        'btnExport_Labour
        '
        Me.btnExport_Labour.BackColor = System.Drawing.Color.DimGray
        Me.btnExport_Labour.ForeColor = System.Drawing.Color.White
        Me.btnExport_Labour.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnExport_Labour.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExport_Labour.Location = New System.Drawing.Point(12, 260)
        Me.btnExport_Labour.Name = "btnExport_Labour"
        Me.btnExport_Labour.Size = New System.Drawing.Size(231, 54)
        Me.btnExport_Labour.SubText = "Export"
        Me.btnExport_Labour.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport_Labour.SubTextForeColor = System.Drawing.Color.White
        Me.btnExport_Labour.TabIndex = 23
        Me.btnExport_Labour.TitleText = "Export Labour"
        '
        'btnExport_Despatches
        '
        Me.btnExport_Despatches.BackColor = System.Drawing.Color.DimGray
        Me.btnExport_Despatches.ForeColor = System.Drawing.Color.White
        Me.btnExport_Despatches.Image = My.Resources.Resources.DispatchesPNG24
        Me.btnExport_Despatches.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExport_Despatches.Location = New System.Drawing.Point(12, 200)
        Me.btnExport_Despatches.Name = "btnExport_Despatches"
        Me.btnExport_Despatches.Size = New System.Drawing.Size(231, 54)
        Me.btnExport_Despatches.SubText = "Export to XML"
        Me.btnExport_Despatches.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport_Despatches.SubTextForeColor = System.Drawing.Color.White
        Me.btnExport_Despatches.TabIndex = 22
        Me.btnExport_Despatches.TitleText = "Export Despatches"
        '
        'btnFielLabour_Export
        '
        Me.btnFielLabour_Export.BackColor = System.Drawing.Color.DimGray
        Me.btnFielLabour_Export.ForeColor = System.Drawing.Color.White
        Me.btnFielLabour_Export.Image = My.Resources.Resources.BillofmaterialsPNG24
        Me.btnFielLabour_Export.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFielLabour_Export.Location = New System.Drawing.Point(486, 260)
        Me.btnFielLabour_Export.Name = "btnFielLabour_Export"
        Me.btnFielLabour_Export.Size = New System.Drawing.Size(231, 54)
        Me.btnFielLabour_Export.SubText = "Labour Export"
        Me.btnFielLabour_Export.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFielLabour_Export.SubTextForeColor = System.Drawing.Color.White
        Me.btnFielLabour_Export.TabIndex = 32
        Me.btnFielLabour_Export.TitleText = "Field Labour"
        '
        'frmExport_3rd_Party
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 445)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmExport_3rd_Party"
        Me.Text = "frmExport_3rd_Party"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMain As Panel
    Friend WithEvents btnImportExportData As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnExport_Labour As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnExport_Despatches As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents fpnlDashboard As FlowLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents btnExport_POD As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFieldLabour_Rig_Maintenance As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFieldLabour_Task_Maintenance As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFieldLabour_Crop_Maintenance As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFieldLabour_Labour As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFielLabour_Export As Common_Tasks.Controls.MainMenuButton
End Class

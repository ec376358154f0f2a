<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFarmingPanel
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSites = New Common_Tasks.Controls.MainMenuButton()
        Me.btnVehicles = New Common_Tasks.Controls.MainMenuButton()
        Me.btnVarieties = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPlots = New Common_Tasks.Controls.MainMenuButton()
        Me.btnFields = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnSites)
        Me.pnlMain.Controls.Add(Me.btnVehicles)
        Me.pnlMain.Controls.Add(Me.btnVarieties)
        Me.pnlMain.Controls.Add(Me.btnPlots)
        Me.pnlMain.Controls.Add(Me.btnFields)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(929, 445)
        Me.pnlMain.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 359)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Maintenance"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 269)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 16)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Product Maintenance"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Farm Maintenance"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(929, 178)
        Me.fpnlDashboard.TabIndex = 27
        '
        'btnSites
        '
        Me.btnSites.BackColor = System.Drawing.Color.DimGray
        Me.btnSites.ForeColor = System.Drawing.Color.White
        Me.btnSites.Image = My.Resources.Resources.ColdStore
        Me.btnSites.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSites.Location = New System.Drawing.Point(489, 200)
        Me.btnSites.Name = "btnSites"
        Me.btnSites.Size = New System.Drawing.Size(231, 54)
        Me.btnSites.SubText = "Site Mainntenance"
        Me.btnSites.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSites.SubTextForeColor = System.Drawing.Color.White
        Me.btnSites.TabIndex = 26
        Me.btnSites.TitleText = "Sites"
        '
        'btnVehicles
        '
        Me.btnVehicles.BackColor = System.Drawing.Color.DimGray
        Me.btnVehicles.ForeColor = System.Drawing.Color.White
        Me.btnVehicles.Image = My.Resources.Resources.FarmingPNG24
        Me.btnVehicles.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnVehicles.Location = New System.Drawing.Point(15, 378)
        Me.btnVehicles.Name = "btnVehicles"
        Me.btnVehicles.Size = New System.Drawing.Size(231, 54)
        Me.btnVehicles.SubText = "Vehicles for Consignments"
        Me.btnVehicles.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVehicles.SubTextForeColor = System.Drawing.Color.White
        Me.btnVehicles.TabIndex = 25
        Me.btnVehicles.TitleText = "Vehicles"
        '
        'btnVarieties
        '
        Me.btnVarieties.BackColor = System.Drawing.Color.DimGray
        Me.btnVarieties.ForeColor = System.Drawing.Color.White
        Me.btnVarieties.Image = My.Resources.Resources.GroupsNEWPNG24
        Me.btnVarieties.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnVarieties.Location = New System.Drawing.Point(15, 288)
        Me.btnVarieties.Name = "btnVarieties"
        Me.btnVarieties.Size = New System.Drawing.Size(231, 54)
        Me.btnVarieties.SubText = "Product Varieties"
        Me.btnVarieties.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVarieties.SubTextForeColor = System.Drawing.Color.White
        Me.btnVarieties.TabIndex = 24
        Me.btnVarieties.TitleText = "Varieties"
        '
        'btnPlots
        '
        Me.btnPlots.BackColor = System.Drawing.Color.DimGray
        Me.btnPlots.ForeColor = System.Drawing.Color.White
        Me.btnPlots.Image = My.Resources.Resources.FieldsPNG24
        Me.btnPlots.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPlots.Location = New System.Drawing.Point(252, 200)
        Me.btnPlots.Name = "btnPlots"
        Me.btnPlots.Size = New System.Drawing.Size(231, 54)
        Me.btnPlots.SubText = "Plots, Plot References"
        Me.btnPlots.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlots.SubTextForeColor = System.Drawing.Color.White
        Me.btnPlots.TabIndex = 23
        Me.btnPlots.TitleText = "Plots"
        '
        'btnFields
        '
        Me.btnFields.BackColor = System.Drawing.Color.DimGray
        Me.btnFields.ForeColor = System.Drawing.Color.White
        Me.btnFields.Image = My.Resources.Resources.FieldsPNG24
        Me.btnFields.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFields.Location = New System.Drawing.Point(15, 200)
        Me.btnFields.Name = "btnFields"
        Me.btnFields.Size = New System.Drawing.Size(231, 54)
        Me.btnFields.SubText = "Field Name"
        Me.btnFields.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFields.SubTextForeColor = System.Drawing.Color.White
        Me.btnFields.TabIndex = 22
        Me.btnFields.TitleText = "Field"
        '
        'frmFarmingPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(929, 445)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmFarmingPanel"
        Me.Text = "frmFarming"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMain As Panel
    Friend WithEvents btnSites As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnVehicles As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnVarieties As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPlots As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnFields As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents fpnlDashboard As FlowLayoutPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class

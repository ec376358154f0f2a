<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu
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
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.pnlNavigation = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnStock = New System.Windows.Forms.Button()
        Me.btnSales = New System.Windows.Forms.Button()
        Me.btnPurchase = New System.Windows.Forms.Button()
        Me.btnProduction = New System.Windows.Forms.Button()
        Me.btnQA = New System.Windows.Forms.Button()
        Me.btnFarming = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnBespoke = New System.Windows.Forms.Button()
        Me.pnlContent = New System.Windows.Forms.Panel()
        Me.pnlUserDropDown = New System.Windows.Forms.Panel()
        Me.lnkAbout = New System.Windows.Forms.LinkLabel()
        Me.lnkDashboard = New System.Windows.Forms.LinkLabel()
        Me.pnlHeader.SuspendLayout()
        Me.pnlNavigation.SuspendLayout()
        Me.pnlUserDropDown.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblUser)
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(1305, 40)
        Me.pnlHeader.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(110, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "ELDADEX"
        '
        'lblUser
        '
        Me.lblUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.White
        Me.lblUser.Location = New System.Drawing.Point(1055, 0)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(240, 40)
        Me.lblUser.TabIndex = 1
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlNavigation
        '
        Me.pnlNavigation.BackColor = System.Drawing.Color.DimGray
        Me.pnlNavigation.Controls.Add(Me.btnStock)
        Me.pnlNavigation.Controls.Add(Me.btnSales)
        Me.pnlNavigation.Controls.Add(Me.btnPurchase)
        Me.pnlNavigation.Controls.Add(Me.btnProduction)
        Me.pnlNavigation.Controls.Add(Me.btnQA)
        Me.pnlNavigation.Controls.Add(Me.btnFarming)
        Me.pnlNavigation.Controls.Add(Me.btnExport)
        Me.pnlNavigation.Controls.Add(Me.btnBespoke)
        Me.pnlNavigation.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlNavigation.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlNavigation.Location = New System.Drawing.Point(0, 40)
        Me.pnlNavigation.Name = "pnlNavigation"
        Me.pnlNavigation.Size = New System.Drawing.Size(200, 761)
        Me.pnlNavigation.TabIndex = 1
        '
        'btnStock
        '
        Me.btnStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStock.ForeColor = System.Drawing.Color.White
        Me.btnStock.Name = "btnStock"
        Me.btnStock.Size = New System.Drawing.Size(190, 50)
        Me.btnStock.TabIndex = 0
        Me.btnStock.Text = "STOCK"
        Me.btnStock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSales
        '
        Me.btnSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSales.ForeColor = System.Drawing.Color.White
        Me.btnSales.Name = "btnSales"
        Me.btnSales.Size = New System.Drawing.Size(190, 50)
        Me.btnSales.TabIndex = 1
        Me.btnSales.Text = "SALES"
        Me.btnSales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPurchase
        '
        Me.btnPurchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchase.ForeColor = System.Drawing.Color.White
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(190, 50)
        Me.btnPurchase.TabIndex = 2
        Me.btnPurchase.Text = "PURCHASE"
        Me.btnPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProduction
        '
        Me.btnProduction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProduction.ForeColor = System.Drawing.Color.White
        Me.btnProduction.Name = "btnProduction"
        Me.btnProduction.Size = New System.Drawing.Size(190, 50)
        Me.btnProduction.TabIndex = 3
        Me.btnProduction.Text = "PRODUCTION"
        Me.btnProduction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnQA
        '
        Me.btnQA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQA.ForeColor = System.Drawing.Color.White
        Me.btnQA.Name = "btnQA"
        Me.btnQA.Size = New System.Drawing.Size(190, 50)
        Me.btnQA.TabIndex = 4
        Me.btnQA.Text = "QA"
        Me.btnQA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFarming
        '
        Me.btnFarming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFarming.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFarming.ForeColor = System.Drawing.Color.White
        Me.btnFarming.Name = "btnFarming"
        Me.btnFarming.Size = New System.Drawing.Size(190, 50)
        Me.btnFarming.TabIndex = 5
        Me.btnFarming.Text = "FARMING"
        Me.btnFarming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExport
        '
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.ForeColor = System.Drawing.Color.White
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(190, 50)
        Me.btnExport.TabIndex = 6
        Me.btnExport.Text = "EXPORT / 3RD PARTY"
        Me.btnExport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBespoke
        '
        Me.btnBespoke.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBespoke.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBespoke.ForeColor = System.Drawing.Color.White
        Me.btnBespoke.Name = "btnBespoke"
        Me.btnBespoke.Size = New System.Drawing.Size(190, 50)
        Me.btnBespoke.TabIndex = 7
        Me.btnBespoke.Text = "BESPOKE TOOLS"
        Me.btnBespoke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlContent
        '
        Me.pnlContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContent.Location = New System.Drawing.Point(200, 40)
        Me.pnlContent.Name = "pnlContent"
        Me.pnlContent.Size = New System.Drawing.Size(1105, 761)
        Me.pnlContent.TabIndex = 2
        '
        'pnlUserDropDown
        '
        Me.pnlUserDropDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlUserDropDown.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlUserDropDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUserDropDown.Controls.Add(Me.lnkDashboard)
        Me.pnlUserDropDown.Controls.Add(Me.lnkAbout)
        Me.pnlUserDropDown.Location = New System.Drawing.Point(1135, 40)
        Me.pnlUserDropDown.Name = "pnlUserDropDown"
        Me.pnlUserDropDown.Size = New System.Drawing.Size(160, 70)
        Me.pnlUserDropDown.TabIndex = 3
        Me.pnlUserDropDown.Visible = False
        '
        'lnkAbout
        '
        Me.lnkAbout.AutoSize = True
        Me.lnkAbout.Location = New System.Drawing.Point(12, 12)
        Me.lnkAbout.Name = "lnkAbout"
        Me.lnkAbout.TabIndex = 0
        Me.lnkAbout.Text = "About"
        '
        'lnkDashboard
        '
        Me.lnkDashboard.AutoSize = True
        Me.lnkDashboard.Location = New System.Drawing.Point(12, 40)
        Me.lnkDashboard.Name = "lnkDashboard"
        Me.lnkDashboard.TabIndex = 1
        Me.lnkDashboard.Text = "Dashboard"
        '
        'frmMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1305, 801)
        Me.Controls.Add(Me.pnlUserDropDown)
        Me.Controls.Add(Me.pnlContent)
        Me.Controls.Add(Me.pnlNavigation)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "frmMainMenu"
        Me.Text = "Eldadex"
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlNavigation.ResumeLayout(False)
        Me.pnlUserDropDown.ResumeLayout(False)
        Me.pnlUserDropDown.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents pnlNavigation As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnStock As System.Windows.Forms.Button
    Friend WithEvents btnSales As System.Windows.Forms.Button
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
    Friend WithEvents btnProduction As System.Windows.Forms.Button
    Friend WithEvents btnQA As System.Windows.Forms.Button
    Friend WithEvents btnFarming As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnBespoke As System.Windows.Forms.Button
    Friend WithEvents pnlContent As System.Windows.Forms.Panel
    Friend WithEvents pnlUserDropDown As System.Windows.Forms.Panel
    Friend WithEvents lnkAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkDashboard As System.Windows.Forms.LinkLabel
End Class

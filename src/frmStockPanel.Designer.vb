<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockPanel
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSplitPallets = New Common_Tasks.Controls.MainMenuButton()
        Me.btnMergeSplitPallets = New Common_Tasks.Controls.MainMenuButton()
        Me.btnSecondClass = New Common_Tasks.Controls.MainMenuButton()
        Me.btnStockWriteOff = New Common_Tasks.Controls.MainMenuButton()
        Me.fpnlDashboard = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnBookInPallet = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTrayType = New Common_Tasks.Controls.MainMenuButton()
        Me.btnConsignmentReceipts = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingStock = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTrayPalletStock = New Common_Tasks.Controls.MainMenuButton()
        Me.btnEDI_CrossRef_Maint = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingWasteReports = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProductGroup = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingProducts = New Common_Tasks.Controls.MainMenuButton()
        Me.btnColdStoreMaint = New Common_Tasks.Controls.MainMenuButton()
        Me.btnProducts = New Common_Tasks.Controls.MainMenuButton()
        Me.btnTransferPalletQuantity = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPalletMovements = New Common_Tasks.Controls.MainMenuButton()
        Me.btnRemoveFromDespatch = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPickDespatchPallets = New Common_Tasks.Controls.MainMenuButton()
        Me.btnBookedInDateAdjustment = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPalletType = New Common_Tasks.Controls.MainMenuButton()
        Me.btnStockReport = New Common_Tasks.Controls.MainMenuButton()
        Me.btnPackagingReports = New Common_Tasks.Controls.MainMenuButton()
        Me.btnRawStockAllocation = New Common_Tasks.Controls.MainMenuButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.pnlMain.Controls.Add(Me.btnRawStockAllocation)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.btnSplitPallets)
        Me.pnlMain.Controls.Add(Me.btnMergeSplitPallets)
        Me.pnlMain.Controls.Add(Me.btnSecondClass)
        Me.pnlMain.Controls.Add(Me.btnStockWriteOff)
        Me.pnlMain.Controls.Add(Me.fpnlDashboard)
        Me.pnlMain.Controls.Add(Me.btnBookInPallet)
        Me.pnlMain.Controls.Add(Me.btnTrayType)
        Me.pnlMain.Controls.Add(Me.btnConsignmentReceipts)
        Me.pnlMain.Controls.Add(Me.btnPackagingStock)
        Me.pnlMain.Controls.Add(Me.btnTrayPalletStock)
        Me.pnlMain.Controls.Add(Me.btnEDI_CrossRef_Maint)
        Me.pnlMain.Controls.Add(Me.btnPackagingWasteReports)
        Me.pnlMain.Controls.Add(Me.btnProductGroup)
        Me.pnlMain.Controls.Add(Me.btnPackagingProducts)
        Me.pnlMain.Controls.Add(Me.btnColdStoreMaint)
        Me.pnlMain.Controls.Add(Me.btnProducts)
        Me.pnlMain.Controls.Add(Me.btnTransferPalletQuantity)
        Me.pnlMain.Controls.Add(Me.btnPalletMovements)
        Me.pnlMain.Controls.Add(Me.btnRemoveFromDespatch)
        Me.pnlMain.Controls.Add(Me.btnPickDespatchPallets)
        Me.pnlMain.Controls.Add(Me.btnBookedInDateAdjustment)
        Me.pnlMain.Controls.Add(Me.btnPalletType)
        Me.pnlMain.Controls.Add(Me.btnStockReport)
        Me.pnlMain.Controls.Add(Me.btnPackagingReports)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1105, 761)
        Me.pnlMain.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(12, 478)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 16)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Reports"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 569)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Maintenance"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Pallets"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 16)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Stock"
        '
        'btnSplitPallets
        '
        Me.btnSplitPallets.BackColor = System.Drawing.Color.DimGray
        Me.btnSplitPallets.ForeColor = System.Drawing.Color.White
        Me.btnSplitPallets.Image = My.Resources.Resources.Pallet
        Me.btnSplitPallets.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSplitPallets.Location = New System.Drawing.Point(249, 406)
        Me.btnSplitPallets.Name = "btnSplitPallets"
        Me.btnSplitPallets.Size = New System.Drawing.Size(231, 54)
        Me.btnSplitPallets.SubText = "Pallets"
        Me.btnSplitPallets.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSplitPallets.SubTextForeColor = System.Drawing.Color.White
        Me.btnSplitPallets.TabIndex = 31
        Me.btnSplitPallets.TitleText = "Split Pallet"
        '
        'btnMergeSplitPallets
        '
        Me.btnMergeSplitPallets.BackColor = System.Drawing.Color.DimGray
        Me.btnMergeSplitPallets.ForeColor = System.Drawing.Color.White
        Me.btnMergeSplitPallets.Image = My.Resources.Resources.PalletePNG24
        Me.btnMergeSplitPallets.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMergeSplitPallets.Location = New System.Drawing.Point(12, 406)
        Me.btnMergeSplitPallets.Name = "btnMergeSplitPallets"
        Me.btnMergeSplitPallets.Size = New System.Drawing.Size(231, 54)
        Me.btnMergeSplitPallets.SubText = "Pallets"
        Me.btnMergeSplitPallets.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMergeSplitPallets.SubTextForeColor = System.Drawing.Color.White
        Me.btnMergeSplitPallets.TabIndex = 35
        Me.btnMergeSplitPallets.TitleText = "Merge Pallet"
        '
        'btnSecondClass
        '
        Me.btnSecondClass.BackColor = System.Drawing.Color.DimGray
        Me.btnSecondClass.ForeColor = System.Drawing.Color.White
        Me.btnSecondClass.Image = My.Resources.Resources.YieldreportPNG24
        Me.btnSecondClass.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSecondClass.Location = New System.Drawing.Point(486, 346)
        Me.btnSecondClass.Name = "btnSecondClass"
        Me.btnSecondClass.Size = New System.Drawing.Size(231, 54)
        Me.btnSecondClass.SubText = "Pallets"
        Me.btnSecondClass.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSecondClass.SubTextForeColor = System.Drawing.Color.White
        Me.btnSecondClass.TabIndex = 34
        Me.btnSecondClass.TitleText = "Change Pallet Class"
        '
        'btnStockWriteOff
        '
        Me.btnStockWriteOff.BackColor = System.Drawing.Color.DimGray
        Me.btnStockWriteOff.ForeColor = System.Drawing.Color.White
        Me.btnStockWriteOff.Image = My.Resources.Resources.ColdStore
        Me.btnStockWriteOff.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStockWriteOff.Location = New System.Drawing.Point(249, 346)
        Me.btnStockWriteOff.Name = "btnStockWriteOff"
        Me.btnStockWriteOff.Size = New System.Drawing.Size(231, 54)
        Me.btnStockWriteOff.SubText = "Pallets"
        Me.btnStockWriteOff.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStockWriteOff.SubTextForeColor = System.Drawing.Color.White
        Me.btnStockWriteOff.TabIndex = 37
        Me.btnStockWriteOff.TitleText = "Stock Write Off"
        '
        'fpnlDashboard
        '
        Me.fpnlDashboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.fpnlDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.fpnlDashboard.Location = New System.Drawing.Point(0, 0)
        Me.fpnlDashboard.Name = "fpnlDashboard"
        Me.fpnlDashboard.Padding = New System.Windows.Forms.Padding(15, 20, 0, 0)
        Me.fpnlDashboard.Size = New System.Drawing.Size(1105, 178)
        Me.fpnlDashboard.TabIndex = 44
        Me.fpnlDashboard.WrapContents = False
        '
        'btnBookInPallet
        '
        Me.btnBookInPallet.BackColor = System.Drawing.Color.DimGray
        Me.btnBookInPallet.ForeColor = System.Drawing.Color.White
        Me.btnBookInPallet.Image = My.Resources.Resources.FarmingPNG24
        Me.btnBookInPallet.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBookInPallet.Location = New System.Drawing.Point(839, 460)
        Me.btnBookInPallet.Name = "btnBookInPallet"
        Me.btnBookInPallet.Size = New System.Drawing.Size(231, 54)
        Me.btnBookInPallet.SubText = "Consignments"
        Me.btnBookInPallet.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBookInPallet.SubTextForeColor = System.Drawing.Color.White
        Me.btnBookInPallet.TabIndex = 38
        Me.btnBookInPallet.TitleText = "Book in Pallet"
        Me.btnBookInPallet.Visible = False
        '
        'btnTrayType
        '
        Me.btnTrayType.BackColor = System.Drawing.Color.DimGray
        Me.btnTrayType.ForeColor = System.Drawing.Color.White
        Me.btnTrayType.Image = My.Resources.Resources.Tray
        Me.btnTrayType.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTrayType.Location = New System.Drawing.Point(486, 588)
        Me.btnTrayType.Name = "btnTrayType"
        Me.btnTrayType.Size = New System.Drawing.Size(231, 54)
        Me.btnTrayType.SubText = "Maintenance"
        Me.btnTrayType.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrayType.SubTextForeColor = System.Drawing.Color.White
        Me.btnTrayType.TabIndex = 24
        Me.btnTrayType.TitleText = "Tray Type"
        '
        'btnConsignmentReceipts
        '
        Me.btnConsignmentReceipts.BackColor = System.Drawing.Color.DimGray
        Me.btnConsignmentReceipts.ForeColor = System.Drawing.Color.White
        Me.btnConsignmentReceipts.Image = My.Resources.Resources.FarmingPNG24
        Me.btnConsignmentReceipts.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConsignmentReceipts.Location = New System.Drawing.Point(12, 346)
        Me.btnConsignmentReceipts.Name = "btnConsignmentReceipts"
        Me.btnConsignmentReceipts.Size = New System.Drawing.Size(231, 54)
        Me.btnConsignmentReceipts.SubText = "Consignments"
        Me.btnConsignmentReceipts.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsignmentReceipts.SubTextForeColor = System.Drawing.Color.White
        Me.btnConsignmentReceipts.TabIndex = 33
        Me.btnConsignmentReceipts.TitleText = "Consignment Receipts"
        '
        'btnPackagingStock
        '
        Me.btnPackagingStock.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingStock.ForeColor = System.Drawing.Color.White
        Me.btnPackagingStock.Image = My.Resources.Resources.Pallet
        Me.btnPackagingStock.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingStock.Location = New System.Drawing.Point(249, 200)
        Me.btnPackagingStock.Name = "btnPackagingStock"
        Me.btnPackagingStock.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingStock.SubText = "Stock"
        Me.btnPackagingStock.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingStock.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingStock.TabIndex = 30
        Me.btnPackagingStock.TitleText = "Packaging/Label Stock"
        '
        'btnTrayPalletStock
        '
        Me.btnTrayPalletStock.BackColor = System.Drawing.Color.DimGray
        Me.btnTrayPalletStock.ForeColor = System.Drawing.Color.White
        Me.btnTrayPalletStock.Image = My.Resources.Resources.TrayPNG24
        Me.btnTrayPalletStock.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTrayPalletStock.Location = New System.Drawing.Point(486, 200)
        Me.btnTrayPalletStock.Name = "btnTrayPalletStock"
        Me.btnTrayPalletStock.Size = New System.Drawing.Size(231, 54)
        Me.btnTrayPalletStock.SubText = "Stock"
        Me.btnTrayPalletStock.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrayPalletStock.SubTextForeColor = System.Drawing.Color.White
        Me.btnTrayPalletStock.TabIndex = 39
        Me.btnTrayPalletStock.TitleText = "Tray/Pallet Stock"
        '
        'btnEDI_CrossRef_Maint
        '
        Me.btnEDI_CrossRef_Maint.BackColor = System.Drawing.Color.DimGray
        Me.btnEDI_CrossRef_Maint.ForeColor = System.Drawing.Color.White
        Me.btnEDI_CrossRef_Maint.Image = My.Resources.Resources.VarietiesPNG24
        Me.btnEDI_CrossRef_Maint.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEDI_CrossRef_Maint.Location = New System.Drawing.Point(486, 648)
        Me.btnEDI_CrossRef_Maint.Name = "btnEDI_CrossRef_Maint"
        Me.btnEDI_CrossRef_Maint.Size = New System.Drawing.Size(231, 54)
        Me.btnEDI_CrossRef_Maint.SubText = "Maintenance"
        Me.btnEDI_CrossRef_Maint.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEDI_CrossRef_Maint.SubTextForeColor = System.Drawing.Color.White
        Me.btnEDI_CrossRef_Maint.TabIndex = 25
        Me.btnEDI_CrossRef_Maint.TitleText = "Product EDI Cross-Reference"
        '
        'btnPackagingWasteReports
        '
        Me.btnPackagingWasteReports.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingWasteReports.ForeColor = System.Drawing.Color.White
        Me.btnPackagingWasteReports.Image = My.Resources.Resources.ProductsPNG24
        Me.btnPackagingWasteReports.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingWasteReports.Location = New System.Drawing.Point(249, 497)
        Me.btnPackagingWasteReports.Name = "btnPackagingWasteReports"
        Me.btnPackagingWasteReports.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingWasteReports.SubText = "Reports"
        Me.btnPackagingWasteReports.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingWasteReports.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingWasteReports.TabIndex = 26
        Me.btnPackagingWasteReports.TitleText = "Packaging Waste"
        '
        'btnProductGroup
        '
        Me.btnProductGroup.BackColor = System.Drawing.Color.DimGray
        Me.btnProductGroup.ForeColor = System.Drawing.Color.White
        Me.btnProductGroup.Image = My.Resources.Resources.GroupsNEWPNG24
        Me.btnProductGroup.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProductGroup.Location = New System.Drawing.Point(12, 588)
        Me.btnProductGroup.Name = "btnProductGroup"
        Me.btnProductGroup.Size = New System.Drawing.Size(231, 54)
        Me.btnProductGroup.SubText = "Maintenance"
        Me.btnProductGroup.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductGroup.SubTextForeColor = System.Drawing.Color.White
        Me.btnProductGroup.TabIndex = 22
        Me.btnProductGroup.TitleText = "Groups"
        '
        'btnPackagingProducts
        '
        Me.btnPackagingProducts.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingProducts.ForeColor = System.Drawing.Color.White
        Me.btnPackagingProducts.Image = My.Resources.Resources.ProductsPNG24
        Me.btnPackagingProducts.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingProducts.Location = New System.Drawing.Point(249, 648)
        Me.btnPackagingProducts.Name = "btnPackagingProducts"
        Me.btnPackagingProducts.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingProducts.SubText = "Maintenance"
        Me.btnPackagingProducts.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingProducts.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingProducts.TabIndex = 27
        Me.btnPackagingProducts.TitleText = "Packaging and Labels"
        '
        'btnColdStoreMaint
        '
        Me.btnColdStoreMaint.BackColor = System.Drawing.Color.DimGray
        Me.btnColdStoreMaint.ForeColor = System.Drawing.Color.White
        Me.btnColdStoreMaint.Image = My.Resources.Resources.ColdStore
        Me.btnColdStoreMaint.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnColdStoreMaint.Location = New System.Drawing.Point(12, 648)
        Me.btnColdStoreMaint.Name = "btnColdStoreMaint"
        Me.btnColdStoreMaint.Size = New System.Drawing.Size(231, 54)
        Me.btnColdStoreMaint.SubText = "Maintenance"
        Me.btnColdStoreMaint.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnColdStoreMaint.SubTextForeColor = System.Drawing.Color.White
        Me.btnColdStoreMaint.TabIndex = 23
        Me.btnColdStoreMaint.TitleText = "Cold Stores"
        '
        'btnProducts
        '
        Me.btnProducts.BackColor = System.Drawing.Color.DimGray
        Me.btnProducts.ForeColor = System.Drawing.Color.White
        Me.btnProducts.Image = My.Resources.Resources.FieldsPNG24
        Me.btnProducts.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProducts.Location = New System.Drawing.Point(249, 588)
        Me.btnProducts.Name = "btnProducts"
        Me.btnProducts.Size = New System.Drawing.Size(231, 54)
        Me.btnProducts.SubText = "Maintenance"
        Me.btnProducts.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProducts.SubTextForeColor = System.Drawing.Color.White
        Me.btnProducts.TabIndex = 28
        Me.btnProducts.TitleText = "Product"
        '
        'btnTransferPalletQuantity
        '
        Me.btnTransferPalletQuantity.BackColor = System.Drawing.Color.DimGray
        Me.btnTransferPalletQuantity.ForeColor = System.Drawing.Color.White
        Me.btnTransferPalletQuantity.Image = My.Resources.Resources.VarietiesPNG24
        Me.btnTransferPalletQuantity.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTransferPalletQuantity.Location = New System.Drawing.Point(249, 286)
        Me.btnTransferPalletQuantity.Name = "btnTransferPalletQuantity"
        Me.btnTransferPalletQuantity.Size = New System.Drawing.Size(231, 54)
        Me.btnTransferPalletQuantity.SubText = "Pallets"
        Me.btnTransferPalletQuantity.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferPalletQuantity.SubTextForeColor = System.Drawing.Color.White
        Me.btnTransferPalletQuantity.TabIndex = 29
        Me.btnTransferPalletQuantity.TitleText = "Transfer Pallet Quantity"
        '
        'btnPalletMovements
        '
        Me.btnPalletMovements.BackColor = System.Drawing.Color.DimGray
        Me.btnPalletMovements.ForeColor = System.Drawing.Color.White
        Me.btnPalletMovements.Image = My.Resources.Resources.GroupsNEWPNG24
        Me.btnPalletMovements.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPalletMovements.Location = New System.Drawing.Point(12, 286)
        Me.btnPalletMovements.Name = "btnPalletMovements"
        Me.btnPalletMovements.Size = New System.Drawing.Size(231, 54)
        Me.btnPalletMovements.SubText = "Pallets"
        Me.btnPalletMovements.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPalletMovements.SubTextForeColor = System.Drawing.Color.White
        Me.btnPalletMovements.TabIndex = 32
        Me.btnPalletMovements.TitleText = "Pallet Movements"
        '
        'btnRemoveFromDespatch
        '
        Me.btnRemoveFromDespatch.BackColor = System.Drawing.Color.DimGray
        Me.btnRemoveFromDespatch.ForeColor = System.Drawing.Color.White
        Me.btnRemoveFromDespatch.Image = My.Resources.Resources.VarietiesPNG24
        Me.btnRemoveFromDespatch.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRemoveFromDespatch.Location = New System.Drawing.Point(723, 286)
        Me.btnRemoveFromDespatch.Name = "btnRemoveFromDespatch"
        Me.btnRemoveFromDespatch.Size = New System.Drawing.Size(231, 54)
        Me.btnRemoveFromDespatch.SubText = "Despatch"
        Me.btnRemoveFromDespatch.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveFromDespatch.SubTextForeColor = System.Drawing.Color.White
        Me.btnRemoveFromDespatch.TabIndex = 36
        Me.btnRemoveFromDespatch.TitleText = "Remove Pallet from Despatch"
        '
        'btnPickDespatchPallets
        '
        Me.btnPickDespatchPallets.BackColor = System.Drawing.Color.DimGray
        Me.btnPickDespatchPallets.ForeColor = System.Drawing.Color.White
        Me.btnPickDespatchPallets.Image = My.Resources.Resources.VarietiesPNG24
        Me.btnPickDespatchPallets.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPickDespatchPallets.Location = New System.Drawing.Point(486, 286)
        Me.btnPickDespatchPallets.Name = "btnPickDespatchPallets"
        Me.btnPickDespatchPallets.Size = New System.Drawing.Size(231, 54)
        Me.btnPickDespatchPallets.SubText = "Despatch"
        Me.btnPickDespatchPallets.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPickDespatchPallets.SubTextForeColor = System.Drawing.Color.White
        Me.btnPickDespatchPallets.TabIndex = 40
        Me.btnPickDespatchPallets.TitleText = "Pick Pallets for Despatch"
        '
        'btnBookedInDateAdjustment
        '
        Me.btnBookedInDateAdjustment.BackColor = System.Drawing.Color.DimGray
        Me.btnBookedInDateAdjustment.ForeColor = System.Drawing.Color.White
        Me.btnBookedInDateAdjustment.Image = My.Resources.Resources.Pallet
        Me.btnBookedInDateAdjustment.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBookedInDateAdjustment.Location = New System.Drawing.Point(486, 406)
        Me.btnBookedInDateAdjustment.Name = "btnBookedInDateAdjustment"
        Me.btnBookedInDateAdjustment.Size = New System.Drawing.Size(231, 54)
        Me.btnBookedInDateAdjustment.SubText = "Pallet"
        Me.btnBookedInDateAdjustment.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBookedInDateAdjustment.SubTextForeColor = System.Drawing.Color.White
        Me.btnBookedInDateAdjustment.TabIndex = 41
        Me.btnBookedInDateAdjustment.TitleText = "Booked-In Date Adjustment"
        '
        'btnPalletType
        '
        Me.btnPalletType.BackColor = System.Drawing.Color.DimGray
        Me.btnPalletType.ForeColor = System.Drawing.Color.White
        Me.btnPalletType.Image = My.Resources.Resources.Pallet
        Me.btnPalletType.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPalletType.Location = New System.Drawing.Point(723, 588)
        Me.btnPalletType.Name = "btnPalletType"
        Me.btnPalletType.Size = New System.Drawing.Size(231, 54)
        Me.btnPalletType.SubText = "Maintenance"
        Me.btnPalletType.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPalletType.SubTextForeColor = System.Drawing.Color.White
        Me.btnPalletType.TabIndex = 41
        Me.btnPalletType.TitleText = "Pallet Type"
        '
        'btnStockReport
        '
        Me.btnStockReport.BackColor = System.Drawing.Color.DimGray
        Me.btnStockReport.ForeColor = System.Drawing.Color.White
        Me.btnStockReport.Image = My.Resources.Resources.PalletePNG24
        Me.btnStockReport.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStockReport.Location = New System.Drawing.Point(12, 200)
        Me.btnStockReport.Name = "btnStockReport"
        Me.btnStockReport.Size = New System.Drawing.Size(231, 54)
        Me.btnStockReport.SubText = "Stock"
        Me.btnStockReport.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStockReport.SubTextForeColor = System.Drawing.Color.White
        Me.btnStockReport.TabIndex = 42
        Me.btnStockReport.TitleText = "Product Stock"
        '
        'btnPackagingReports
        '
        Me.btnPackagingReports.BackColor = System.Drawing.Color.DimGray
        Me.btnPackagingReports.ForeColor = System.Drawing.Color.White
        Me.btnPackagingReports.Image = My.Resources.Resources.ProductsPNG24
        Me.btnPackagingReports.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPackagingReports.Location = New System.Drawing.Point(12, 497)
        Me.btnPackagingReports.Name = "btnPackagingReports"
        Me.btnPackagingReports.Size = New System.Drawing.Size(231, 54)
        Me.btnPackagingReports.SubText = "Reports"
        Me.btnPackagingReports.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackagingReports.SubTextForeColor = System.Drawing.Color.White
        Me.btnPackagingReports.TabIndex = 43
        Me.btnPackagingReports.TitleText = "Packaging"
        '
        'btnRawStockAllocation
        '
        Me.btnRawStockAllocation.BackColor = System.Drawing.Color.DimGray
        Me.btnRawStockAllocation.ForeColor = System.Drawing.Color.White
        Me.btnRawStockAllocation.Image = My.Resources.Resources.ProductsPNG24
        Me.btnRawStockAllocation.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRawStockAllocation.Location = New System.Drawing.Point(486, 497)
        Me.btnRawStockAllocation.Name = "btnRawStockAllocation"
        Me.btnRawStockAllocation.Size = New System.Drawing.Size(231, 54)
        Me.btnRawStockAllocation.SubText = "Reports"
        Me.btnRawStockAllocation.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRawStockAllocation.SubTextForeColor = System.Drawing.Color.White
        Me.btnRawStockAllocation.TabIndex = 49
        Me.btnRawStockAllocation.TitleText = "Raw Material Usage Allocation"
        '
        'frmStockPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1105, 761)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmStockPanel"
        Me.Text = "frmStockPanel"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMain As Panel
    Friend WithEvents btnProductGroup As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnColdStoreMaint As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTrayType As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnEDI_CrossRef_Maint As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingWasteReports As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingProducts As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnProducts As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTransferPalletQuantity As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingStock As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnSplitPallets As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPalletMovements As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnConsignmentReceipts As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnSecondClass As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnMergeSplitPallets As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnRemoveFromDespatch As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnStockWriteOff As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnBookInPallet As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnTrayPalletStock As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPickDespatchPallets As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPalletType As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnStockReport As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnPackagingReports As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents fpnlDashboard As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnBookedInDateAdjustment As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnRawStockAllocation As Common_Tasks.Controls.MainMenuButton
End Class

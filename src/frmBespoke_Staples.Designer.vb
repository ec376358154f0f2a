<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBespoke_Staples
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
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.btnImportExcelOrders = New Common_Tasks.Controls.MainMenuButton
        Me.btnLoading_Bay_Postings = New Common_Tasks.Controls.MainMenuButton
        Me.btnForecasting = New Common_Tasks.Controls.MainMenuButton
        Me.btnLoadingBay_Offie = New Common_Tasks.Controls.MainMenuButton
        Me.btnImportEDIOrders = New Common_Tasks.Controls.MainMenuButton
        Me.btnLoadingBayMaint = New Common_Tasks.Controls.MainMenuButton
        Me.btnManualStockReport = New Common_Tasks.Controls.MainMenuButton
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnImportExcelOrders)
        Me.pnlMain.Controls.Add(Me.btnLoading_Bay_Postings)
        Me.pnlMain.Controls.Add(Me.btnForecasting)
        Me.pnlMain.Controls.Add(Me.btnLoadingBay_Offie)
        Me.pnlMain.Controls.Add(Me.btnImportEDIOrders)
        Me.pnlMain.Controls.Add(Me.btnLoadingBayMaint)
        Me.pnlMain.Controls.Add(Me.btnManualStockReport)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(967, 531)
        Me.pnlMain.TabIndex = 2
        '
        'btnImportExcelOrders
        '
        Me.btnImportExcelOrders.BackColor = System.Drawing.Color.DimGray
        Me.btnImportExcelOrders.ForeColor = System.Drawing.Color.White
        Me.btnImportExcelOrders.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnImportExcelOrders.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImportExcelOrders.Location = New System.Drawing.Point(249, 72)
        Me.btnImportExcelOrders.Name = "btnImportExcelOrders"
        Me.btnImportExcelOrders.Size = New System.Drawing.Size(231, 54)
        Me.btnImportExcelOrders.SubText = "Import"
        Me.btnImportExcelOrders.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportExcelOrders.SubTextForeColor = System.Drawing.Color.White
        Me.btnImportExcelOrders.TabIndex = 41
        Me.btnImportExcelOrders.TitleText = "Import Excel Orders"
        '
        'btnLoading_Bay_Postings
        '
        Me.btnLoading_Bay_Postings.BackColor = System.Drawing.Color.DimGray
        Me.btnLoading_Bay_Postings.ForeColor = System.Drawing.Color.White
        Me.btnLoading_Bay_Postings.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnLoading_Bay_Postings.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLoading_Bay_Postings.Location = New System.Drawing.Point(249, 152)
        Me.btnLoading_Bay_Postings.Name = "btnLoading_Bay_Postings"
        Me.btnLoading_Bay_Postings.Size = New System.Drawing.Size(231, 54)
        Me.btnLoading_Bay_Postings.SubText = "Reports"
        Me.btnLoading_Bay_Postings.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoading_Bay_Postings.SubTextForeColor = System.Drawing.Color.White
        Me.btnLoading_Bay_Postings.TabIndex = 40
        Me.btnLoading_Bay_Postings.TitleText = "Loading Bay Instructions"
        '
        'btnForecasting
        '
        Me.btnForecasting.BackColor = System.Drawing.Color.DimGray
        Me.btnForecasting.ForeColor = System.Drawing.Color.White
        Me.btnForecasting.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnForecasting.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnForecasting.Location = New System.Drawing.Point(249, 12)
        Me.btnForecasting.Name = "btnForecasting"
        Me.btnForecasting.Size = New System.Drawing.Size(231, 54)
        Me.btnForecasting.SubText = "Stock"
        Me.btnForecasting.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForecasting.SubTextForeColor = System.Drawing.Color.White
        Me.btnForecasting.TabIndex = 39
        Me.btnForecasting.TitleText = "Forecasting"
        '
        'btnLoadingBay_Offie
        '
        Me.btnLoadingBay_Offie.BackColor = System.Drawing.Color.DimGray
        Me.btnLoadingBay_Offie.ForeColor = System.Drawing.Color.White
        Me.btnLoadingBay_Offie.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnLoadingBay_Offie.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLoadingBay_Offie.Location = New System.Drawing.Point(486, 72)
        Me.btnLoadingBay_Offie.Name = "btnLoadingBay_Offie"
        Me.btnLoadingBay_Offie.Size = New System.Drawing.Size(231, 54)
        Me.btnLoadingBay_Offie.SubText = "Office"
        Me.btnLoadingBay_Offie.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadingBay_Offie.SubTextForeColor = System.Drawing.Color.White
        Me.btnLoadingBay_Offie.TabIndex = 38
        Me.btnLoadingBay_Offie.TitleText = "Loading Bay Office"
        '
        'btnImportEDIOrders
        '
        Me.btnImportEDIOrders.BackColor = System.Drawing.Color.DimGray
        Me.btnImportEDIOrders.ForeColor = System.Drawing.Color.White
        Me.btnImportEDIOrders.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnImportEDIOrders.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImportEDIOrders.Location = New System.Drawing.Point(12, 72)
        Me.btnImportEDIOrders.Name = "btnImportEDIOrders"
        Me.btnImportEDIOrders.Size = New System.Drawing.Size(231, 54)
        Me.btnImportEDIOrders.SubText = "Import"
        Me.btnImportEDIOrders.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportEDIOrders.SubTextForeColor = System.Drawing.Color.White
        Me.btnImportEDIOrders.TabIndex = 37
        Me.btnImportEDIOrders.TitleText = "Import EDI Orders"
        '
        'btnLoadingBayMaint
        '
        Me.btnLoadingBayMaint.BackColor = System.Drawing.Color.DimGray
        Me.btnLoadingBayMaint.ForeColor = System.Drawing.Color.White
        Me.btnLoadingBayMaint.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnLoadingBayMaint.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLoadingBayMaint.Location = New System.Drawing.Point(12, 152)
        Me.btnLoadingBayMaint.Name = "btnLoadingBayMaint"
        Me.btnLoadingBayMaint.Size = New System.Drawing.Size(231, 54)
        Me.btnLoadingBayMaint.SubText = "Reports"
        Me.btnLoadingBayMaint.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadingBayMaint.SubTextForeColor = System.Drawing.Color.White
        Me.btnLoadingBayMaint.TabIndex = 36
        Me.btnLoadingBayMaint.TitleText = "Loading Bay Maint"
        '
        'btnManualStockReport
        '
        Me.btnManualStockReport.BackColor = System.Drawing.Color.DimGray
        Me.btnManualStockReport.ForeColor = System.Drawing.Color.White
        Me.btnManualStockReport.Image = My.Resources.Resources.SuppliersPNG24
        Me.btnManualStockReport.ImageAreaColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnManualStockReport.Location = New System.Drawing.Point(12, 12)
        Me.btnManualStockReport.Name = "btnManualStockReport"
        Me.btnManualStockReport.Size = New System.Drawing.Size(231, 54)
        Me.btnManualStockReport.SubText = "Stock"
        Me.btnManualStockReport.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManualStockReport.SubTextForeColor = System.Drawing.Color.White
        Me.btnManualStockReport.TabIndex = 35
        Me.btnManualStockReport.TitleText = "Manual Stock Report"
        '
        'frmBespoke_Staples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 531)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmBespoke_Staples"
        Me.Text = "frmBespoke_Staples"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnImportExcelOrders As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnLoading_Bay_Postings As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnForecasting As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnLoadingBay_Offie As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnImportEDIOrders As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnLoadingBayMaint As Common_Tasks.Controls.MainMenuButton
    Friend WithEvents btnManualStockReport As Common_Tasks.Controls.MainMenuButton
End Class

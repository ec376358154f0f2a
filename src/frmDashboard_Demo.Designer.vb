<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDashboard_Demo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.fpnl_Dashboard_Elements = New System.Windows.Forms.FlowLayoutPanel()
        Me.SuspendLayout()
        '
        'fpnl_Dashboard_Elements
        '
        Me.fpnl_Dashboard_Elements.AutoScroll = True
        Me.fpnl_Dashboard_Elements.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fpnl_Dashboard_Elements.Location = New System.Drawing.Point(0, 0)
        Me.fpnl_Dashboard_Elements.Name = "fpnl_Dashboard_Elements"
        Me.fpnl_Dashboard_Elements.Size = New System.Drawing.Size(1161, 600)
        Me.fpnl_Dashboard_Elements.TabIndex = 0
        '
        'frmDashboard_Demo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1161, 600)
        Me.Controls.Add(Me.fpnl_Dashboard_Elements)
        Me.Name = "frmDashboard_Demo"
        Me.Text = "frmDashboard_Demo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fpnl_Dashboard_Elements As FlowLayoutPanel
End Class

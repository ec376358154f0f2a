' Production menu panel. When its Text becomes "ACTIVE" it fills the flow panel fpnlDashboard with
' four number tiles taken from the shared Dashboard.lstDashboardItems list, and each button opens
' a production, maintenance or reporting form. Most launchers follow one path: construct the form,
' pass it through Defaults.FormDefaults, then read the RunFormsInDialog setting to choose a
' modeless Show or a modal ShowDialog, passing frmMainMenu.CurrentUser. Each handler catches its
' own exceptions and reports them with the handler's name as the caption.
Imports Common_Tasks.Controls
Imports Interfaces
Imports Consus_Common

Public Class frmProductionPanel
    ''' <summary>
    ''' The call order sets the tile order in the flow panel, since each tile is appended at the
    ''' end. A name that is not in the dashboard list is skipped without any message.
    ''' </summary>
    Protected Sub FillDashboard()
        Try

            AddDashboardControl("PRODUCTION_Orders_Open")
            AddDashboardControl("PRODUCTION_Orders_Complete")
            AddDashboardControl("PRODUCTION_Orders_Open7Days")
            AddDashboardControl("PRODUCTION_Orders_Complete7Days")

        Catch ex As Exception
            ErrorMessageBox.Show(ex, "Eldadex.frmProductionPanel.FillDashboard", My.Resources.Strings.Error_Title)
        End Try
    End Sub
    ''' <summary>
    ''' A tile is added only if the panel has no control with that Name and the shared list holds
    ''' the key. Repeated activation therefore adds no duplicates, provided each tile's Name equals
    ''' its list key.
    ''' </summary>
    Protected Sub AddDashboardControl(ControlName As String)
        Try

            If Not fpnlDashboard.Controls.ContainsKey(ControlName) AndAlso Dashboard.lstDashboardItems.ContainsKey(ControlName) Then

                ' DirectCast throws if the stored item is not a Dashboard_Number, and the Catch
                ' below reports it. The instance comes from the shared list, so adding it to this
                ' panel reparents that same control.
                fpnlDashboard.Controls.Add(DirectCast(Dashboard.lstDashboardItems.Item(ControlName), Dashboard_Number))

            End If
        Catch ex As Exception
            ErrorMessageBox.Show(ex, "Eldadex.frmProductionPanel.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try
    End Sub
#Region " - Form Methods "
    Private Sub frmPanel_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        Try
            ' Text acts as a state signal, and the comparison is exact and case-sensitive. Any
            ' other text, including "Active", leaves the existing tiles untouched.
            If Me.Text = "ACTIVE" Then
                FillDashboard()
            End If


        Catch ex As Exception
            ErrorMessageBox.Show(ex, "Eldadex.frmProductionPanel.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try
    End Sub
#End Region
    Private Sub cmdProductionEntry_Click(sender As Object, e As EventArgs) Handles btnProductionEntry.Click
        Try

            Dim frm As New Production_Order.frmOrders
            frm = DirectCast(Defaults.FormDefaults(frm), Production_Order.frmOrders)
            ' The setting is read with a default of False and upper-cased, so "false", "False" and
            ' "FALSE" all give the modeless path. Any other value, such as "True" or "1", opens
            ' the form modally.
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                ' ShowDialog blocks this handler until the user closes the order form.
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdProductionEntry_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdTouchscreenSim_Click(sender As Object, e As EventArgs) Handles btnTouchscreenSim.Click
        Try
            ' The licence check runs before any form is constructed, so an unlicensed user gets
            ' only the message.
            If Licensed_Modules.TouchScreen = False Then
                MessageBox.Show(Licensed_Modules.Not_Licensed_Module_Message, "Not Licensed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim frm As New Production_Touchscreen.frmOrders
            frm = DirectCast(Defaults.FormDefaults(frm), Production_Touchscreen.frmOrders)
            ' These properties are set after FormDefaults returns, so they are the values in
            ' effect when the form is shown.
            frm.FormBorderStyle = FormBorderStyle.FixedDialog
            frm.TopMost = False
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' This overload takes this panel as the owner, plus the user and a source marker
                ' telling the touchscreen form it was opened from the main program.
                frm.Show(Me, frmMainMenu.CurrentUser, Production_Touchscreen.frmOrders.SourceProgram.MainProgram)
                frm.BringToFront()
            Else
                frm.ShowDialog(Me, frmMainMenu.CurrentUser, Production_Touchscreen.frmOrders.SourceProgram.MainProgram)
                ' A WinForms form shown modally is not disposed when it closes, so it is disposed
                ' here after ShowDialog returns. The modeless form is still open at this point, so
                ' it is left alone.
                frm.Dispose()
            End If
            ' Clearing the local reference and forcing a collection runs on both paths, after the
            ' form has either closed or been left open.
            frm = Nothing
            GC.Collect()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdTouchscreenSim_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdBOM_Click(sender As Object, e As EventArgs) Handles btnBillOfMaterials.Click
        Try
            Dim frm As New Bill_Of_Material_Maintenance.frmBillOfMaterials
            frm = DirectCast(Defaults.FormDefaults(frm), Bill_Of_Material_Maintenance.frmBillOfMaterials)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdBOM_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the panel background hides the main menu's user drop-down, so that it closes when
    ''' the user clicks elsewhere.
    ''' </summary>
    Private Sub pnlMain_Click(sender As Object, e As EventArgs) Handles pnlMain.Click
        frmMainMenu.pnlUserDropDown.Visible = False
    End Sub

    Private Sub cmdYieldReport_Click(sender As Object, e As EventArgs) Handles btnYieldReport.Click
        Try

            Dim frm As New Reporting.frmProductionYield
            frm = DirectCast(Defaults.FormDefaults(frm), Reporting.frmProductionYield)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdYieldReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdProduction_Report_Click(sender As Object, e As EventArgs) Handles btnProduction_Report.Click
        Try

            Dim frm As New Reporting.frmProduction
            frm = DirectCast(Defaults.FormDefaults(frm), Reporting.frmProduction)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdProduction_Report_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdProductionLine_Maintenace_Click(sender As Object, e As EventArgs) Handles btnProductionLine_Maintenace.Click
        Try

            Dim frm As New Production_Line_Maintenance.frmProduction_Lines
            frm = DirectCast(Defaults.FormDefaults(frm), Production_Line_Maintenance.frmProduction_Lines)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdProductionLine_Maintenace_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdPackagingStock_Click(sender As Object, e As EventArgs) Handles btnPackagingStock.Click
        Try

            Dim frm As New Packaging_Stock.frmPackaging_Stock
            frm = DirectCast(Defaults.FormDefaults(frm), Packaging_Stock.frmPackaging_Stock)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' This form's overloads take the main menu as owner before the user, and
                ' ShowDialog takes a further False argument.
                frm.Show(frmMainMenu, frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser, False)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdPackagingStock_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdProduction_ConsignmentWasteReport_Click(sender As Object, e As EventArgs) Handles btnProduction_ConsignmentWasteReport.Click
        Try

            Dim frm As New Reporting.frmConsignment_Waste
            frm = DirectCast(Defaults.FormDefaults(frm), Reporting.frmConsignment_Waste)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' Here the argument order is the user first, then the main menu.
                frm.Show(frmMainMenu.CurrentUser, frmMainMenu)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser, frmMainMenu)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.cmdProduction_ConsignmentWasteReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnGrading_Report_Click(sender As Object, e As EventArgs) Handles btnGrading_Report.Click
        Try

            ' The grading report form is used as constructed, without passing through
            ' Defaults.FormDefaults.
            Dim frm As New Reporting.frmGrading
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmProductionPanel.btnGrading_Report_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class

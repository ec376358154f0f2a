' Builds a sales menu panel that shows order-count tiles on a dashboard and opens sales, despatch,
' reporting and maintenance forms from its buttons. The form's Text acts as a trigger: when it
' becomes "ACTIVE", FillDashboard asks AddDashboardControl to move each named tile from the shared
' Dashboard.lstDashboardItems into fpnlDashboard. Most button handlers share one pattern: create
' the form, run it through Defaults.FormDefaults, then read the RunFormsInDialog setting to choose
' between a modeless Show and a modal ShowDialog, passing frmMainMenu.CurrentUser. The later
' handlers skip the defaults step and always open modally. Most handlers catch exceptions and
' report them in a message box instead of rethrowing.
Imports System.Windows.Forms
Imports Common_Tasks
Imports Common_Tasks.Controls
Imports Consus_Common

''' <summary>
''' Holds no state of its own; the dashboard tiles and the main menu's drop-down belong to the
''' shared Dashboard and frmMainMenu objects.
''' </summary>
Public Class frmSalesPanel


#Region "Form Functions"
    ''' <summary>
    ''' The order of the calls below sets the tiles' order in fpnlDashboard's Controls collection.
    ''' Calling this again, for example on every activation, does not duplicate tiles because
    ''' AddDashboardControl skips names that are already present.
    ''' </summary>
    Protected Sub FillDashboard()

        Try

            AddDashboardControl("SALES_OrderHeaders_Open")
            AddDashboardControl("SALES_OrderHeaders_Complete")
            AddDashboardControl("SALES_OrderHeaders_Open7Days")
            AddDashboardControl("SALES_OrderHeaders_Complete7Days")

        Catch ex As Exception
            ' Passes the whole exception, a location tag and a resource title to ErrorMessageBox.
            ' The button handlers below show only ex.Message.
            Interfaces.ErrorMessageBox.Show(ex, "Eldadex.frmSalesPanel.FillDashboard", My.Resources.Strings.Error_Title)
        End Try

    End Sub

    ''' <summary>
    ''' Adds at most one tile per name, and two guards decide whether it is added. If the name is
    ''' missing from lstDashboardItems, the call does nothing and no error is shown. If the item is
    ''' not a Dashboard_Number, the cast throws and the Catch reports it.
    ''' </summary>
    Protected Sub AddDashboardControl(ControlName As String)

        Try
            ' ControlCollection.ContainsKey matches on the control's Name property, so this
            ' duplicate check only works when a tile's Name equals its dictionary key.
            If Not fpnlDashboard.Controls.ContainsKey(ControlName) Then
                If Dashboard.lstDashboardItems.ContainsKey(ControlName) Then
                    ' The dictionary holds control instances, not factories. A WinForms control
                    ' has only one parent, so adding it here detaches it from any other container
                    ' that held it.
                    fpnlDashboard.Controls.Add(CType(Dashboard.lstDashboardItems(ControlName), Dashboard_Number))
                End If
            End If

        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Eldadex.frmSalesPanel.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try

    End Sub
#End Region

#Region "Form Events"
    ''' <summary>
    ''' The comparison is exact and case-sensitive, so "Active" or "ACTIVE " does not fill the
    ''' dashboard. No other Text value removes tiles that were already added.
    ''' </summary>
    Private Sub frmPanel_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged

        Try

            If Text = "ACTIVE" Then
                FillDashboard()
            End If

        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Eldadex.frmSalesPanel.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try

    End Sub

    ''' <summary>
    ''' RunFormsInDialog is upper-cased before the comparison. A value of "false" or "False" gives
    ''' "FALSE" and the form opens modelessly. Any other value, such as "True" or "yes", opens it as
    ''' a dialog.
    ''' </summary>
    Private Sub cmdCustomers_Click(sender As Object, e As EventArgs) Handles btnCustomers.Click

        Try

            Dim newfrm As New Customer_Maintenance.frmCustomers

            ' FormDefaults returns an object that must be cast back to the form type. Reassigning
            ' newfrm means the later Show or ShowDialog acts on whatever instance FormDefaults
            ' returned.
            newfrm = CType(Defaults.FormDefaults(newfrm), Customer_Maintenance.frmCustomers)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' Show returns at once, so this handler ends while the customer form stays open.
                ' BringToFront keeps the new window above the menu.
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                ' ShowDialog blocks this handler until the user closes the customer form.
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            ' Exceptions from construction, FormDefaults, the setting lookup or the form's own
            ' startup all end up here. The caption names this handler.
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdCustomers_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking blank space in the panel hides the main menu's user drop-down. This lets it close
    ''' like a popup without a separate dismiss button.
    ''' </summary>
    Private Sub pnlMain_Click(sender As Object, e As EventArgs) Handles pnlMain.Click
        frmMainMenu.pnlUserDropDown.Visible = False
    End Sub

    ''' <summary>
    ''' Uses the same defaults-then-setting pattern as the customer handler, for the sales order
    ''' form.
    ''' </summary>
    Private Sub cmdSalesOrders_Click(sender As Object, e As EventArgs) Handles btnSalesOrders.Click

        Try

            Dim newfrm As New Sales_Orders.frmSalesOrders

            newfrm = CType(Defaults.FormDefaults(newfrm), Sales_Orders.frmSalesOrders)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdSalesOrders_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The despatch form uses an overload that also takes frmMainMenu itself, in addition to the
    ''' current user, in both the modeless and the modal branch.
    ''' </summary>
    Private Sub cmdDespatch_Click(sender As Object, e As EventArgs) Handles btnDespatch.Click

        Try

            Dim newfrm As New Despatch.frmDespatches

            newfrm = CType(Defaults.FormDefaults(newfrm), Despatch.frmDespatches)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu, frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdDespatch_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the despatch source report using the shared pattern; only the form type and the error
    ''' caption differ.
    ''' </summary>
    Private Sub cmdDespatchSourceReport_Click(sender As Object, e As EventArgs) Handles btnDespatchSourceReport.Click

        Try

            Dim newfrm As New Reporting.frmDespatch_Source

            newfrm = CType(Defaults.FormDefaults(newfrm), Reporting.frmDespatch_Source)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdDespatchSourceReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub cmdSalesOrdersReport_Click(sender As Object, e As EventArgs) Handles btnSalesOrdersReport.Click

        Try

            Dim newfrm As New Reporting.frmSales

            newfrm = CType(Defaults.FormDefaults(newfrm), Reporting.frmSales)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdSalesOrdersReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the marketing organisation form using the same defaults-then-setting sequence.
    ''' </summary>
    Private Sub cmdMarketing_Org_Click(sender As Object, e As EventArgs) Handles btnMarketing_Org.Click

        Try

            Dim newfrm As New Marketing_Organisation.frmMarketing_Organisation

            newfrm = CType(Defaults.FormDefaults(newfrm), Marketing_Organisation.frmMarketing_Organisation)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdMarketing_Org_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub cmdHaulier_Manifests_Click(sender As Object, e As EventArgs) Handles btnHaulier_Manifests.Click

        Try

            Dim newfrm As New Despatch.frmHaulier_Manifests

            newfrm = CType(Defaults.FormDefaults(newfrm), Despatch.frmHaulier_Manifests)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdHaulier_Manifests_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the customer returns form in the stock adjustments area using the shared open pattern.
    ''' </summary>
    Private Sub cmdCustomer_Returns_Click(sender As Object, e As EventArgs) Handles btnCustomer_Returns.Click

        Try

            Dim newfrm As New Stock_Adjustments.frmCustomer_Returns

            newfrm = CType(Defaults.FormDefaults(newfrm), Stock_Adjustments.frmCustomer_Returns)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdCustomer_Returns", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub cmdDespatchQuestions_Click(sender As Object, e As EventArgs) Handles btnDespatchQuestions.Click

        Try

            Dim newfrm As New Despatch.frmDespatch_Questions

            newfrm = CType(Defaults.FormDefaults(newfrm), Despatch.frmDespatch_Questions)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdCustomer_Returns", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the pallet despatch header form; the modal or modeless choice again follows
    ''' RunFormsInDialog.
    ''' </summary>
    Private Sub cmdPalletForDespatch_Click(sender As Object, e As EventArgs) Handles btnPalletForDespatch.Click

        Try

            Dim newfrm As New Pallet_Movements.frmPallet_Despatch_Header

            newfrm = CType(Defaults.FormDefaults(newfrm), Pallet_Movements.frmPallet_Despatch_Header)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdDespatch_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub cmdRemoveFromDespatch_Click(sender As Object, e As EventArgs) Handles btnRemoveFromDespatch.Click

        Try

            Dim newfrm As New Pallet_Movements.frmPallet_Remove_From_Despatch

            newfrm = CType(Defaults.FormDefaults(newfrm), Pallet_Movements.frmPallet_Remove_From_Despatch)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newfrm.Show(frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdRemoveFromDespatch_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Pre-despatch is gated by a second setting before RunFormsInDialog is read. If the gate
    ''' fails, the user sees a message and the form is never shown.
    ''' </summary>
    Private Sub cmdPreDespatch_Click(sender As Object, e As EventArgs) Handles btnPreDespatch.Click

        Try

            Dim newfrm As New Despatch.frmPreDespatch_Header

            newfrm = CType(Defaults.FormDefaults(newfrm), Despatch.frmPreDespatch_Header)

            ' Access is allowed only when the setting upper-cases to "TRUE". For example, "true"
            ' passes, while "False" or "1" shows the error and exits. Exit Sub leaves the Try, so
            ' the Catch is not involved.
            If Settings.Setting("PositiveReleaseBeforeFirstPalletLoaded", False).ToUpper <> "TRUE" Then
                MessageBox.Show("The setting positive release before first pallet is loaded is set to false, so this program cannot be accessed", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' Like the despatch handler, this passes frmMainMenu as well as CurrentUser.
                newfrm.Show(frmMainMenu, frmMainMenu.CurrentUser)
                newfrm.BringToFront()
            Else
                newfrm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdPreDespatch_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' frm is declared outside the Try but only assigned inside it. The new instance goes straight
    ''' into FormDefaults without a separate local.
    ''' </summary>
    Private Sub cmdImportEDIOrders_Click(sender As Object, e As EventArgs) Handles btnImportEDIOrders.Click
        Dim frm As EDI_Order_Processing.frmEDI_Orders

        Try
            frm = CType(Defaults.FormDefaults(New EDI_Order_Processing.frmEDI_Orders), EDI_Order_Processing.frmEDI_Orders)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdImportEDIOrders", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Skips FormDefaults and RunFormsInDialog and always opens modally. It calls an overload
    ''' taking the main menu, the current user and a False flag.
    ''' </summary>
    Private Sub cmdPositiveRelease_Click(sender As Object, e As EventArgs) Handles btnPositiveRelease.Click

        Try
            Dim newfrm As New Positive_Release.frmPallet_Selection

            newfrm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser, False)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.cmdPositiveRelease_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' This and the following handlers build the form directly and open it modally whatever
    ''' RunFormsInDialog says. Any startup adjustments that FormDefaults makes elsewhere do not
    ''' apply to them.
    ''' </summary>
    Private Sub btnSales_Price_Schedule_Click(sender As Object, e As EventArgs) Handles btnSales_Price_Schedule.Click

        Try
            Dim newfrm As New Sales_Orders.frmSales_Price_Schedule_Overview

            newfrm.ShowDialog(frmMainMenu.CurrentUser)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.btnSales_Price_Schedule_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens product forecasting modally. There is no Try here, so an exception propagates to the
    ''' WinForms event dispatcher.
    ''' </summary>
    Private Sub btnSalesForecast_Click(sender As Object, e As EventArgs) Handles btnSalesForecast.Click

        Dim FormFC As New Forecasting.frmForecasting_Product

        FormFC.ShowDialog(frmMainMenu.CurrentUser)

    End Sub

    Private Sub MainMenuButton1_Click(sender As Object, e As EventArgs)

        Dim FormSales_Bulk As New Sales_Orders.frmSalesOrders_BulkEntry

        FormSales_Bulk.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the product date codes form modally for the current user.
    ''' </summary>
    Private Sub btn_Product_Date_Codes_Click(sender As Object, e As EventArgs) Handles btn_Product_Date_Codes.Click

        Try
            Dim newfrm As New Sales_Orders.frmProduct_Date_Codes

            newfrm.ShowDialog(frmMainMenu.CurrentUser)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.btn_Product_Date_Codes_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btn_POD_Rejection_Reasons_Click(sender As Object, e As EventArgs) Handles btn_POD_Rejection_Reasons.Click

        Try
            Dim newfrm As New Despatch.frmDespatch_POD_Rejection_Reasons

            newfrm.ShowDialog(frmMainMenu.CurrentUser)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.btn_POD_Rejection_Reasons_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the proof-of-delivery posting form modally. Its rejection-reason setup is opened
    ''' separately by the handler above.
    ''' </summary>
    Private Sub btn_POD_Posting_Click(sender As Object, e As EventArgs) Handles btn_POD_Posting.Click

        Try
            Dim newfrm As New Despatch.frmDespatch_POD

            newfrm.ShowDialog(frmMainMenu.CurrentUser)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.btn_POD_Posting_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnDespatchFieldSource_Click(sender As Object, e As EventArgs) Handles btnDespatchFieldSource.Click

        Try
            Dim newfrm As New Reporting.frmDespatch_Field_Source

            newfrm.ShowDialog(frmMainMenu.CurrentUser)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.btnDespatchFieldSource_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The pallet report button opens the depot despatch report form, modally and without
    ''' FormDefaults.
    ''' </summary>
    Private Sub btnDespatchPallet_Report_Click(sender As Object, e As EventArgs) Handles btnDespatchPallet_Report.Click

        Try
            Dim newfrm As New Reporting.frmDespatch_Depot

            newfrm.ShowDialog(frmMainMenu.CurrentUser)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmSalesPanel.btnDespatchPallet_Report_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


#End Region

End Class

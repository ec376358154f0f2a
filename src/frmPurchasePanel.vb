' A purchasing panel form that fills a dashboard area from shared dashboard items and opens
' purchasing, supplier, region, reporting and forecasting forms from its buttons. The dashboard is
' filled only when the form's Text changes to "ACTIVE". FillDashboard then passes fixed keys to
' AddDashboardControl, which moves matching controls from Dashboard.lstDashboardItems into
' fpnlDashboard. Most buttons prepare a new form through FormDefaults and read the
' RunFormsInDialog setting to open it modeless or modal. Each handler catches its own exceptions
' and reports them in a message box.
Imports Common_Tasks
Imports Consus_Common.Settings

Public Class frmPurchasePanel

    Protected Sub FillDashboard()
        Try

            ' Controls are appended to fpnlDashboard's collection in this call order. Keys with no
            ' entry in lstDashboardItems add nothing.
            AddDashboardControl("PURCHASE_Consignemnts_Open")
            AddDashboardControl("PURCHASE_Consignemnts_Complete")

            AddDashboardControl("PURCHASE_Consignemnts_Open7Days")
            AddDashboardControl("PURCHASE_Consignemnts_Complete7Days")
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmPurchasePanel.FillDashboard", My.Resources.Strings.Error_Title)
        End Try


    End Sub
    ''' <summary>
    ''' Missing keys and keys already present are skipped without error. The item must be a
    ''' Dashboard_Number, or the DirectCast throws and the error box reports it.
    ''' </summary>
    Protected Sub AddDashboardControl(ByVal ControlName As String)
        Try
            ' Controls.ContainsKey matches on a child control's Name. Repeated activations
            ' therefore add nothing twice only when the stored control's Name equals its key.
            If Not fpnlDashboard.Controls.ContainsKey(ControlName) AndAlso _
            Dashboard.lstDashboardItems.ContainsKey(ControlName) Then
                ' A WinForms control has only one parent, so adding a shared item here takes it
                ' off any other container that holds it.
                fpnlDashboard.Controls.Add(DirectCast(Dashboard.lstDashboardItems(ControlName), Common_Tasks.Controls.Dashboard_Number))
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmPurchasePanel.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try
    End Sub
    Private Sub frmPanel_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        Try
            ' Text serves as the activation signal. Only the exact, case-sensitive value "ACTIVE"
            ' fills the dashboard, and every change to that value runs the fill again.
            If Me.Text = "ACTIVE" Then
                FillDashboard()
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmPurchasePanel.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    Private Sub cmdConsignments_Click(sender As Object, e As EventArgs) Handles btnConsignments.Click
        Try

            Dim frmNew As New Consignments.frmConsignments
            ' The form FormDefaults returns replaces the new instance, so that returned object is
            ' the one shown.
            frmNew = FormDefaults(frmNew)


            ' After upper-casing, only a setting of "false" in any letter case opens the form
            ' modeless; any other text, such as "True" or "Yes", opens it as a modal dialog.
            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' Show returns at once and sets CurrentUser as the owner window; BringToFront then
                ' raises the form above other windows.
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                ' ShowDialog blocks this handler until the user closes the form.
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If


        Catch ex As Exception
            ' Only the exception message is shown here, unlike the dashboard methods, which pass
            ' the whole exception to ErrorMessageBox.
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdConsignments_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub pnlMain_Click(sender As Object, e As EventArgs) Handles pnlMain.Click
        ' A click on empty panel space closes the main menu's user drop-down.
        frmMainMenu.pnlUserDropDown.Visible = False
    End Sub
    Private Sub cmdSuppliers_Click(sender As Object, e As EventArgs) Handles btnSuppliers.Click
        Try

            Dim frmNew As New Supplier_Maintenance.frmSuppliers
            frmNew = FormDefaults(frmNew)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdSuppliers_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdConsignment_Report_Click(sender As Object, e As EventArgs) Handles btnConsignment_Report.Click
        Try

            Dim frmNew As New Reporting.frmConsignments
            frmNew = FormDefaults(frmNew)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdConsignment_Report_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdPurchases_Click(sender As Object, e As EventArgs) Handles btnPurchases.Click
        Try

            Dim frmNew As New Reporting.frmPurchases
            frmNew = FormDefaults(frmNew)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdPurchases_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdCountries_Click(sender As Object, e As EventArgs) Handles btnCountries.Click
        Try

            Dim frmNew As New Country_and_Region_Maintenance.frmCountries
            frmNew = FormDefaults(frmNew)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdCountries_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdRegions_Click(sender As Object, e As EventArgs) Handles btnRegions.Click
        Try

            Dim frmNew As New Country_and_Region_Maintenance.frmRegions
            frmNew = FormDefaults(frmNew)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdCountries_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdChangePalletDetails_Click(sender As Object, e As EventArgs) Handles btnChangePalletDetails.Click
        Try

            Dim frmNew As New Consignment_Receipts.frmPallet_Details_Change
            frmNew = FormDefaults(frmNew)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmNew.Show(frmMainMenu.CurrentUser)
                frmNew.BringToFront()
            Else
                frmNew.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.cmdChangePalletDetails_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSalesForecast_Click(sender As Object, e As EventArgs) Handles btnSalesForecast.Click
        Try

            Dim frmNew As New Forecasting.frmForecasting_Product
            ' The cast gets the forecasting form type back from FormDefaults' result and throws if
            ' a different object comes back. Forecast forms always open modal and ignore
            ' RunFormsInDialog.
            frmNew = DirectCast(FormDefaults(frmNew), Forecasting.frmForecasting_Product)
            frmNew.ShowDialog(frmMainMenu.CurrentUser)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.btnSalesForecast_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPackagingForecast_Click(sender As Object, e As EventArgs) Handles btnPackagingForecast.Click
        Try

            Dim frmNew As New Forecasting.frmForecasting_Packaging
            frmNew = DirectCast(FormDefaults(frmNew), Forecasting.frmForecasting_Packaging)
            frmNew.ShowDialog(frmMainMenu.CurrentUser)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.btnPackagingForecast_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnConsignment_Price_Schedule_Click(sender As Object, e As EventArgs) Handles btnConsignment_Price_Schedule.Click
        Try

            ' This form skips FormDefaults and opens with its own settings.
            Dim frmNew As New Consignments.frmConsignment_Price_Schedule_Overview
            frmNew.ShowDialog(frmMainMenu.CurrentUser)
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' once the dialog returns.
            frmNew.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmPurchasePanel.btnConsignment_Price_Schedule_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

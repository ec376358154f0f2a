' Opens separately built tool forms from the buttons on this menu. Every handler follows the same
' sequence: construct the target form, pass it through Defaults.FormDefaults and keep the instance
' it returns, then read the RunFormsInDialog setting to choose between a modeless window brought
' to the front and a modal dialog. The main menu supplies the owner arguments for both paths. Any
' exception during construction or display is shown in an error message box captioned with a
' handler name, and the menu stays usable.
Imports Consus_Common.Settings

Public Class frmBespoke_Staples

    Private Sub cmdManualStockReport_Click(sender As Object, e As EventArgs) Handles btnManualStockReport.Click
        Try

            Dim oManualStockReport As New MassStockReports.frmMassStock

            ' The form is reassigned from the return value, so whatever instance FormDefaults
            ' hands back is the one that gets shown.
            oManualStockReport = Defaults.FormDefaults(oManualStockReport)

            ' The comparison ignores case, so "false" or "False" opens a modeless window; any
            ' other value, such as "True", "Yes" or an empty string, falls through to the modal
            ' branch.
            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oManualStockReport.Show(frmMainMenu.CurrentUser)
                ' Without this a new modeless window can open behind the menu.
                oManualStockReport.BringToFront()
            Else
                ' Modal path: this call blocks until the user closes the report form.
                oManualStockReport.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            ' The caption names the handler so the message box shows which button failed.
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdManualStockReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdForecasting_Click(sender As Object, e As EventArgs) Handles btnForecasting.Click
        Try

            Dim oNewFrm As Standalone_Forecasting.frmMain

            ' The forecasting form's Show and ShowDialog take two arguments, the menu form and its
            ' current user, unlike the one-argument calls used for the stock, EDI and loading bay
            ' forms.
            oNewFrm = New Standalone_Forecasting.frmMain
            oNewFrm = Defaults.FormDefaults(oNewFrm)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oNewFrm.Show(frmMainMenu, frmMainMenu.CurrentUser)
                oNewFrm.BringToFront()
            Else
                oNewFrm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser)
                ' ShowDialog does not dispose the form on close, so the forecasting form is
                ' released here once the dialog returns; in the modeless branch it stays alive
                ' until the window itself is closed.
                oNewFrm.Dispose()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdManualStockReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdImportExcelOrders_Click(sender As Object, e As EventArgs) Handles btnImportExcelOrders.Click
        Try

            Dim oNewFrm As Standalone_Forecasting.frmExcel_Orders

            oNewFrm = New Standalone_Forecasting.frmExcel_Orders
            ' Same defaults step as above; the Excel orders form uses the same two-argument
            ' overloads as the forecasting form.
            oNewFrm = Defaults.FormDefaults(oNewFrm)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oNewFrm.Show(frmMainMenu, frmMainMenu.CurrentUser)
                oNewFrm.BringToFront()
            Else
                ' Unlike the forecasting handler, nothing is disposed after this dialog returns.
                oNewFrm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdImportExcelOrders_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdImportEDIOrders_Click(sender As Object, e As EventArgs) Handles btnImportEDIOrders.Click
        Try

            ' The EDI form is created at declaration, and the reassignment on the next statement
            ' replaces it with the instance FormDefaults returns.
            Dim oNewFrm As New EDI_Order_Processing.frmEDI_Orders

            oNewFrm = Defaults.FormDefaults(oNewFrm)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oNewFrm.Show(frmMainMenu.CurrentUser)
                oNewFrm.BringToFront()
            Else
                oNewFrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdImportEDIOrders", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdLoadingBayMaint_Click(sender As Object, e As EventArgs) Handles btnLoadingBayMaint.Click
        Try

            ' The three loading bay handlers from here down differ only in which form they
            ' construct and in their message box captions.
            Dim oNewFrm As New Loading_Display.frmLoading_Bays

            oNewFrm = Defaults.FormDefaults(oNewFrm)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oNewFrm.Show(frmMainMenu.CurrentUser)
                oNewFrm.BringToFront()
            Else
                oNewFrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdLoadingBayMaint_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdLoading_Bay_Postings_Click(sender As Object, e As EventArgs) Handles btnLoading_Bay_Postings.Click
        Try

            ' Same single-owner Show and ShowDialog calls as the maintenance form above.
            Dim oNewFrm As New Loading_Display.frmLoading_Bay_Postings

            oNewFrm = Defaults.FormDefaults(oNewFrm)

            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oNewFrm.Show(frmMainMenu.CurrentUser)
                oNewFrm.BringToFront()
            Else
                oNewFrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdLoading_Bay_Postings_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdLoadingBay_Offie_Click(sender As Object, e As EventArgs) Handles btnLoadingBay_Offie.Click
        Try

            Dim oNewFrm As New Loading_Display.frmLoading_Bay_Office

            oNewFrm = Defaults.FormDefaults(oNewFrm)

            ' The setting is read on every click, so changing it applies to the next form opened
            ' without restarting the menu.
            If Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                oNewFrm.Show(frmMainMenu.CurrentUser)
                oNewFrm.BringToFront()
            Else
                oNewFrm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmBespoke_Staples.cmdLoadingBay_Offie_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

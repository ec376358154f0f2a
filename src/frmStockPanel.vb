' Stock-area panel that shows pallet dashboard counters and opens the stock, pallet and packaging
' forms. When the form's Text becomes exactly "ACTIVE", FillDashboard asks AddDashboardControl to
' move four counters from the shared Dashboard.lstDashboardItems collection into fpnlDashboard,
' skipping any already shown or not in the collection. Every button handler follows one pattern:
' create a form, pass it through Defaults.FormDefaults, then open it modeless and bring it to
' front, or modal, depending on the RunFormsInDialog setting, handing over
' frmMainMenu.CurrentUser. Dashboard errors go to Interfaces.ErrorMessageBox, while button errors
' show only ex.Message in a plain MessageBox.
Imports Common_Tasks
Imports Consus_Common

Public Class frmStockPanel

    ''' <summary>Fill the dashboard with a set of dashboard items from the main Dashboard form.</summary>
    Protected Sub FillDashboard()
        ' One Try covers all four adds, so an exception on one key skips the keys after it. The
        ' rest of this fill is abandoned, but the next "ACTIVE" change tries again.
        Try
            ' These keys are looked up in Dashboard.lstDashboardItems and are added in this order.
            ' FillDashboard runs on every change of Text to "ACTIVE", and AddDashboardControl
            ' skips keys already present, so repeated calls never add an item twice.
            AddDashboardControl("STOCK_Pallets_PalletsRaw")
            AddDashboardControl("STOCK_Pallets_PalletsFinished")
            AddDashboardControl("STOCK_Pallets_PalletsOldRaw")
            AddDashboardControl("STOCK_Pallets_PalletsOldFinished")
        Catch ex As Exception
            ' Reports the exception with a fixed location string and the resource title, then
            ' swallows it, so a failed fill never escapes the TextChanged event.
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmStockPanel.FillDashboard", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    ''' <summary> Add a specific dashboard control to this form.  If the control is already in this form, do not add it again.</summary>
    ''' <param name="ControlName">Key for the control to add.</param>
    Protected Sub AddDashboardControl(ControlName As String)
        Try
            ' Both tests must pass. A key already in the panel returns early, which makes the
            ' method idempotent, and a key missing from the shared collection is silently ignored
            ' rather than raising. The panel test looks up a control by its Name, so it only
            ' detects the item if the control's Name equals its key in lstDashboardItems.
            If Not fpnlDashboard.Controls.ContainsKey(ControlName) AndAlso _
               Dashboard.lstDashboardItems.ContainsKey(ControlName) Then
                ' The item is cast to Dashboard_Number before being added, so an item of another
                ' type throws InvalidCastException and lands in the Catch. Because the control
                ' instance is shared, adding it here takes it out of any other container that held
                ' it, since a WinForms control has only one parent.
                fpnlDashboard.Controls.Add(CType(Dashboard.lstDashboardItems.Item(ControlName), Common_Tasks.Controls.Dashboard_Number))
            End If
        Catch ex As Exception
            ' Reported and swallowed like FillDashboard, so an unexpected failure leaves the panel
            ' without that one item instead of stopping the caller.
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmStockPanel.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try
    End Sub


    Private Sub frmPanel_TextChanged(sender As Object, e As EventArgs) Handles MyBase.TextChanged
        ' The Text property doubles as an activation signal; any other text change does nothing.
        Try
            ' The comparison is exact and case-sensitive: "ACTIVE" fills the dashboard, while
            ' "Active" or "ACTIVE " do not.
            If Me.Text = "ACTIVE" Then FillDashboard()
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmStockPanel.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    ''' <summary>
    ''' Events are wired through the Handles clause, not the method name. Renaming a button in the
    ''' designer needs the Handles clause updated, while renaming this method does not. The caption
    ''' string in each Catch is hard-coded and is not derived from the method.
    ''' </summary>
    Private Sub cmdProducts_Click(sender As Object, e As EventArgs) Handles btnProducts.Click
        Try
            ' New is inside the Try, so an exception thrown while constructing the form is also
            ' caught and shown below.
            Dim frm As New Product_Maintenance.frmProducts
            ' FormDefaults takes and returns the form as a more general type, and its result
            ' replaces frm, so the instance actually shown is the returned one. The CType target
            ' must be the same class as the New; a mismatch throws InvalidCastException, which the
            ' Catch reports.
            frm = CType(Defaults.FormDefaults(frm), Product_Maintenance.frmProducts)
            ' The setting is read with False as its default, then upper-cased and compared with
            ' "FALSE". So "False" or "false" opens the form modeless, while "True", "0" or any
            ' other text opens it modal. The setting is re-read on every click, so a change takes
            ' effect on the next button press without restarting the panel.
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' The modeless branch returns at once, leaving the new form open beside this
                ' panel.
                frm.Show(frmMainMenu.CurrentUser)
                ' BringToFront puts the newly shown window above this panel and the main menu.
                frm.BringToFront()
            Else
                ' ShowDialog blocks this handler until the user closes the form, so nothing else
                ' on this panel responds meanwhile.
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            ' Only the message text is shown, not the stack trace, which differs from the
            ' ErrorMessageBox used by the dashboard methods above.
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdProducts_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdProductGroup_Click(sender As Object, e As EventArgs) Handles btnProductGroup.Click
        Try
            ' Each click constructs a fresh instance. In modeless mode, pressing the button again
            ' opens another copy rather than reactivating an existing one.
            Dim frm As New Product_Group_Maintenance.frmProductGroups
            frm = CType(Defaults.FormDefaults(frm), Product_Group_Maintenance.frmProductGroups)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdProductGroup_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdConsignmentReceipts_Click(sender As Object, e As EventArgs) Handles btnConsignmentReceipts.Click
        Try
            Dim frm As New Consignment_Receipts.frmConsignments
            ' Same create, default and show sequence; only the form class and the caption string
            ' in the Catch differ.
            frm = CType(Defaults.FormDefaults(frm), Consignment_Receipts.frmConsignments)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdConsignmentReceipts_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Clicking the empty main panel hides the user drop-down owned by frmMainMenu. It is not
    ''' wrapped in Try, so an exception here is not caught by this handler.
    ''' </summary>
    Private Sub pnlMain_Click(sender As Object, e As EventArgs) Handles pnlMain.Click
        ' The drop-down belongs to the main menu form, so this panel reaches into it directly; a
        ' renamed or removed drop-down breaks this line at compile time.
        frmMainMenu.pnlUserDropDown.Visible = False
    End Sub

    Private Sub cmdStockReport_Click(sender As Object, e As EventArgs) Handles btnStockReport.Click
        Try
            Dim frm As New Stock_Reports.frmStock_Report
            ' Opened with the same setting-driven choice between modeless and modal as the other
            ' maintenance forms.
            frm = CType(Defaults.FormDefaults(frm), Stock_Reports.frmStock_Report)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdStockReport_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdStockWriteOff_Click(sender As Object, e As EventArgs) Handles btnStockWriteOff.Click
        Try
            Dim frm As New Stock_Adjustments.frmStock_Write_Off
            ' Stock_Adjustments supplies this form and, further down, the quantity transfer and
            ' booked-in date forms.
            frm = CType(Defaults.FormDefaults(frm), Stock_Adjustments.frmStock_Write_Off)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdStockWriteOff_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdTrayType_Click(sender As Object, e As EventArgs) Handles btnTrayType.Click
        Try
            Dim frm As New TrayType_Maintenance.frmTrayType()
            ' The empty parentheses after the class name make no difference to the construction
            ' compared with the handlers that omit them.
            frm = CType(Defaults.FormDefaults(frm), TrayType_Maintenance.frmTrayType)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdTrayType_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdPalletType_Click(sender As Object, e As EventArgs) Handles btnPalletType.Click
        Try
            Dim frm As New PalletType_Maintenance.frmPalletType()
            frm = CType(Defaults.FormDefaults(frm), PalletType_Maintenance.frmPalletType)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdPalletType_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdColdStoreMaint_Click(sender As Object, e As EventArgs) Handles btnColdStoreMaint.Click
        Try
            Dim frm As New Cold_Store_Maintenance.frmColdStore()
            frm = CType(Defaults.FormDefaults(frm), Cold_Store_Maintenance.frmColdStore)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdColdStoreMaint_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdMergeSplitPallets_Click(sender As Object, e As EventArgs) Handles btnMergeSplitPallets.Click
        Try
            Dim frm As New Pallet_Merger.frmPallets()
            ' This frmPallets is qualified by Pallet_Merger and is a separate class from
            ' Pallet_Movements.frmPallets used by the movements button; changing the namespace
            ' prefix changes which form opens.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Merger.frmPallets)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' This form's Show and ShowDialog take this panel as the first argument, then the
                ' current user and False. The same three values go to both branches, so modal and
                ' modeless use the same arguments.
                frm.Show(Me, frmMainMenu.CurrentUser, False)
                frm.BringToFront()
            Else
                frm.ShowDialog(Me, frmMainMenu.CurrentUser, False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdMergeSplitPallets_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdMovements_Click(sender As Object, e As EventArgs) Handles btnPalletMovements.Click
        Try
            Dim frm As New Pallet_Movements.frmPallets()
            ' Same short class name as the merge form above, but the Pallet_Movements namespace
            ' selects a different form.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Movements.frmPallets)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdMovements_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdRemoveFromDespatch_Click(sender As Object, e As EventArgs) Handles btnRemoveFromDespatch.Click
        Try
            Dim frm As New Pallet_Movements.frmPallet_Remove_From_Despatch()
            ' Several pallet buttons below open forms from the same Pallet_Movements namespace;
            ' each still gets its own new instance per click.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Movements.frmPallet_Remove_From_Despatch)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdRemoveFromDespatch_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdBookInPallet_Click(sender As Object, e As EventArgs) Handles btnBookInPallet.Click
        Try
            Dim frm As New Pallet_Movements.frmPallet_BookIn()
            ' Book-in follows the shared pattern with only the current user passed, unlike the
            ' merge form, which also receives this panel.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Movements.frmPallet_BookIn)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdBookInPallet_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdSplit_Click(sender As Object, e As EventArgs) Handles btnSplitPallets.Click
        Try
            Dim frm As New Pallet_Movements.frmPallet_Split()
            ' The split form is opened through btnSplitPallets, while the merge button opens its
            ' own form from Pallet_Merger.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Movements.frmPallet_Split)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdSplit_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdDespatch_Click(sender As Object, e As EventArgs) Handles btnPickDespatchPallets.Click
        Try
            Dim frm As New Pallet_Movements.frmPallet_Despatch_Header
            ' This handler is bound to btnPickDespatchPallets through Handles even though its
            ' method name differs.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Movements.frmPallet_Despatch_Header)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdDespatch_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdPackagingProducts_Click(sender As Object, e As EventArgs) Handles btnPackagingProducts.Click
        Try
            Dim frm As New Product_Maintenance.frmPackaging_Products
            frm = CType(Defaults.FormDefaults(frm), Product_Maintenance.frmPackaging_Products)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdPackagingProducts_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdPackagingStock_Click(sender As Object, e As EventArgs) Handles btnPackagingStock.Click
        Try
            Dim frm As New Packaging_Stock.frmPackaging_Stock
            ' Packaging stock also receives this panel as the first argument.
            frm = CType(Defaults.FormDefaults(frm), Packaging_Stock.frmPackaging_Stock)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' The modeless call passes this panel and the user only, while the modal call
                ' below also passes False, so the two branches call different overloads of this
                ' form.
                frm.Show(Me, frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(Me, frmMainMenu.CurrentUser, False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdPackagingStock_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdSecondClass_Click(sender As Object, e As EventArgs) Handles btnSecondClass.Click
        Try
            Dim frm As New Pallet_Movements.frmPallet_Class
            ' Opened from btnSecondClass; the form comes from Pallet_Movements like the other
            ' pallet forms.
            frm = CType(Defaults.FormDefaults(frm), Pallet_Movements.frmPallet_Class)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdSecondClass_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdTrayPalletStock_Click(sender As Object, e As EventArgs) Handles btnTrayPalletStock.Click
        Try
            Dim frm As New Tray_Pallet_Stock_Maintenance.frmTray_Pallet_Stock_Maintenance
            frm = CType(Defaults.FormDefaults(frm), Tray_Pallet_Stock_Maintenance.frmTray_Pallet_Stock_Maintenance)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdTrayPalletStock_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdPackagingReports_Click(sender As Object, e As EventArgs) Handles btnPackagingReports.Click
        Try
            Dim frm As New Packaging_Stock.frmPackaging_Reports
            ' Packaging reports use the same namespace as packaging stock but take only the
            ' current user.
            frm = CType(Defaults.FormDefaults(frm), Packaging_Stock.frmPackaging_Reports)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdPackagingReports_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnEDI_XRef_Maint_Click(sender As Object, e As EventArgs) Handles btnEDI_CrossRef_Maint.Click
        Try
            Dim frm As New Product_Maintenance.frmProducts_EDI
            ' Bound to btnEDI_CrossRef_Maint, whose name differs from the handler's.
            frm = CType(Defaults.FormDefaults(frm), Product_Maintenance.frmProducts_EDI)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.btnEDI_XRef_Maint_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdTransferPalletQuantity_Click(sender As Object, e As EventArgs) Handles btnTransferPalletQuantity.Click
        Try
            Dim frm As New Stock_Adjustments.frmPallet_Quantity_Transfer()
            ' This form takes the current user followed by False, and both branches pass the same
            ' pair.
            frm = CType(Defaults.FormDefaults(frm), Stock_Adjustments.frmPallet_Quantity_Transfer)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser, False)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser, False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdTransferPalletQuantity_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdPackagingWasteReports_Click(sender As Object, e As EventArgs) Handles btnPackagingWasteReports.Click
        Try
            Dim frm As New Reporting.frmPackaging_Waste
            frm = CType(Defaults.FormDefaults(frm), Reporting.frmPackaging_Waste)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' Here the main menu form itself, not this panel, is passed ahead of the current
                ' user in both branches.
                frm.Show(frmMainMenu, frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdPackagingWasteReports_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBookedInDateAdjustment_Click(sender As Object, e As EventArgs) Handles btnBookedInDateAdjustment.Click
        Try
            Dim frm As New Stock_Adjustments.frmBookedInDateAdjustment
            ' Booked-in date adjustment follows the shared pattern with only the current user
            ' passed.
            frm = CType(Defaults.FormDefaults(frm), Stock_Adjustments.frmBookedInDateAdjustment)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            ' The caption names a cmd-prefixed method although the handler is btn-prefixed; the
            ' text is shown as written.
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.cmdBookedInDateAdjustment_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnRawStockAllocation_Click(sender As Object, e As EventArgs) Handles btnRawStockAllocation.Click
        Try
            Dim frm As New Stock_Reports.frmStock_Useage_Allocation
            ' The last button follows the same pattern: create, apply FormDefaults, then choose
            ' modeless or modal from the RunFormsInDialog setting.
            frm = CType(Defaults.FormDefaults(frm), Stock_Reports.frmStock_Useage_Allocation)
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmStockPanel.btnRawStockAllocation_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

''' <summary>
''' Serves as the quality-assurance panel: it shows a set of shared dashboard tiles and opens each
''' QA check or maintenance form from its own button. Setting the form's Text to "ACTIVE" starts the
''' dashboard path, which runs through FillDashboard to AddDashboardControl and pulls controls by
''' key from the shared Dashboard.lstDashboardItems collection. Most launch handlers follow one
''' pattern: create a new form, pass it through Defaults.FormDefaults, then read the
''' RunFormsInDialog setting. That setting chooses between a non-modal Show followed by BringToFront
''' and a blocking ShowDialog, and both paths hand over frmMainMenu.CurrentUser. Most handlers catch
''' their errors and show them in a message box instead of letting them leave the click event.
''' </summary>
Public Class frmQAPanel
    ''' <summary>
    ''' Requests six tiles, the green, amber and red counts for today and for seven days, and
    ''' appends them to fpnlDashboard in this order. Keys not registered in
    ''' Dashboard.lstDashboardItems are skipped without a message, so an unregistered tile does not
    ''' appear. Calling this again adds nothing that AddDashboardControl finds already present.
    ''' </summary>
    Protected Sub FillDashboard()
        Try
            AddDashboardControl("QA_Pallets_Green_Today")
            AddDashboardControl("QA_Pallets_Amber_Today")
            AddDashboardControl("QA_Pallets_Red_Today")
            AddDashboardControl("QA_Pallets_Green_7Day")
            AddDashboardControl("QA_Pallets_Amber_7Day")
            AddDashboardControl("QA_Pallets_Red_7Day")

        Catch ex As Exception
            ' AddDashboardControl traps its own errors, so this catch only sees failures outside
            ' those six calls; the whole exception goes to the shared error box tagged with the
            ' method name.
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmQAPanel.FillDashboard", My.Resources.Strings.Error_Title)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one shared tile by key, guarded twice. ControlCollection.ContainsKey matches a
    ''' control's Name without regard to case, so duplicates are skipped only when each tile's Name
    ''' equals its dictionary key. The second guard avoids looking up a key that isn't registered.
    ''' Example: on a second "ACTIVE", if the tile named "QA_Pallets_Red_Today" is already in the
    ''' panel, nothing is added.
    ''' </summary>
    Protected Sub AddDashboardControl(ByVal ControlName As String)
        Try
            If Not fpnlDashboard.Controls.ContainsKey(ControlName) Then
                If Dashboard.lstDashboardItems.ContainsKey(ControlName) Then
                    ' The instance held in the shared collection is added itself, not a new
                    ' control. A WinForms control has a single parent, so adding it here takes it
                    ' out of any other container that held it.
                    fpnlDashboard.Controls.Add(Dashboard.lstDashboardItems(ControlName))
                End If
            End If

        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmQAPanel.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try
    End Sub
    ''' <summary>
    ''' The form's Text doubles as a state flag. Only the exact, case-sensitive value "ACTIVE" fills
    ''' the dashboard, and any other text leaves the panel as it is. Each change to "ACTIVE" runs
    ''' the fill again and relies on AddDashboardControl to skip tiles already present.
    ''' </summary>
    Private Sub frmPanel_TextChanged(sender As System.Object, e As System.EventArgs) Handles Me.TextChanged
        Try
            If Me.Text = "ACTIVE" Then
                FillDashboard()
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmQAPanel.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try
    End Sub
    Private Sub pnlMain_Click(sender As System.Object, e As System.EventArgs) Handles pnlMain.Click
        ' Clicking the panel background hides the user drop-down on the main menu form, so the
        ' drop-down closes when the user clicks elsewhere.
        frmMainMenu.pnlUserDropDown.Visible = False
    End Sub
    ''' <summary>
    ''' A new form instance is created on every click, so repeated clicks in the non-modal mode open
    ''' separate windows rather than reusing one.
    ''' </summary>
    Private Sub cmdQAProductCheck_Click(sender As System.Object, e As System.EventArgs) Handles btnQAProductCheck.Click
        Try
            Dim frmQA As New QA_Product_Checks.frmQAChecks
            ' FormDefaults returns the form to use, and its result replaces the local reference,
            ' so the calls below act on the returned object.
            frmQA = Defaults.FormDefaults(frmQA)
            ' The setting is upper-cased and compared with "FALSE". "false" and "False" both
            ' select the non-modal path, and every other value, for example "True" or "1", selects
            ' ShowDialog.
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                ' Show returns at once, so BringToFront lifts the new window above the existing
                ' ones while this handler finishes.
                frmQA.BringToFront()
            Else
                ' ShowDialog blocks this handler until the user closes the form.
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            ' Launch handlers report only ex.Message in a plain MessageBox captioned with the
            ' handler name. The dashboard methods instead pass the whole exception to
            ' Interfaces.ErrorMessageBox.
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdQAProductCheck_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdLineStartUpChecks_Click(sender As System.Object, e As System.EventArgs) Handles btnLineStartUpChecks.Click
        Try
            Dim frmQA As New QA_Production_Line_Checks.frmQA_Production_Line_StartUp_Checks
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' This form's Show takes the panel itself first, then the current user and Nothing
                ' for a third parameter.
                frmQA.Show(Me, frmMainMenu.CurrentUser, Nothing)
                frmQA.BringToFront()
            Else
                ' The dialog path also passes FormWindowState.Normal as a fourth argument, which
                ' the non-modal call above does not.
                frmQA.ShowDialog(Me, frmMainMenu.CurrentUser, Nothing, FormWindowState.Normal)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdLineStartUpChecks_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same launch pattern as cmdQAProductCheck_Click. A change to how forms open has to
    ''' be repeated in each handler built this way.
    ''' </summary>
    Private Sub cmdQA_Check_Types_Click(sender As System.Object, e As System.EventArgs) Handles btnQA_Check_Types.Click
        Try
            Dim frmQA As New QA_Check_Items_Maintenance.frmQA_Check_Types
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdQA_Check_Types_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdTraceability_Click(sender As System.Object, e As System.EventArgs) Handles btnTraceability.Click
        Try
            Dim frmQA As New Traceability.frmTraceability
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdTraceability_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdShelfLife_Click(sender As System.Object, e As System.EventArgs) Handles btnShelfLife.Click
        Try
            Dim frmQA As New Shelf_Life.frmShelf_Life
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdShelfLife_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub cmdFacilityChecks_Click(sender As System.Object, e As System.EventArgs) Handles btnFacilityChecks.Click
        Try
            Dim frmQA As New QA_Facility_Checks.frmQA_Facility_Checks
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdFacilityChecks_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdProductLabels_Click(sender As System.Object, e As System.EventArgs) Handles btnProductLabels.Click
        Try
            Dim frmQA As New Product_Labels.frmProduct_Labels
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdProductLabels_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdProductSpecifications_Click(sender As System.Object, e As System.EventArgs) Handles btnProductSpecifications.Click
        Try
            Dim frmQA As New Product_Specification.frmSpecifications
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdProductSpecifications_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdPositive_Release_KeyChecks_Maint_Click(sender As Object, e As EventArgs) Handles btnPositive_Release_KeyChecks_Maint.Click
        Try
            Dim frmQA As New Postive_Release_KeyChecks_Maintenance.frmPositive_Release_KeyChecks
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdPositive_Release_KeyChecks_Maint_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdPackagingChecks_Click(sender As System.Object, e As System.EventArgs) Handles btnPackagingChecks.Click
        Try
            Dim frmQA As New QA_Checks.frmCheck_Answer_Header
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' The shared check-answer form receives emQAType.Forms on both Show and
                ' ShowDialog, so it opens in the same mode whichever path RunFormsInDialog
                ' selects.
                frmQA.Show(frmMainMenu.CurrentUser, QA_Checks.frmCheck_Answer_Header.emQAType.Forms)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser, QA_Checks.frmCheck_Answer_Header.emQAType.Forms)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdPackagingChecks_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdTemplates_Click(sender As System.Object, e As System.EventArgs) Handles btnTemplates.Click
        Try
            Dim frmQA As New QA_Checks.frmQA_Template_Header
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdTemplates_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdLabel_Room_Checks_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_Room_Checks.Click
        Try
            Dim frmQA As New Label_Room_Checks.frmLabel_Room_Checks
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdLabel_Room_Checks_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmQAPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Always modal, with no FormDefaults and no RunFormsInDialog check. The main menu form is the
    ''' first argument, followed by the current user and False.
    ''' </summary>
    Private Sub cmdPositiveReleasePallet_Click(sender As System.Object, e As System.EventArgs) Handles btnPositiveReleasePallet.Click
        Try
            Dim frmQA As New Positive_Release.frmPallet_Selection
            frmQA.ShowDialog(frmMainMenu, frmMainMenu.CurrentUser, False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdPositiveReleasePallet_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdProductQAItemsTemplate_Click(sender As System.Object, e As System.EventArgs) Handles btnProductQAItemsTemplate.Click
        Try
            Dim frmtmp As New QA_Product_Checks.frmQAProductItemTemplate
            ' Also always modal and opened without FormDefaults; only the current user is passed.
            frmtmp.ShowDialog(frmMainMenu.CurrentUser)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdProductQAItemsTemplate_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdQAFooterTemplate_Click(sender As System.Object, e As System.EventArgs) Handles btnQAFooterTemplate.Click
        Try
            Dim frmtmp As New QA_Check_Items_Maintenance.frmQA_Footers
            frmtmp = Defaults.FormDefaults(frmtmp)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmtmp.Show(frmMainMenu.CurrentUser)
                frmtmp.BringToFront()
            Else
                frmtmp.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdQAFooterTemplate_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdProduct_Label_Checks_Click(sender As System.Object, e As System.EventArgs) Handles btnProduct_Label_Checks.Click
        Try
            Dim frmtmp As New Product_Label_Check.frmProduct_Label_Check
            frmtmp = Defaults.FormDefaults(frmtmp)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' This form takes the main menu form as a second argument after the user, on both
                ' the Show and the ShowDialog path.
                frmtmp.Show(frmMainMenu.CurrentUser, frmMainMenu)
                frmtmp.BringToFront()
            Else
                frmtmp.ShowDialog(frmMainMenu.CurrentUser, frmMainMenu)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdProduct_Label_Checks_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdTraceability_Footer_Template_Click(sender As System.Object, e As System.EventArgs) Handles btnTraceability_Footer_Template.Click
        Try
            Dim frmQA As New Traceability.frmTraceabilityFooters
            frmQA = Defaults.FormDefaults(frmQA)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frmQA.Show(frmMainMenu.CurrentUser)
                frmQA.BringToFront()
            Else
                frmQA.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdTraceability_Footer_Template_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdTemperature_Alerts_Click(sender As System.Object, e As System.EventArgs) Handles btnTemperature_Alerts.Click
        ' Construction and FormDefaults run before the Try here. An exception from either is not
        ' shown by this handler's message box and passes out of the click event instead.
        Dim frm As New Traceability.frmPallet_Temperature_Alerts
        frm = Defaults.FormDefaults(frm)
        Try

            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.cmdTemperature_Alertsd_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAmberStatusOverride_Click(sender As Object, e As EventArgs) Handles btnAmberStatusOverride.Click
        ' As in cmdTemperature_Alerts_Click, creation and FormDefaults run outside the Try, so
        ' only the setting check and the display calls are covered by the message box below.
        Dim frm As New QA_Checks.frmQA_Amber_Status_Override
        frm = Defaults.FormDefaults(frm)
        Try

            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.btnAmberStatusOverride_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnShelfLifeRequiredHeaders_Click(sender As Object, e As EventArgs) Handles btnShelfLifeRequiredHeaders.Click
        ' Creation and FormDefaults also run outside the Try here. The RunFormsInDialog choice
        ' below works as in the other launch handlers: "FALSE" in any letter case opens the form
        ' non-modally, and any other value opens it with ShowDialog.
        Dim frm As New Shelf_Life.frmShelf_Life_Required_Headers
        frm = Defaults.FormDefaults(frm)
        Try

            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                frm.Show(frmMainMenu.CurrentUser)
                frm.BringToFront()
            Else
                frm.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmQAPanel.btnShelfLifeRequiredHeaders_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

' Launches export, import and field-labour maintenance forms, and shows order dashboard tiles when
' the panel is activated. Each button handler creates a new form, passes it through
' Eldadex.Defaults.FormDefaults, and shows it either modeless or as a modal dialog depending on
' the RunFormsInDialog setting. The labour export is checked against the Bespoke_Drarivik setting
' twice: the Load handler hides its button, and the click handler refuses to open the form.
' Dashboard tiles come from the shared Dashboard.lstDashboardItems collection whenever the panel's
' Text is set to "ACTIVE".
Imports Common_Tasks
Imports Consus_Common

Public Class frmExport_3rd_Party

    ''' <summary>
    ''' Adds the open and completed order tiles, then their seven-day versions, in that order to the
    ''' panel's Controls collection; a name missing from the shared collection is skipped silently
    ''' by AddDashboardControl.
    ''' </summary>
    Protected Sub FillDashboard()
        Try
            AddDashboardControl("SALES_OrderHeaders_Open")
            AddDashboardControl("SALES_OrderHeaders_Complete")

            AddDashboardControl("SALES_OrderHeaders_Open7Days")
            AddDashboardControl("SALES_OrderHeaders_Complete7Days")

        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmExport_3rd_Party.FillDashboard", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    ''' <summary>
    ''' Places the shared tile registered under ControlName on this panel, and does nothing if the
    ''' panel already holds a control of that name or the name is not registered.
    ''' </summary>
    Protected Sub AddDashboardControl(ControlName As String)
        Try
            ' Controls.ContainsKey matches on each child's Name, so repeated activations add
            ' nothing twice as long as the tile's Name equals its dictionary key.
            If Not fpnlDashboard.Controls.ContainsKey(ControlName) Then
                If Dashboard.lstDashboardItems.ContainsKey(ControlName) Then
                    ' A WinForms control has a single parent, so adding the shared instance here
                    ' removes it from any container that held it before.
                    fpnlDashboard.Controls.Add(Dashboard.lstDashboardItems(ControlName))
                End If
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmExport_3rd_Party.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    Private Sub frmPanel_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        Try
            ' The Text property doubles as an activation signal: only the exact, case-sensitive
            ' value "ACTIVE" triggers a refill, and a refill adds only the tiles that are missing.
            If Me.Text = "ACTIVE" Then
                FillDashboard()
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmExport_3rd_Party.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    Private Sub frmExport_3rd_Party_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            Dim isSuperUser As Boolean = False
            ' Boolean.TryParse accepts only "True" or "False" in any letter case; any other value,
            ' including empty, leaves isSuperUser False, and the labour export button is then
            ' hidden.
            Boolean.TryParse(Consus_Common.Settings.Setting("Bespoke_Drarivik", False), isSuperUser)
            If Not isSuperUser Then btnExport_Labour.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.frmExport_3rd_Party_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Unlike the click handlers below, a failure at load is also logged against the
            ' current user.
            Consus_Common.Log.Exception(frmMainMenu.CurrentUser, ex)
        End Try
    End Sub

    Private Sub cmdExport_Despatches_Click(sender As Object, e As EventArgs) Handles btnExport_Despatches.Click
        Try

            ' A fresh form instance is created on every click, so clicking twice in modeless mode
            ' opens two copies.
            Dim newMenu As New Export_Accounts.frmMenu
            ' The local is replaced by whatever FormDefaults returns, so the show calls below act
            ' on that returned form.
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            ' Only a value that upper-cases to exactly "FALSE" (for example "false" or "False")
            ' gives a modeless window; any other value, such as "0", "no" or empty, makes the form
            ' modal, and this handler then waits until it closes.
            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                ' BringToFront raises the new modeless window above the other open windows.
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.cmdExport_Despatches_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdImportExportData_Click(sender As Object, e As EventArgs) Handles btnImportExportData.Click
        Try

            ' Same launch pattern as the despatch export, here for the import/export data form.
            Dim newMenu As New Import_Export_Data.frmMain
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.cmdImportExportData_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdExport_Labour_Click(sender As Object, e As EventArgs) Handles btnExport_Labour.Click
        Try
            Dim isSuperUser As Boolean = False
            ' The setting is read again on click instead of relying on the hidden button, so the
            ' form still cannot open if the button is made visible or clicked from code while the
            ' setting does not parse as true.
            Boolean.TryParse(Consus_Common.Settings.Setting("Bespoke_Drarivik", False), isSuperUser)
            If Not isSuperUser Then
                MessageBox.Show(My.Resources.Strings.ProgramUnavailable, My.Resources.Strings.ProgramUnavailableCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Returning here means no form is created when the check fails.
                Exit Sub
            End If

            Dim newMenu As New Labour_Export.frmLabour_Export
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' This form is shown through a two-argument overload that also receives
                ' frmMainMenu, unlike the other launchers in this panel.
                newMenu.Show(frmMainMenu.CurrentUser, frmMainMenu)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser, frmMainMenu)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.cmdExport_Labour_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExport_POD_Click(sender As Object, e As EventArgs) Handles btnExport_POD.Click
        Try

            ' Same launch pattern, for the frmExportPOD form.
            Dim newMenu As New Export_Accounts.frmExportPOD
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.btnExport_POD_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFieldLabour_Rig_Maintenance_Click(sender As Object, e As EventArgs) Handles btnFieldLabour_Rig_Maintenance.Click
        Try

            ' The rig, task, crop and labour maintenance handlers that follow differ only in which
            ' form they create.
            Dim newMenu As New Export_Accounts.frmFieldLabour_Rigs
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.btnFieldLabour_Rig_Mainteance_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFieldLabour_Task_Maintenance_Click(sender As Object, e As EventArgs) Handles btnFieldLabour_Task_Maintenance.Click
        Try

            ' Same launch pattern, for the tasks form.
            Dim newMenu As New Export_Accounts.frmFieldLabour_Tasks
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.btnFieldLabour_Task_Maintenance_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFieldLabour_Crop_Maintenance_Click(sender As Object, e As EventArgs) Handles btnFieldLabour_Crop_Maintenance.Click
        Try

            ' Same launch pattern, for the crops form.
            Dim newMenu As New Export_Accounts.frmFieldLabour_Crops
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.btnFieldLabour_Crop_Maintenance_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFieldLabour_Labour_Click(sender As Object, e As EventArgs) Handles btnFieldLabour_Labour.Click
        Try

            ' Same launch pattern, for the field labour form.
            Dim newMenu As New Export_Accounts.frmFieldLabour_Labour
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.btnFieldLabour_Labour_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFielLabour_Export_Click(sender As Object, e As EventArgs) Handles btnFielLabour_Export.Click
        Try

            ' The field-labour export form follows the same RunFormsInDialog choice; as in the
            ' other click handlers, an error here is only shown to the user and not logged.
            Dim newMenu As New Export_Accounts.frmFieldLabour_Export
            newMenu = Eldadex.Defaults.FormDefaults(newMenu)

            If Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                newMenu.Show(frmMainMenu.CurrentUser)
                newMenu.BringToFront()
            Else
                newMenu.ShowDialog(frmMainMenu.CurrentUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmExport_3rd_Party.btnFielLabour_Export_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

''' <summary>
''' A panel form that fills its dashboard with shared number tiles when its Text becomes "ACTIVE",
''' and opens maintenance forms for fields, plots, varieties, vehicles and sites from its buttons.
''' Each button handler builds a new form, passes it through Defaults.FormDefaults and then shows it
''' modeless or modal, depending on the RunFormsInDialog setting. Dashboard errors go to
''' Interfaces.ErrorMessageBox, while button errors show only the exception message in a plain
''' MessageBox.
''' </summary>
Public Class frmFarmingPanel
#Region "Code Relating to this Panel"
    ''' <summary>
    ''' Tiles appear in the order they are requested here, and names not present in
    ''' Dashboard.lstDashboardItems are silently skipped.
    ''' </summary>
    Protected Sub FillDashboard()
        Try
            AddDashboardControl("PURCHASE_Consignemnts_Open")
            AddDashboardControl("PURCHASE_Consignemnts_Complete")
            AddDashboardControl("PURCHASE_Consignemnts_Open7Days")
            AddDashboardControl("PURCHASE_Consignemnts_Complete7Days")

        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmFarmingPanel.FillDashboard", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    Protected Sub AddDashboardControl(ControlName As String)
        Try
            ' ControlCollection.ContainsKey matches on each control's Name, so this duplicate
            ' check only works when a stored tile's Name equals its dictionary key.
            If Not fpnlDashboard.Controls.ContainsKey(ControlName) Then
                If Dashboard.lstDashboardItems.ContainsKey(ControlName) Then
                    ' The tile is the shared instance from the dictionary, not a copy, and
                    ' WinForms gives a control only one parent, so adding it here removes it from
                    ' any other container that holds it.
                    fpnlDashboard.Controls.Add(CType(Dashboard.lstDashboardItems.Item(ControlName), Common_Tasks.Controls.Dashboard_Number))
                End If
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmFarmingPanel.AddDashboardControl", My.Resources.Strings.Error_Title)
        End Try
    End Sub

    Private Sub frmPanel_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        Try
            ' This runs on every Text change, but only the exact, case-sensitive "ACTIVE" fills
            ' the dashboard. Repeated activations add nothing new because of the checks in
            ' AddDashboardControl.
            If Me.Text = "ACTIVE" Then
                FillDashboard()
            End If
        Catch ex As Exception
            Interfaces.ErrorMessageBox.Show(ex, "Consus.frmFarmingPanel.frmPanel_TextChanged", My.Resources.Strings.Error_Title)
        End Try
    End Sub
#End Region


    Private Sub cmdFields_Click(sender As Object, e As EventArgs) Handles btnFields.Click
        Try
            Dim MyPanel As New Field_Maintenance.frmFields
            MyPanel = Defaults.FormDefaults(MyPanel)
            ' The setting is compared in upper case, so "false" or "False" opens the form
            ' modeless, while any other value, including an empty string, opens it modal.
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                ' The CType of Nothing to Supplier picks the Show overload that takes a supplier
                ' and passes none.
                MyPanel.Show(frmMainMenu.CurrentUser, CType(Nothing, Consus_Common.Supplier))
                ' Show returns at once, so BringToFront raises the new window above the others.
                MyPanel.BringToFront()
            Else
                ' ShowDialog blocks here until the user closes the form.
                MyPanel.ShowDialog(frmMainMenu.CurrentUser, CType(Nothing, Consus_Common.Supplier))
            End If
        Catch ex As Exception
            ' Unlike the dashboard code, button errors show only ex.Message, with this handler's
            ' name as the caption.
            MessageBox.Show(ex.Message, "Consus.frmFarmingPanel.cmdFields_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdPlots_Click(sender As Object, e As EventArgs) Handles btnPlots.Click
        Try
            Dim MyPanel As New Plot_Maintenance.frmPlots
            MyPanel = Defaults.FormDefaults(MyPanel)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                MyPanel.Show(frmMainMenu.CurrentUser)
                MyPanel.BringToFront()
            Else
                MyPanel.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmFarmingPanel.cmdPlots_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdVarieties_Click(sender As Object, e As EventArgs) Handles btnVarieties.Click
        Try
            Dim MyPanel As New Variety_Maintenance.frmVarieties
            MyPanel = Defaults.FormDefaults(MyPanel)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                MyPanel.Show(frmMainMenu.CurrentUser)
                MyPanel.BringToFront()
            Else
                MyPanel.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmFarmingPanel.cmdVarieties_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdVehicles_Click(sender As Object, e As EventArgs) Handles btnVehicles.Click
        Try
            Dim MyPanel As New Vehicle_Maintenance.frmVehicles
            MyPanel = Defaults.FormDefaults(MyPanel)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                MyPanel.Show(frmMainMenu.CurrentUser)
                MyPanel.BringToFront()
            Else
                MyPanel.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmFarmingPanel.cmdVehicles_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdSites_Click(sender As Object, e As EventArgs) Handles btnSites.Click
        Try
            Dim MyPanel As New Site_Maintenance.frmSites
            MyPanel = Defaults.FormDefaults(MyPanel)
            If Consus_Common.Settings.Setting("RunFormsInDialog", False).ToUpper = "FALSE" Then
                MyPanel.Show(frmMainMenu.CurrentUser)
                MyPanel.BringToFront()
            Else
                MyPanel.ShowDialog(frmMainMenu.CurrentUser)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmFarmingPanel.cmdSites_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class

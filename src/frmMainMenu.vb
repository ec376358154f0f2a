Imports Consus_Common

''' <summary>
''' The main window: a header with the current user and the user drop-down, one navigation button
''' for each menu panel, and the active panel beside them.
''' </summary>
Public Class frmMainMenu
    ''' <summary>The active user whose Username is the login name of the person running the program.</summary>
    Public CurrentUser As User
    ''' <summary>The panel shown in pnlContent; Nothing until a navigation button is clicked.</summary>
    Protected ActivePanel As Form

    Private Sub frmMainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CurrentUser = User.Active(Environment.UserName)
            If CurrentUser Is Nothing Then
                MessageBox.Show(String.Format(My.Resources.Strings.LogonCredentialError, Environment.UserName), My.Resources.Strings.Error_Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Exit Sub
            End If
            lblUser.Text = CurrentUser.Name
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmMainMenu.frmMainMenu_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>Once the window shows, the dashboard is loaded and the warnings are shown one after another.</summary>
    Private Sub frmMainMenu_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Mono raises Shown even when Load has closed the window for want of a user.
        If CurrentUser Is Nothing Then Exit Sub
        Try
            Dashboard.LoadDashboardData()

            ' The product and facility warnings close themselves when they have nothing to show.
            ShowDialogOf(New frmProduct_Warnings)
            ShowDialogOf(New frmFacility_Warnings)
            Dim frmSupplierWarnings As New frmSupplier_Accreditation_Warnings
            frmSupplierWarnings.ShowDialog(CurrentUser)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmMainMenu.frmMainMenu_Shown", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Log.Exception(CurrentUser, ex)
        End Try
    End Sub

    Private Sub cmdPanel_Click(sender As Object, e As EventArgs) Handles btnStock.Click, btnSales.Click, btnPurchase.Click, btnProduction.Click,
                                                                         btnQA.Click, btnFarming.Click, btnExport.Click, btnBespoke.Click
        Select Case True
            Case sender Is btnStock : ShowPanel(frmStockPanel)
            Case sender Is btnSales : ShowPanel(frmSalesPanel)
            Case sender Is btnPurchase : ShowPanel(frmPurchasePanel)
            Case sender Is btnProduction : ShowPanel(frmProductionPanel)
            Case sender Is btnQA : ShowPanel(frmQAPanel)
            Case sender Is btnFarming : ShowPanel(frmFarmingPanel)
            Case sender Is btnExport : ShowPanel(frmExport_3rd_Party)
            Case sender Is btnBespoke : ShowPanel(frmBespoke_Staples)
        End Select
    End Sub

    ''' <summary>
    ''' Shows the panel inside the window and activates it: its Text becomes "ACTIVE", which fills
    ''' its dashboard. The panel it replaces gets back its own name as Text, so that activating it
    ''' again fills its dashboard again.
    ''' </summary>
    Protected Sub ShowPanel(Panel As Form)
        Try
            pnlUserDropDown.Visible = False
            If ActivePanel IsNot Nothing Then
                ActivePanel.Hide()
                ActivePanel.Text = ActivePanel.Name
            End If

            Panel.TopLevel = False
            Panel.FormBorderStyle = FormBorderStyle.None
            Panel.Dock = DockStyle.Fill
            pnlContent.Controls.Add(Panel)
            Panel.Show()
            ActivePanel = Panel
            Panel.Text = "ACTIVE"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Eldadex.frmMainMenu.ShowPanel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the form owned by this window and waits until it is gone, with this window disabled
    ''' meanwhile, as ShowDialog would. The warning forms and About dispose themselves on closing,
    ''' even while they load, which Mono's ShowDialog does not survive.
    ''' </summary>
    Protected Sub ShowDialogOf(Dialog As Form)
        Dialog.Show(Me)
        Me.Enabled = False
        Try
            Do While Not Dialog.IsDisposed AndAlso Dialog.Visible
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
        Finally
            Me.Enabled = True
        End Try
    End Sub

    Private Sub lblUser_Click(sender As Object, e As EventArgs) Handles lblUser.Click
        pnlUserDropDown.Visible = Not pnlUserDropDown.Visible
    End Sub

    Private Sub lnkAbout_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkAbout.LinkClicked
        pnlUserDropDown.Visible = False
        ShowDialogOf(New frmAbout)
    End Sub

    Private Sub lnkDashboard_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDashboard.LinkClicked
        pnlUserDropDown.Visible = False
        Dim frm As New frmDashboard_Demo
        frm.ShowDialog(Me)
        ' The dashboard form took the tiles; showing the active panel again gives them back to it.
        If ActivePanel IsNot Nothing Then ShowPanel(ActivePanel)
    End Sub
End Class

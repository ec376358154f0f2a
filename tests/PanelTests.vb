Imports Consus_Common
Imports Eldadex

Public Class PanelTests
    ''' <summary>
    ''' Each test starts from a reset database, so settings changed by one test do not carry into
    ''' another.
    ''' </summary>
    Public Sub New()
        ResetDatabase()
    End Sub

    ''' <summary>Shows the panel on its own and clicks one of its buttons; returns the windows that opened.</summary>
    Private Shared Function Click(Panel As Form, ButtonName As String) As List(Of Window)
        ' The Using disposes the panel once the click returns, so every call needs a new panel
        ' instance.
        Using Panel
            Panel.Show()
            Return WindowsOpenedBy(Sub() ClickOn(Find(Of Control)(Panel, ButtonName)))
        End Using
    End Function

    ''' <summary>
    ''' The suffix that every launched program title ends with.
    ''' </summary>
    Private Shared ReadOnly Property UserTitle As String
        Get
            Return " - Test User (" & Environment.UserName & ")"
        End Get
    End Property

    <Theory>
    <InlineData(Nothing, False)>
    <InlineData("FALSE", False)>
    <InlineData("true", True)>
    Public Sub ButtonsOpenTheirProgramModelessUnlessRunFormsInDialogSaysOtherwise(RunFormsInDialog As String, Dialog As Boolean)
        If RunFormsInDialog IsNot Nothing Then Setting("RunFormsInDialog", RunFormsInDialog)

        Dim Opened = Click(New frmStockPanel, "btnProducts").Single

        Assert.Equal("Product_Maintenance.frmProducts" & UserTitle, Opened.Title)
        Assert.Equal(Dialog, Opened.Modal)
    End Sub

    <Fact>
    Public Sub AProgramHandedTheMainWindowIsOwnedByIt()
        Dim Opened = Click(New frmSalesPanel, "btnDespatch").Single

        Assert.Equal("Despatch.frmDespatches" & UserTitle, Opened.Title)
        ' The Despatch program is shown with the main menu as its owner.
        Assert.Same(MainMenu, Opened.Owner)
    End Sub

    <Theory>
    <InlineData("frmPurchasePanel", "btnPackagingForecast", "Forecasting.frmForecasting_Packaging")>
    <InlineData("frmSalesPanel", "btnPositiveRelease", "Positive_Release.frmPallet_Selection")>
    <InlineData("frmQAPanel", "btnProductQAItemsTemplate", "QA_Product_Checks.frmQAProductItemTemplate")>
    Public Sub SomeProgramsAlwaysOpenAsDialogs(PanelName As String, ButtonName As String, Program As String)
        ' Forced to false to show that these programs open modal whatever the setting says.
        Setting("RunFormsInDialog", "false")

        ' Loads the panel type by name from the assembly that holds frmMainMenu, so the rows can
        ' name panels as strings. The name needs the "Eldadex." prefix, and a parameterless
        ' constructor is called.
        Dim Opened = Click(DirectCast(Activator.CreateInstance(GetType(frmMainMenu).Assembly.GetType("Eldadex." & PanelName)), Form), ButtonName).Single

        Assert.Equal(Program & UserTitle, Opened.Title)
        Assert.True(Opened.Modal)
    End Sub

    <Fact>
    Public Sub PreDespatchOpensOnlyWhenPositiveReleaseBeforeFirstPalletLoaded()
        ' With the setting unset, the click produces only a refusal message. A new panel is
        ' clicked once the setting is true.
        Dim Refused = Click(New frmSalesPanel, "btnPreDespatch").Single
        Setting("PositiveReleaseBeforeFirstPalletLoaded", "True")
        Dim Opened = Click(New frmSalesPanel, "btnPreDespatch").Single

        Assert.Equal("The setting positive release before first pallet is loaded is set to false, so this program cannot be accessed", Refused.Message)
        Assert.Equal("Despatch.frmPreDespatch_Header" & UserTitle, Opened.Title)
    End Sub

    <Fact>
    Public Sub LabourExportIsHiddenAndRefusedUnlessBespokeDrarivik()
        Using Panel As New frmExport_3rd_Party
            Panel.Show()
            Assert.False(Panel.btnExport_Labour.Visible)
            ' The button starts hidden. Forcing it visible shows that the click handler also
            ' refuses without Bespoke_Drarivik.
            Panel.btnExport_Labour.Visible = True
            Dim Refused = WindowsOpenedBy(Sub() ClickOn(Panel.btnExport_Labour)).Single
            Assert.Equal("Program Unavailable", Refused.Title)
            Assert.Equal("This program is not available on this system.", Refused.Message)
        End Using

        Setting("Bespoke_Drarivik", "True")
        Using Panel As New frmExport_3rd_Party
            Panel.Show()
            Assert.True(Panel.btnExport_Labour.Visible)
            Dim Opened = WindowsOpenedBy(Sub() ClickOn(Panel.btnExport_Labour)).Single
            Assert.Equal("Labour_Export.frmLabour_Export" & UserTitle, Opened.Title)
            ' With Bespoke_Drarivik on, the button is shown and the program opens owned by the
            ' main menu.
            Assert.Same(MainMenu, Opened.Owner)
        End Using
    End Sub

    <Fact>
    Public Sub TouchScreenRefusesWithoutALicence()
        ' The reset database provides no licence, so the button yields a "Not Licensed" message
        ' instead of a program.
        Dim Opened = Click(New frmProductionPanel, "btnTouchscreenSim").Single

        Assert.Equal("Not Licensed", Opened.Title)
        Assert.Equal(Licensed_Modules.Not_Licensed_Module_Message, Opened.Message)
    End Sub

    <Fact>
    Public Sub ConsignmentWasteReportFollowsRunFormsInDialog()
        Setting("RunFormsInDialog", "true")

        Dim Opened = Click(New frmProductionPanel, "btnProduction_ConsignmentWasteReport").Single

        Assert.Equal("Reporting.frmConsignment_Waste" & UserTitle, Opened.Title)
        Assert.True(Opened.Modal)
    End Sub

    <Fact>
    Public Sub ForecastingOpenedModelessStaysOpen()
        ' Opened with RunFormsInDialog unset, Forecasting must be modeless.
        Dim Opened = Click(New frmBespoke_Staples, "btnForecasting").Single

        Assert.Equal("Standalone_Forecasting.frmMain" & UserTitle, Opened.Title)
        Assert.False(Opened.Modal)
    End Sub
End Class

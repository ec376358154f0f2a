Imports Consus_Common

Public Class CommonTests
    Public Sub New()
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub SettingGivesTheStoredValueElseTheDefaultAsText()
        Setting("RunFormsInDialog", "true")
        Assert.Equal("true", Settings.Setting("RunFormsInDialog", False))
        Assert.Equal("False", Settings.Setting("Bespoke_Drarivik", False))
    End Sub
End Class

' Stand-in for Country_and_Region_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Country_and_Region_Maintenance

    Public Class frmCountries
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmRegions
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

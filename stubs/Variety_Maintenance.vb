' Stand-in for Variety_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Variety_Maintenance

    Public Class frmVarieties
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

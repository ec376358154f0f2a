' Stand-in for Postive_Release_KeyChecks_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Postive_Release_KeyChecks_Maintenance

    Public Class frmPositive_Release_KeyChecks
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Label_Room_Checks, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Label_Room_Checks

    Public Class frmLabel_Room_Checks
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

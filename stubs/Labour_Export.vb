' Stand-in for Labour_Export, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Labour_Export

    Public Class frmLabour_Export
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

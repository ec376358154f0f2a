' Stand-in for Production_Line_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Production_Line_Maintenance

    Public Class frmProduction_Lines
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

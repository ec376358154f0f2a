' Stand-in for Product_Specification, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Product_Specification

    Public Class frmSpecifications
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

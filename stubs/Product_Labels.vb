' Stand-in for Product_Labels, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Product_Labels

    Public Class frmProduct_Labels
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

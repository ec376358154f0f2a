' Stand-in for Product_Label_Check, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Product_Label_Check

    Public Class frmProduct_Label_Check
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

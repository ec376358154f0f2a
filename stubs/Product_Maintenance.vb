' Stand-in for Product_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Product_Maintenance

    Public Class frmPackaging_Products
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmProducts
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmProducts_EDI
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for QA_Product_Checks, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.QA_Product_Checks

    Public Class frmQAChecks
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmQAProductItemTemplate
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

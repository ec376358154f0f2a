' Stand-in for QA_Check_Items_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.QA_Check_Items_Maintenance

    Public Class frmQA_Check_Types
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmQA_Footers
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

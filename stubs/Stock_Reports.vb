' Stand-in for Stock_Reports, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Stock_Reports

    Public Class frmStock_Report
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmStock_Useage_Allocation
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

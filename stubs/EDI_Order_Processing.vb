' Stand-in for EDI_Order_Processing, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.EDI_Order_Processing

    Public Class frmEDI_Orders
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

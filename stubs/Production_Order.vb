' Stand-in for Production_Order, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Production_Order

    Public Class frmOrders
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Consignments, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Consignments

    Public Class frmConsignment_Price_Schedule_Overview
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmConsignments
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Consignment_Receipts, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Consignment_Receipts

    Public Class frmConsignments
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallet_Details_Change
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

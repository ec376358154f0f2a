' Stand-in for Stock_Adjustments, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Stock_Adjustments

    Public Class frmBookedInDateAdjustment
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmCustomer_Returns
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallet_Quantity_Transfer
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Sub Show(CurrentUser As Consus_Common.User, TouchScreen As Boolean)
            Open(Nothing, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(CurrentUser As Consus_Common.User, TouchScreen As Boolean) As DialogResult
            Return Open(Nothing, CurrentUser, True)
        End Function
    End Class

    Public Class frmStock_Write_Off
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

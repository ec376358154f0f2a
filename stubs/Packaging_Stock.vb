' Stand-in for Packaging_Stock, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Packaging_Stock

    Public Class frmPackaging_Reports
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPackaging_Stock
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Function ShowDialog(Owner As IWin32Window, CurrentUser As Consus_Common.User, TouchScreen As Boolean) As DialogResult
            Return Open(Owner, CurrentUser, True)
        End Function
    End Class

End Namespace

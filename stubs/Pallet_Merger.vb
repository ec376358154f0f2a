' Stand-in for Pallet_Merger, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Pallet_Merger

    Public Class frmPallets
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Sub Show(Owner As IWin32Window, CurrentUser As Consus_Common.User, TouchScreen As Boolean)
            Open(Owner, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(Owner As IWin32Window, CurrentUser As Consus_Common.User, TouchScreen As Boolean) As DialogResult
            Return Open(Owner, CurrentUser, True)
        End Function
    End Class

End Namespace

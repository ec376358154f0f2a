' Stand-in for Positive_Release, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Positive_Release

    Public Class frmPallet_Selection
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Function ShowDialog(Owner As IWin32Window, CurrentUser As Consus_Common.User, TouchScreen As Boolean) As DialogResult
            Return Open(Owner, CurrentUser, True)
        End Function
    End Class

End Namespace

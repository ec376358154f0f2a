' Stand-in for Labour_Export, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Labour_Export

    Public Class frmLabour_Export
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Sub Show(CurrentUser As Consus_Common.User, Owner As Form)
            Open(Owner, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(CurrentUser As Consus_Common.User, Owner As Form) As DialogResult
            Return Open(Owner, CurrentUser, True)
        End Function
    End Class

End Namespace

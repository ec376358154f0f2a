' Stand-in for Field_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Field_Maintenance

    Public Class frmFields
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Sub Show(CurrentUser As Consus_Common.User, Supplier As Consus_Common.Supplier)
            Open(Nothing, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(CurrentUser As Consus_Common.User, Supplier As Consus_Common.Supplier) As DialogResult
            Return Open(Nothing, CurrentUser, True)
        End Function
    End Class

End Namespace

' Stand-in for Production_Touchscreen, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Production_Touchscreen

    Public Class frmOrders
        Inherits Global.Eldadex.Suite_Program

        Public Enum SourceProgram
            MainProgram
        End Enum

        Public Overloads Sub Show(Owner As IWin32Window, CurrentUser As Consus_Common.User, Source As SourceProgram)
            Open(Owner, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(Owner As IWin32Window, CurrentUser As Consus_Common.User, Source As SourceProgram) As DialogResult
            Return Open(Owner, CurrentUser, True)
        End Function
    End Class

End Namespace

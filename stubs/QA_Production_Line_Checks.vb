' Stand-in for QA_Production_Line_Checks, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.QA_Production_Line_Checks

    Public Class frmQA_Production_Line_StartUp_Checks
        Inherits Global.Eldadex.Suite_Program

        Public Overloads Sub Show(Owner As IWin32Window, CurrentUser As Consus_Common.User, ProductionLine As Object)
            Open(Owner, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(Owner As IWin32Window, CurrentUser As Consus_Common.User, ProductionLine As Object, StartState As FormWindowState) As DialogResult
            Return Open(Owner, CurrentUser, True)
        End Function
    End Class

End Namespace

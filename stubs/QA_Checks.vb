' Stand-in for QA_Checks, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.QA_Checks

    Public Class frmCheck_Answer_Header
        Inherits Global.Eldadex.Suite_Program

        Public Enum emQAType
            Forms
        End Enum

        Public Overloads Sub Show(CurrentUser As Consus_Common.User, QAType As emQAType)
            Open(Nothing, CurrentUser, False)
        End Sub

        Public Overloads Function ShowDialog(CurrentUser As Consus_Common.User, QAType As emQAType) As DialogResult
            Return Open(Nothing, CurrentUser, True)
        End Function
    End Class

    Public Class frmQA_Amber_Status_Override
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmQA_Template_Header
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

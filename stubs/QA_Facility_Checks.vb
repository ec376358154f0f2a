' Stand-in for QA_Facility_Checks, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.QA_Facility_Checks

    Public Class frmQA_Facility_Checks
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Loading_Display, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Loading_Display

    Public Class frmLoading_Bay_Office
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmLoading_Bay_Postings
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmLoading_Bays
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

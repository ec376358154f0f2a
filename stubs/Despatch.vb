' Stand-in for Despatch, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Despatch

    Public Class frmDespatch_POD
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmDespatch_POD_Rejection_Reasons
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmDespatch_Questions
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmDespatches
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmHaulier_Manifests
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPreDespatch_Header
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Traceability, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Traceability

    Public Class frmPallet_Temperature_Alerts
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmTraceability
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmTraceabilityFooters
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Standalone_Forecasting, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Standalone_Forecasting

    Public Class frmExcel_Orders
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmMain
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

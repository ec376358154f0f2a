' Stand-in for Forecasting, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Forecasting

    Public Class frmForecasting_Packaging
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmForecasting_Product
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

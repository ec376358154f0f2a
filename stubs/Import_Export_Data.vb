' Stand-in for Import_Export_Data, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Import_Export_Data

    Public Class frmMain
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Tray_Pallet_Stock_Maintenance, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Tray_Pallet_Stock_Maintenance

    Public Class frmTray_Pallet_Stock_Maintenance
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

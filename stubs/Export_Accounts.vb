' Stand-in for Export_Accounts, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Export_Accounts

    Public Class frmExportPOD
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmFieldLabour_Crops
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmFieldLabour_Export
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmFieldLabour_Labour
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmFieldLabour_Rigs
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmFieldLabour_Tasks
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmMenu
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Pallet_Movements, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Pallet_Movements

    Public Class frmPallet_BookIn
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallet_Class
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallet_Despatch_Header
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallet_Remove_From_Despatch
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallet_Split
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPallets
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

' Stand-in for Reporting, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Reporting

    Public Class frmConsignment_Waste
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmConsignments
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmDespatch_Depot
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmDespatch_Field_Source
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmDespatch_Source
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmGrading
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPackaging_Waste
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmProduction
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmProductionYield
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmPurchases
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmSales
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

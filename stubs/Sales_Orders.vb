' Stand-in for Sales_Orders, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Sales_Orders

    Public Class frmProduct_Date_Codes
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmSalesOrders
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmSalesOrders_BulkEntry
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmSales_Price_Schedule_Overview
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

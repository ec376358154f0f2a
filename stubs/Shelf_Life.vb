' Stand-in for Shelf_Life, a program of the suite that is not in this repository: each form only shows a
' window that names the program and the user it was handed (see Suite_Program).

Namespace Global.Shelf_Life

    Public Class frmShelf_Life
        Inherits Global.Eldadex.Suite_Program
    End Class

    Public Class frmShelf_Life_Required_Headers
        Inherits Global.Eldadex.Suite_Program
    End Class

End Namespace

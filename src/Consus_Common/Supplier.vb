Namespace Global.Consus_Common

    ''' <summary>A supplier, handed to programs that can be opened for one.</summary>
    Public Class Supplier
    End Class

End Namespace

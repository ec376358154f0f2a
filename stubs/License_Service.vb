' Stand-in for the suite's licence service, which is not in this repository and can't be had. It
' always refuses, so the program runs with no licensed modules.

Namespace Global.License_Service

    Public Class LicenseServer

        ''' <summary>The modules licensed to LicensedTo; the stand-in refuses every request.</summary>
        Public Shared Function Modules(LicensedTo As String) As Dictionary(Of Guid, String)
            Throw New UnauthorizedAccessException("The licence service refused the request.")
        End Function
    End Class

End Namespace

Namespace Global.Consus_Common

    ''' <summary>The modules of the active licence, as the licence service grants them.</summary>
    Public Class Licensed_Modules
        Public Const Not_Licensed_Module_Message As String = "This module is not included in your licence. Please contact support to add it."
        Private Shared _ActiveLicense As License

        Public Class License
            ''' <summary>Module id to module name.</summary>
            Public Property Modules As New Dictionary(Of Guid, String)
        End Class

        ''' <summary>The licence granted to the LicensedTo setting; where the service refuses, a licence with no modules.</summary>
        Public Shared ReadOnly Property ActiveLicense As License
            Get
                If _ActiveLicense Is Nothing Then
                    Dim Granted As New License
                    Try
                        Granted.Modules = License_Service.LicenseServer.Modules(Settings.Setting("LicensedTo", False))
                    Catch ex As UnauthorizedAccessException
                        ' Refused: the licence keeps no modules.
                    End Try
                    _ActiveLicense = Granted
                End If
                Return _ActiveLicense
            End Get
        End Property

        Public Shared ReadOnly Property TouchScreen As Boolean
            Get
                Return ActiveLicense.Modules.ContainsValue("Touch Screen")
            End Get
        End Property
    End Class

End Namespace

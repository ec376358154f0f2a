Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Strings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Consus.Strings", GetType(Strings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ConfirmExitBody() As String
            Get
                Return ResourceManager.GetString("ConfirmExitBody", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConfirmExitCaption() As String
            Get
                Return ResourceManager.GetString("ConfirmExitCaption", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DisabledAccount() As String
            Get
                Return ResourceManager.GetString("DisabledAccount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Error_Title() As String
            Get
                Return ResourceManager.GetString("Error_Title", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvalidDetails() As String
            Get
                Return ResourceManager.GetString("InvalidDetails", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvalidVersion() As String
            Get
                Return ResourceManager.GetString("InvalidVersion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LogonCredentialError() As String
            Get
                Return ResourceManager.GetString("LogonCredentialError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoLicense() As String
            Get
                Return ResourceManager.GetString("NoLicense", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoLicense_Title() As String
            Get
                Return ResourceManager.GetString("NoLicense_Title", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OldApplicationVersion() As String
            Get
                Return ResourceManager.GetString("OldApplicationVersion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OldApplicationVersionAdmin() As String
            Get
                Return ResourceManager.GetString("OldApplicationVersionAdmin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OldDatabaseVersion() As String
            Get
                Return ResourceManager.GetString("OldDatabaseVersion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OldDatabaseVersionAdmin() As String
            Get
                Return ResourceManager.GetString("OldDatabaseVersionAdmin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProgramUnavailable() As String
            Get
                Return ResourceManager.GetString("ProgramUnavailable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProgramUnavailableCaption() As String
            Get
                Return ResourceManager.GetString("ProgramUnavailableCaption", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RebuildIndexs() As String
            Get
                Return ResourceManager.GetString("RebuildIndexs", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RebuildIndexs_Caption() As String
            Get
                Return ResourceManager.GetString("RebuildIndexs_Caption", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RebuildIndexsComplete() As String
            Get
                Return ResourceManager.GetString("RebuildIndexsComplete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RebuildIndexsComplete_Caption() As String
            Get
                Return ResourceManager.GetString("RebuildIndexsComplete_Caption", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Dashboard_Strings
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Consus.Dashboard_Strings", GetType(Dashboard_Strings).Assembly)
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
        
        Friend Shared ReadOnly Property Complete() As String
            Get
                Return ResourceManager.GetString("Complete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consignments_7_Days() As String
            Get
                Return ResourceManager.GetString("Consignments_7_Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Consignments_Today() As String
            Get
                Return ResourceManager.GetString("Consignments_Today", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Costings() As String
            Get
                Return ResourceManager.GetString("Costings", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Costings_DaysSinceLastCosted() As String
            Get
                Return ResourceManager.GetString("Costings_DaysSinceLastCosted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Costings_LastCosted() As String
            Get
                Return ResourceManager.GetString("Costings_LastCosted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CurrectDate() As String
            Get
                Return ResourceManager.GetString("CurrectDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property HR_Active() As String
            Get
                Return ResourceManager.GetString("HR_Active", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property HR_OnSite() As String
            Get
                Return ResourceManager.GetString("HR_OnSite", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property HR_People() As String
            Get
                Return ResourceManager.GetString("HR_People", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Open() As String
            Get
                Return ResourceManager.GetString("Open", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Production_7_Days() As String
            Get
                Return ResourceManager.GetString("Production_7_Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Production_Today() As String
            Get
                Return ResourceManager.GetString("Production_Today", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QA_7_Days() As String
            Get
                Return ResourceManager.GetString("QA_7_Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QA_Amber() As String
            Get
                Return ResourceManager.GetString("QA_Amber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QA_Green() As String
            Get
                Return ResourceManager.GetString("QA_Green", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QA_Red() As String
            Get
                Return ResourceManager.GetString("QA_Red", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QA_Today() As String
            Get
                Return ResourceManager.GetString("QA_Today", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SalesHeader_7_Days() As String
            Get
                Return ResourceManager.GetString("SalesHeader_7_Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SalesHeader_Today() As String
            Get
                Return ResourceManager.GetString("SalesHeader_Today", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stock_OldStock() As String
            Get
                Return ResourceManager.GetString("Stock_OldStock", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stock_OnStock() As String
            Get
                Return ResourceManager.GetString("Stock_OnStock", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stock_OnStock_Finished() As String
            Get
                Return ResourceManager.GetString("Stock_OnStock_Finished", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stock_OnStock_Finished_Old() As String
            Get
                Return ResourceManager.GetString("Stock_OnStock_Finished_Old", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stock_OnStock_Raw() As String
            Get
                Return ResourceManager.GetString("Stock_OnStock_Raw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stock_OnStock_Raw_Old() As String
            Get
                Return ResourceManager.GetString("Stock_OnStock_Raw_Old", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Users() As String
            Get
                Return ResourceManager.GetString("Users", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Users_Active() As String
            Get
                Return ResourceManager.GetString("Users_Active", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Users_LoggedIn_7_Days() As String
            Get
                Return ResourceManager.GetString("Users_LoggedIn_7_Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Users_LoggedIn_Today() As String
            Get
                Return ResourceManager.GetString("Users_LoggedIn_Today", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

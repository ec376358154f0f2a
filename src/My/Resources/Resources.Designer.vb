Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Consus.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property BillofmaterialsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BillofmaterialsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property blockdevice_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blockdevice_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ColdStore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ColdStore", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ConsignmentsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConsignmentsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ConsignmentsrecieptsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConsignmentsrecieptsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Consus_267_X_101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Consus 267 X 101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Consus100x100IconPNG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Consus100x100IconPNG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Consus200x50FullLogoPNG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Consus200x50FullLogoPNG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CustomersPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CustomersPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_cross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete_cross", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property denybeep1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("denybeep1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DispatchesPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DispatchesPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property EntryPNG8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EntryPNG8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FarmingPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FarmingPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FieldsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FieldsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GreenLight_Left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreenLight_Left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GreenLight_Right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreenLight_Right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GreenTick() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreenTick", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GroupsNEWPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GroupsNEWPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GroupsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GroupsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LorrieNew2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LorrieNew2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Merge32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Merge32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OrangeLight_Left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OrangeLight_Left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OrangeLight_Right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OrangeLight_Right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pallet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pallet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pallet_Shadow_26px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pallet_Shadow_26px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PalletePNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PalletePNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PalletNew24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PalletNew24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PallettypePNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PallettypePNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PlotsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PlotsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property printpreview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printpreview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductionPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductionPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Purchase_2PNG8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Purchase_2PNG8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PurchaseNEWPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PurchaseNEWPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PurchasePNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PurchasePNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RedLight_Left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RedLight_Left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RedLight_Right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RedLight_Right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RP_Logo_H100px_Black() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RP Logo H100px Black", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RP_Logo_H300px_Black() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RP Logo H300px Black", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RP_Logo_H300px_White() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RP Logo H300px White", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RPP_Logo2014_150px_Trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RPP-Logo2014_150px_Trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RPP_Logo2014_200px_Trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RPP_Logo2014_200px_Trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RPP_Long() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RPP_Long", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Sales() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sales", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SalesordersPNG8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SalesordersPNG8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Save_Grey_16X16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Save_Grey_16X16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property save_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SC_LogIn() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SC_LogIn", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Search", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Settingsbutton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Settingsbutton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SettingsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SettingsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Split32w() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Split32w", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property StockPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("StockPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property StockreportsPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("StockreportsPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SuppliersPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SuppliersPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property swoosh() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("swoosh", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property system_settings1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("system_settings1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property system_settings2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("system_settings2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TouchscreensimPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TouchscreensimPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Tray() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tray", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TrayPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TrayPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property User() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("User", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property user_manage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_manage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VarietiesPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VarietiesPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Vehicle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vehicle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property VehiclePNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VehiclePNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property YieldreportPNG24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YieldreportPNG24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("T3GoldTweak.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property CARLETON() As String
            Get
                Return ResourceManager.GetString("CARLETON", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DefaultConfig() As String
            Get
                Return ResourceManager.GetString("DefaultConfig", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property document_open16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_open16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property document_save_as16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("document_save_as16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property edit_redo16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit_redo16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property edit_undo16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit_undo16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property emblem_system16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emblem_system16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property font_x_generic16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("font_x_generic16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_indent_less16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_indent_less16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_indent_more16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_indent_more16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_justify_center16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_justify_center16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_justify_fill16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_justify_fill16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_justify_left16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_justify_left16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_justify_right16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_justify_right16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_text_bold16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_text_bold16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_text_italic16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_text_italic16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_text_strikethrough16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_text_strikethrough16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property format_text_underline16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("format_text_underline16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HelpText() As String
            Get
                Return ResourceManager.GetString("HelpText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property HelpTextNew() As String
            Get
                Return ResourceManager.GetString("HelpTextNew", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Inventory() As String
            Get
                Return ResourceManager.GetString("Inventory", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property InventoryMinimalist() As String
            Get
                Return ResourceManager.GetString("InventoryMinimalist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property InventoryNoItemsWeaponNames() As String
            Get
                Return ResourceManager.GetString("InventoryNoItemsWeaponNames", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Minimalist() As String
            Get
                Return ResourceManager.GetString("Minimalist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property oldthief_font() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("oldthief_font", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property oldthief_script() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("oldthief_script", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property PARCM___() As String
            Get
                Return ResourceManager.GetString("PARCM___", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Quotes() As String
            Get
                Return ResourceManager.GetString("Quotes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QuotesMinimalist() As String
            Get
                Return ResourceManager.GetString("QuotesMinimalist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QuotesNew() As String
            Get
                Return ResourceManager.GetString("QuotesNew", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STEVE() As String
            Get
                Return ResourceManager.GetString("STEVE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property system_log_out16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("system_log_out16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3Camera() As String
            Get
                Return ResourceManager.GetString("T3Camera", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property T3CameraMinimalist() As String
            Get
                Return ResourceManager.GetString("T3CameraMinimalist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property T3CameraNew() As String
            Get
                Return ResourceManager.GetString("T3CameraNew", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UI() As String
            Get
                Return ResourceManager.GetString("UI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UINoLoot() As String
            Get
                Return ResourceManager.GetString("UINoLoot", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UINoNothing() As String
            Get
                Return ResourceManager.GetString("UINoNothing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UINoNothingLoot() As String
            Get
                Return ResourceManager.GetString("UINoNothingLoot", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

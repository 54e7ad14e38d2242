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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CcEncoder.Resources", GetType(Resources).Assembly)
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
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property e_copy_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("e_copy.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property e_cut_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("e_cut.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property e_paste_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("e_paste.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property e_redo_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("e_redo.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property e_undo_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("e_undo.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property encryption() As String
            Get
                Return ResourceManager.GetString("encryption", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f_open_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f_open.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f_print_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f_print.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f_printpreview_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f_printpreview.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f_refresh_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f_refresh.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f_save_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f_save.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property h_index_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("h_index.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_copy_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_copy.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_cut_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_cut.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_new_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_new.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_open_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_open.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_paste_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_paste.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_print_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_print.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property t_save_Image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t_save.Image", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

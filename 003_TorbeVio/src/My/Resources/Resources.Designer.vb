Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TorbeVio.Resources", GetType(Resources).Assembly)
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
        '''  The minimise button (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The minimise button under the mouse (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property m2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m2", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The minimise button pressed (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property m3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m3", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The close button (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property x() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The close button under the mouse (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property x2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x2", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The close button pressed (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property x3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x3", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example Welcome background (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property welcome() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("welcome", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example License background with a licence (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property license_yes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("license_yes", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example License background without a licence (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property license_not() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("license_not", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example Installation background (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property installation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installation", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example Confirmation background (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property comfirmation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comfirmation", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example Installing background (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property installing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installing", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
        
        '''<summary>
        '''  The example Finish background (a blank placeholder of its own colour).
        '''</summary>
        Friend ReadOnly Property finish() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finish", resourceCulture)
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
    End Module
End Namespace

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
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MiveNex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property tvban008() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tvban008"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property speckles() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("speckles"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property episodes() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("episodes"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property series() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("series"), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property description() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("description"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

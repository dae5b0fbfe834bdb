Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TaltaNix.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property alwaysontopform() As String
            Get
                Return ResourceManager.GetString("alwaysontopform", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property benchmark() As String
            Get
                Return ResourceManager.GetString("benchmark", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cleaner() As String
            Get
                Return ResourceManager.GetString("cleaner", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property closeallbutthis() As String
            Get
                Return ResourceManager.GetString("closeallbutthis", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property computerinfo() As String
            Get
                Return ResourceManager.GetString("computerinfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property createcensorform() As String
            Get
                Return ResourceManager.GetString("createcensorform", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property drives() As String
            Get
                Return ResourceManager.GetString("drives", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property getcode() As String
            Get
                Return ResourceManager.GetString("getcode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property shortcut() As String
            Get
                Return ResourceManager.GetString("shortcut", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sizeablepanel() As String
            Get
                Return ResourceManager.GetString("sizeablepanel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TTS() As String
            Get
                Return ResourceManager.GetString("TTS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property videocontroller() As String
            Get
                Return ResourceManager.GetString("videocontroller", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Global_AlnoTec.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property icons8_close_window_96px_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_close_window_96px_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logoOnly() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logoOnly"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngaaa_com_5408938() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pngaaa_com_5408938"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

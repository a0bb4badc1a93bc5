Namespace My.Resources

    'This class was generated in the style of the StronglyTypedResourceBuilder from Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("VelveZa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property n_pant_transpav2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("n_pant_transpav2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

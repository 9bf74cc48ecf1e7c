'------------------------------------------------------------------------------
' Strongly typed access to My Project/Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Phoenix_Windows_Customizer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Phoenix_Customizer_Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Phoenix_Customizer_Logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property activation_update_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("activation_update_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info_icon_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info_icon_blue"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WeldaNor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Blocked() As String
            Get
                Return ResourceManager.GetString("Blocked")
            End Get
        End Property

        Friend ReadOnly Property Favorite() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Favorite"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Favorite_Edit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Favorite_Edit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DOOMNEW1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DOOMNEW1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DOOMPAGE1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DOOMPAGE1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SettingsEdit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SettingsEdit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zoom_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zoom_icon"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Error() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Error"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace

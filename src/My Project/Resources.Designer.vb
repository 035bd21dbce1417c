'------------------------------------------------------------------------------
' Strongly typed resources of My Project/Resources.resx (blank placeholder images).
'------------------------------------------------------------------------------
Namespace My.Resources
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Valredex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property WT2() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("WT2"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property playnn() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("playnn"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

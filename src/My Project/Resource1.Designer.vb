'------------------------------------------------------------------------------
' Strongly typed resources of My Project/Resource1.resx (blank placeholder images).
'------------------------------------------------------------------------------
Namespace My.Resources
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resource1
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Valredex.Resource1", GetType(Resource1).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property R64() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("R64"), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace

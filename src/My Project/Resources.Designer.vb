Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("_7CMenuEditor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property kmenuedit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kmenuedit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tile() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tile"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    ''' <summary>
    ''' The project's own resources (My Project/Resources.resx), read as My.Resources.Resources.X.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DalveLin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property arrowDown1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrowDown1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minus() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minus"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property plus() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("plus"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    'Strongly typed access to My Project\Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ElveZo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ProgressBar1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ProgressBar1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

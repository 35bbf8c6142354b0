Namespace My.Resources

    ' The images of Resources.resx: the start and stop buttons of the tabs.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("autoscanner.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property start() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _stop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    ''' <summary>
    ''' The images of My/Resources.resx, read by the resource manager of TelroFen.Resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TelroFen.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property edit_form() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit_form"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Police_Car() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Police_Car"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

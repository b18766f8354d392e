Namespace My.Resources

    'Strongly typed access to My Project\Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Futurenow.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        'The picture shown at the top of Form1.
        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

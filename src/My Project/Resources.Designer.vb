Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx, looked up by name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("IE9_Tweaker_Plus.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Donate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Donate"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HMBG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HMBG"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miniLogotitle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miniLogotitle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miniurl() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miniurl"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

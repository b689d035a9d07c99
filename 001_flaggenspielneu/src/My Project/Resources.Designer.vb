Namespace My.Resources

    ''' <summary>
    ''' Reads the images of My Project/Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("flaggen_spiel_neu.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The green cover of every tile.
        ''' </summary>
        Friend ReadOnly Property uni() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("uni"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

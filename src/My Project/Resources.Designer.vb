Namespace My.Resources

    ''' <summary>
    ''' The program's resources (My Project/Resources.resources): the language flags en, de and cz
    ''' of the toolbar buttons, blank placeholders.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZalteVik.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property cz() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cz"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property de() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("de"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property en() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("en"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

' My.Resources: the images that MainForm shows.

Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MfgControl.AdvancedHMI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property black_gear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("black_gear"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ixbeza_LOGO_2015_Fixed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ixbeza_LOGO_2015_Fixed"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources
    'The program's resources (Resources.resx): the logo_2 image shown by PictureBox1 and PictureBox2.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Kryptos.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property logo_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

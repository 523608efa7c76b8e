Namespace My.Resources

    ' The program's images, read from Resources.resx (blank placeholders).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("AlleTec.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property LogoMinistero() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoMinistero"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondoAvvio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondoAvvio"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace

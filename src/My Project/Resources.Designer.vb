Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Friend ReadOnly Property header() As System.Drawing.Bitmap
            Get
                Dim manager As New Global.System.Resources.ResourceManager("BC2Launcher.Resources", GetType(Resources).Assembly)
                Return CType(manager.GetObject("header"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

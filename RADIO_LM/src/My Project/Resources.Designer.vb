Namespace My.Resources
    ''' <summary>
    ''' The images of Resources.resx that the InitialForm and PassError designers show.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property o_0dae52b7e0866d06_4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("o_0dae52b7e0866d06_4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Actions_dialog_close_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_dialog_close_icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

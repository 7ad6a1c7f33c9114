Namespace My.Resources

    ''' <summary>
    ''' The images of the buttons, read from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Zeitabrechnung.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Go() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Go"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PauseHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PauseHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlayHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlayHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RelationshipsHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RelationshipsHS"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

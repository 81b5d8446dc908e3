Namespace My.Resources

    ''' <summary>
    ''' The images of My Project/Resources.resx, read through its ResourceManager.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GTA5_Mod_Creator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property appbar_book_perspective_help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("appbar_book_perspective_help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property appbar_close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("appbar_close"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property appbar_folder_open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("appbar_folder_open"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property appbar_save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("appbar_save"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property appbar_window_minimize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("appbar_window_minimize"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property donate_00() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("donate_00"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

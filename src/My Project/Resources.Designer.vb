Namespace My.Resources

    ''' <summary>
    ''' The bitmaps of Resources.resx, looked up by name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("UserInterfaceAudioFileManager.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DirectoryDoesNotExist() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DirectoryDoesNotExist"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DirectoryExists() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DirectoryExists"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Refresh"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

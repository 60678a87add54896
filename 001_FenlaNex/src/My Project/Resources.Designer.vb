Namespace My.Resources

    ''' <summary>
    ''' A strongly typed resource class for looking up the project's resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("FenlaNex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DiEngineBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DiEngineBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property elrevio_de() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("elrevio_de"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UI_BUTTON_GRAY_T75() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UI_BUTTON_GRAY_T75"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UI_DIALOGBOX_GRAY_T75() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UI_DIALOGBOX_GRAY_T75"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UI_NAMENSBOX_GRAY_T75() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UI_NAMENSBOX_GRAY_T75"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TT1() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TT1")
            End Get
        End Property

        Friend ReadOnly Property TT2() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TT2")
            End Get
        End Property

        Friend ReadOnly Property TT3() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TT3")
            End Get
        End Property

        Friend ReadOnly Property TT4() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TT4")
            End Get
        End Property

        Friend ReadOnly Property TT5() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TT5")
            End Get
        End Property

        Friend ReadOnly Property TT6() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TT6")
            End Get
        End Property
    End Module
End Namespace

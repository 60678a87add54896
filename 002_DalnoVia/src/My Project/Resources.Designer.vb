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
                    resourceMan = New Global.System.Resources.ResourceManager("DalnoVia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DalnoVia_CREATOR() As Byte()
            Get
                Return CType(ResourceManager.GetObject("DalnoVia_CREATOR"), Byte())
            End Get
        End Property

        Friend ReadOnly Property elrevio_de() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("elrevio_de"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    ''' <summary>
    ''' The project's images, read from My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("JaldaVia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetImage(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property amazon_s3_icon48() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("amazon_s3_icon48")
            End Get
        End Property

        Friend ReadOnly Property JaldaVia48() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("JaldaVia48")
            End Get
        End Property

        Friend ReadOnly Property OptionsGeneral() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("OptionsGeneral")
            End Get
        End Property

        Friend ReadOnly Property ServiceDown16() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("ServiceDown16")
            End Get
        End Property

        Friend ReadOnly Property ServiceUp16() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("ServiceUp16")
            End Get
        End Property

        Friend ReadOnly Property Wizard() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("Wizard")
            End Get
        End Property
    End Module

End Namespace

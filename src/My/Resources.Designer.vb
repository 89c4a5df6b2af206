Namespace My.Resources

    'The program's images (blank placeholders in Resources\blank.png).
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("sport_analyzer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property up() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("up"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("down"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property no() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("no"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

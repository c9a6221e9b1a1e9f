Namespace My.Resources

    ''' <summary>
    ''' The program's images: the idle (GTX, GRX, GER) and active (TX, RX, ER) lights of the
    ''' status strip, kept in Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObsaRa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property GTX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GTX"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GRX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GRX"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GER"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TX"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RX"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ER"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Namespace My.Resources

    'Stark typisierte Ressourcen aus Resources.resx; die Bilder sind leere Platzhalter.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BiosView.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _201919() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_201919"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bios() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bios"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Software_Install_512() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Software_Install_512"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TopRightBG3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TopRightBG3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

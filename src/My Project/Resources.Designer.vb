Namespace My.Resources

    ''' <summary>
    ''' The program's resources (Resources.resx): the endings tables str101-str116, read through
    ''' ResourceManager, the sound effects and the picture of the test forms.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("LatinNoun.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property imgLATIN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("imgLATIN"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_APPLAUSE01() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_APPLAUSE01")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BEEPUP() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BEEPUP")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BIP06() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BIP06")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BOING01() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BOING01")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BUZZ02() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BUZZ02")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BUZZNEGATIVE() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BUZZNEGATIVE")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_CLICK05() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_CLICK05")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_CLICK09() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_CLICK09")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_DOWNTONE02() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_DOWNTONE02")
            End Get
        End Property
    End Module
End Namespace

Namespace My.Resources

    ''' <summary>
    ''' The project's resources: the default report layouts, written to disk on first use.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CheckPrinter.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Check_A4() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Check_A4"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Check_A5() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Check_A5"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Check_8cm() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Check_8cm"), Byte())
            End Get
        End Property

        Friend ReadOnly Property CheckM_A4() As Byte()
            Get
                Return CType(ResourceManager.GetObject("CheckM_A4"), Byte())
            End Get
        End Property

        Friend ReadOnly Property CheckM_A5() As Byte()
            Get
                Return CType(ResourceManager.GetObject("CheckM_A5"), Byte())
            End Get
        End Property

        Friend ReadOnly Property CheckM_8cm() As Byte()
            Get
                Return CType(ResourceManager.GetObject("CheckM_8cm"), Byte())
            End Get
        End Property

        Friend ReadOnly Property CheckSH_A4() As Byte()
            Get
                Return CType(ResourceManager.GetObject("CheckSH_A4"), Byte())
            End Get
        End Property

        Friend ReadOnly Property CheckSH_A5() As Byte()
            Get
                Return CType(ResourceManager.GetObject("CheckSH_A5"), Byte())
            End Get
        End Property

        Friend ReadOnly Property CheckSH_8cm() As Byte()
            Get
                Return CType(ResourceManager.GetObject("CheckSH_8cm"), Byte())
            End Get
        End Property
    End Module
End Namespace

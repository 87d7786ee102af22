Namespace My.Resources

    ' The pictures of My Project/Resources.resx (blank placeholders, see README).
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("M30StSupervisor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Mostrina_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mostrina_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mostrina_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mostrina_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mostrina_3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mostrina_3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mostrina_4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mostrina_4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mostrina_5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mostrina_5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Supp_Esterno() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Supp_Esterno"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Supp_Interno() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Supp_Interno"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Esterno_no_PCB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Esterno_no_PCB"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trasferimento() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Trasferimento"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lostconnection() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lostconnection"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valderia_header_supervisor_station_M30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("valderia_header_supervisor_station_M30"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace

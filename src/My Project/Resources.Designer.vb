Namespace My.Resources

    ''' <summary>
    ''' The program's images (Resources.resx), read by name from the embedded resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("HYPERCHILL_40.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property logo_seldelio3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_seldelio3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICEP() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICEP"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HLS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HLS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PCW() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PCW"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spain30x20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("spain30x20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property france30x20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("france30x20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GermanFlag_30x15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GermanFlag_30x15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property italian_italy_flag_130_p_56x34() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("italian_italy_flag_130_p_56x34"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property englandflag_30x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("englandflag_30x16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondochillerlungo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondochillerlungo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondo4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondo4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondo5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondo5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondo_chiller_31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondo_chiller_31"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondoperchiller2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondoperchiller2"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace

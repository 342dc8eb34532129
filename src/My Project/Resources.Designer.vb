Namespace My.Resources

    'Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WebradioS.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Gelber_Pfeil_Zeigt_Nach_Links() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gelber_Pfeil_Zeigt_Nach_Links"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PaypalSpende() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PaypalSpende"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pfeil_links_oben() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pfeil_links_oben"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pfeil_rechts_unten() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pfeil_rechts_unten"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_102_2_Radio_essen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_102_2_Radio_essen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_1Live() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_1Live"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_89_0_RTL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_89_0_RTL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Charivari_fm_98() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Charivari_fm_98"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_DanceTIME_FM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_DanceTIME_FM"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_ENERGY_90s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_ENERGY_90s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Elektroradio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Elektroradio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Emsvechtewelle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Emsvechtewelle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_FFN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_FFN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_FantasticRadio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_FantasticRadio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Gong_106_9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Gong_106_9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Gong_97_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Gong_97_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Hamburg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Hamburg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Hotmix_Radio_Dance() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Hotmix_Radio_Dance"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Hotmix_Radio_Funky() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Hotmix_Radio_Funky"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_KRONEHIT_Greatest_Hits() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_KRONEHIT_Greatest_Hits"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_KroneHit_90s_Dance() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_KroneHit_90s_Dance"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Life_Radio_Tirol() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Life_Radio_Tirol"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Lifelandsstation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Lifelandsstation"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Limit_FM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Limit_FM"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_MDR_JUMP() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_MDR_JUMP"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_NDR1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_NDR1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_N_JOY() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_N_JOY"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_RADIO_fresh80s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_RADIO_fresh80s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_RSD_Radio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_RSD_Radio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Rock_Antenne() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Rock_Antenne"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_TechnoBaseFM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_TechnoBaseFM"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_TopHit_Radio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_TopHit_Radio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_Wunschradio_FM_Dance() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_Wunschradio_FM_Dance"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_YOU_FM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_YOU_FM"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Web_Radio_laut_fm_just90s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Web_Radio_laut_fm_just90s"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

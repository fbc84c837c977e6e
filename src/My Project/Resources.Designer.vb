Namespace My.Resources

    ' Strongly typed access to My Project\Resources.resx: the messages, the status texts and the images.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EasyZ204.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Aggiornamento() As String
            Get
                Return ResourceManager.GetString("Aggiornamento", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property avvertimentoRestart() As String
            Get
                Return ResourceManager.GetString("avvertimentoRestart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CambioParModbus() As String
            Get
                Return ResourceManager.GetString("CambioParModbus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConnessoaZ() As String
            Get
                Return ResourceManager.GetString("ConnessoaZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFile() As String
            Get
                Return ResourceManager.GetString("ErrLoadFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFileDef() As String
            Get
                Return ResourceManager.GetString("ErrLoadFileDef", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrSaveFile() As String
            Get
                Return ResourceManager.GetString("ErrSaveFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FinePrg() As String
            Get
                Return ResourceManager.GetString("FinePrg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HelpFile() As String
            Get
                Return ResourceManager.GetString("HelpFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property impostaAddrModbus1() As String
            Get
                Return ResourceManager.GetString("impostaAddrModbus1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NonConnessoaZ() As String
            Get
                Return ResourceManager.GetString("NonConnessoaZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NonTrovatoZ() As String
            Get
                Return ResourceManager.GetString("NonTrovatoZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property nuovaVersione() As String
            Get
                Return ResourceManager.GetString("nuovaVersione", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReadErr() As String
            Get
                Return ResourceManager.GetString("ReadErr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReadOk() As String
            Get
                Return ResourceManager.GetString("ReadOk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelLoadFile() As String
            Get
                Return ResourceManager.GetString("SelLoadFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelSaveFile() As String
            Get
                Return ResourceManager.GetString("SelSaveFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SendErr() As String
            Get
                Return ResourceManager.GetString("SendErr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SendOk() As String
            Get
                Return ResourceManager.GetString("SendOk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StConnesso() As String
            Get
                Return ResourceManager.GetString("StConnesso", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StNonConnesso() As String
            Get
                Return ResourceManager.GetString("StNonConnesso", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property versioneAggiornata() As String
            Get
                Return ResourceManager.GetString("versioneAggiornata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WorkDir() As String
            Get
                Return ResourceManager.GetString("WorkDir", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Sfondo_Easy_New2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sfondo_Easy_New2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apri_conf_trasp_z() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri_conf_trasp_z", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apri_da_file_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri_da_file_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apri_da_z_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri_da_z_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property avanti3_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("avanti3_trasp_ok", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property collegamento_Z_new() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("collegamento_Z_new", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deviatore_giu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("deviatore_giu", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deviatore_su() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("deviatore_su", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dip_generic_off() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dip_generic_off", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dip_generic_on() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dip_generic_on", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property home() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("home", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property indietro3_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("indietro3_trasp_ok", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property invia_a_Z_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("invia_a_Z_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property invia_a_z_multipli_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("invia_a_z_multipli_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property modifica_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("modifica_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new_conf_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("new_conf_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property offline_trasp_Z() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("offline_trasp_Z", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property prova_conf_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("prova_conf_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ricerca_auto_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ricerca_auto_trasp_ok", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ricerca_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ricerca_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property salva_su_file_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("salva_su_file_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_trasp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property torna_menu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("torna_menu", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace

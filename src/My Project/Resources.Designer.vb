Namespace My.Resources

    'Risorse del programma (My Project\Resources.resx): una proprieta' per risorsa.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EasyMyALARM.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property AccessoRubricaFallito() As String
            Get
                Return ResourceManager.GetString("AccessoRubricaFallito", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property avvertimentoRestart() As String
            Get
                Return ResourceManager.GetString("avvertimentoRestart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BetterUpgrade() As String
            Get
                Return ResourceManager.GetString("BetterUpgrade", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CambioParModbus() As String
            Get
                Return ResourceManager.GetString("CambioParModbus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast0() As String
            Get
                Return ResourceManager.GetString("CmdFast0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast1() As String
            Get
                Return ResourceManager.GetString("CmdFast1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast10() As String
            Get
                Return ResourceManager.GetString("CmdFast10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast17() As String
            Get
                Return ResourceManager.GetString("CmdFast17", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast21() As String
            Get
                Return ResourceManager.GetString("CmdFast21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast23() As String
            Get
                Return ResourceManager.GetString("CmdFast23", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast24() As String
            Get
                Return ResourceManager.GetString("CmdFast24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast25() As String
            Get
                Return ResourceManager.GetString("CmdFast25", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast26() As String
            Get
                Return ResourceManager.GetString("CmdFast26", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast27() As String
            Get
                Return ResourceManager.GetString("CmdFast27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast3() As String
            Get
                Return ResourceManager.GetString("CmdFast3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast31() As String
            Get
                Return ResourceManager.GetString("CmdFast31", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast32() As String
            Get
                Return ResourceManager.GetString("CmdFast32", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast36() As String
            Get
                Return ResourceManager.GetString("CmdFast36", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast40() As String
            Get
                Return ResourceManager.GetString("CmdFast40", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast41() As String
            Get
                Return ResourceManager.GetString("CmdFast41", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast43() As String
            Get
                Return ResourceManager.GetString("CmdFast43", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast44() As String
            Get
                Return ResourceManager.GetString("CmdFast44", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast45() As String
            Get
                Return ResourceManager.GetString("CmdFast45", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast46() As String
            Get
                Return ResourceManager.GetString("CmdFast46", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast47() As String
            Get
                Return ResourceManager.GetString("CmdFast47", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast48() As String
            Get
                Return ResourceManager.GetString("CmdFast48", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast49() As String
            Get
                Return ResourceManager.GetString("CmdFast49", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast5() As String
            Get
                Return ResourceManager.GetString("CmdFast5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast50() As String
            Get
                Return ResourceManager.GetString("CmdFast50", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast51() As String
            Get
                Return ResourceManager.GetString("CmdFast51", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast52() As String
            Get
                Return ResourceManager.GetString("CmdFast52", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast7() As String
            Get
                Return ResourceManager.GetString("CmdFast7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CmdFast9() As String
            Get
                Return ResourceManager.GetString("CmdFast9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Default_ini_avanzata() As String
            Get
                Return ResourceManager.GetString("Default_ini_avanzata", resourceCulture)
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

        Friend ReadOnly Property ImportWarn() As String
            Get
                Return ResourceManager.GetString("ImportWarn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IN_Aperto() As String
            Get
                Return ResourceManager.GetString("IN_Aperto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IN_Chiuso() As String
            Get
                Return ResourceManager.GetString("IN_Chiuso", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NonTrovatoZ() As String
            Get
                Return ResourceManager.GetString("NonTrovatoZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property noRubricaOffline() As String
            Get
                Return ResourceManager.GetString("noRubricaOffline", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NuovoValore() As String
            Get
                Return ResourceManager.GetString("NuovoValore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OperazioneEseguita() As String
            Get
                Return ResourceManager.GetString("OperazioneEseguita", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OUT_Aperto() As String
            Get
                Return ResourceManager.GetString("OUT_Aperto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OUT_Chiuso() As String
            Get
                Return ResourceManager.GetString("OUT_Chiuso", resourceCulture)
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

        Friend ReadOnly Property rubricaAggiornata() As String
            Get
                Return ResourceManager.GetString("rubricaAggiornata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RubricaCancellata() As String
            Get
                Return ResourceManager.GetString("RubricaCancellata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RubricaExportFail() As String
            Get
                Return ResourceManager.GetString("RubricaExportFail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RubricaExportSuccess() As String
            Get
                Return ResourceManager.GetString("RubricaExportSuccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RubricaImportFail() As String
            Get
                Return ResourceManager.GetString("RubricaImportFail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RubricaImportSuccess() As String
            Get
                Return ResourceManager.GetString("RubricaImportSuccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RubricaPiena() As String
            Get
                Return ResourceManager.GetString("RubricaPiena", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelExportFile() As String
            Get
                Return ResourceManager.GetString("SelExportFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelezionaLingua() As String
            Get
                Return ResourceManager.GetString("SelezionaLingua", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelImportFile() As String
            Get
                Return ResourceManager.GetString("SelImportFile", resourceCulture)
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

        Friend ReadOnly Property TrovatoZ() As String
            Get
                Return ResourceManager.GetString("TrovatoZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Nuovo4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Nuovo4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apri4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property connetti4545auto() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("connetti4545auto", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit_cfg() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit_cfg", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property invia4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("invia4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property leggi4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("leggi4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_acceso() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_acceso", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_spento() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_spento", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property menu_cfg() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("menu_cfg", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property noconnetti454() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("noconnetti454", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property salva4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("salva4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property test_cfg4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("test_cfg4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upd_fw4545() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("upd_fw4545", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' File delle impostazioni del programma, per utente.
        Dim cartella As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "EasyMyALARM")
        IO.Directory.CreateDirectory(cartella)
        inifile = IO.Path.Combine(cartella, "EasyMyALARM.ini")

        ' La lingua scelta (menu Lingua) vale dall'avvio, prima di creare i controlli.
        cult = clsINI.INI_LEGGI(inifile, sezGenerale, keyLang, "")
        If cult <> "" Then
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
        End If
        cult = Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName

        InitializeComponent()

        mCom = New clsSeriale
        mRtu = New clsModbus
    End Sub

    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Timer4.Stop()
        Timer2.Stop()
        Timer5.Stop()
        stato = 0
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro2.Enabled = False
        nuovaTab()
    End Sub

    ' Guida e controllo aggiornamenti: il menu Informazioni che li chiama non e' nella barra dei
    ' menu, e il programma non ha ne' guida ne' server degli aggiornamenti.
    Private Sub showHelp()
    End Sub

    Private Sub checkVersione()
    End Sub

End Class

' Drives a serial device configuration wizard: a form that shows one tab page at a time and moves
' between pages through the integer state stato. The form checks serial ports with Modbus RTU
' reads through mCom and mRtu, and it can launch or reset the device bootloader through a
' SerialCommandProcessor that shares the HexImage loaded on a background worker. The Load handler
' must run first: it moves every designer tab page into the tabs array. The navigation handlers
' then set stato and call nuovaTab, which swaps in the page whose index equals stato.
Imports System.IO.Ports
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.IO
Imports SerialBootloader
Imports Controlli
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Diagnostics.Process
Imports System.Threading
Imports System.Globalization.CultureInfo
Imports System.Drawing.Imaging
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnIndietro2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Hex firmware image; the background worker loads it and each SerialCommandProcessor built
    ''' here receives the same instance.
    ''' </summary>
    Private mHexImage As HexImage
    Private serialCommProc As SerialCommandProcessor
    Private openFileDialog1 As OpenFileDialog
    ''' <summary>
    ''' Progress read from the HexImage after a file open, copied here by the background worker.
    ''' </summary>
    Private barvalue As Integer

    ''' <summary>
    ''' True after a successful hex read and false after a read error; any other open result leaves
    ''' it unchanged.
    ''' </summary>
    Private fileOk As Boolean

    Private cult As String

    Public Shared sezGenerale As String = "GENERAL"
    ''' <summary>
    ''' INI file path; it must be set before Load runs, because Load reads the working directory
    ''' from it.
    ''' </summary>
    Public inifile As String

    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"

    Public Shared sezHelp As String = "HELP-"

    Public Shared Tipo_applicazione As Object
    Public Shared default_ini_avanzata As String
    Private wkdir As String
    Private offline As Boolean
    Private firmwareVers As Integer
    Private firmwareBuild As Integer

    'Semplice visualizzazione messaggio
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim msgFrm As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If (msgFrm.ShowDialog = DialogResult.OK) Then
            Return True
        End If
        Return False
    End Function

    'Semplice visualizzazione messaggio
    Public Sub visualizzaMsg(ByVal s As String)
        Dim msgFrm As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        msgFrm.ShowDialog()
    End Sub

    'Semplice visualizzazione messaggio di errore
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim msgFrm As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        msgFrm.ShowDialog()
        If ex IsNot Nothing Then
            msgFrm = New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            msgFrm.ShowDialog()
        End If
    End Sub

    ' ''FSM
    Private tabs As TabPage()
    ''' <summary>
    ''' Index into tabs of the page now shown; its values match the designer order of the tab pages,
    ''' so tabs must hold at least 51 pages for state 50.
    ''' </summary>
    Private stato As Integer

    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        Dim versione As Version

        ' Each pass takes page 0 and removes it, so tabs(i) keeps the designer order and the
        ' control ends empty, ready for the single page added below.
        ReDim tabs(Tab.TabCount - 1)
        For i = 0 To Tab.TabCount - 1
            tabs(i) = Tab.TabPages(0)
            Tab.TabPages.RemoveAt(0)
        Next

        stato = 0
        Tab.TabPages.Add(tabs(stato))
        Tab.TabPages(0).Text = ""

        btnIndietro2.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True

        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0

        txtStato.Text = My.Resources.StNonConnesso()
        versione = Reflection.Assembly.GetExecutingAssembly().GetName().Version
        ' Minor and Build are joined with no separator, so version 1.2.3 shows as "VER 1.23".
        Label_version.Text = String.Format("VER {0}.{1}{2}", versione.Major, versione.Minor, versione.Build)


        ' '' ''setta working directories
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        ''setta valori di default combo comandi velocità di connessione
        comandiVelociId_Riempi()
        international_code_Riempi()
        international_country_Riempi()
        PopolaComboBoxNazioneSim()
        ''setta valori di default combo comandi veloci della parte avanzata
        PopolaComboboxComandiVeloci()
        Tipo_applicazione = Applicazione.NESSUNA

        ' The advanced default INI path is the executable's folder combined with the file name
        ' stored in resources.
        default_ini_avanzata = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), My.Resources.Default_ini_avanzata())
    End Sub

    ''' <summary>
    ''' Saves the chosen culture to the INI file. When b is True it switches the thread cultures
    ''' only long enough to show the restart warning in the new language, then restores them. The
    ''' local cult hides the field Me.cult, which is passed to the dialog as the current choice.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)
        Dim cult As String
        Dim oldCult As Globalization.CultureInfo

        Dim langBox As frmSelezioneLinguaggio
        langBox = New frmSelezioneLinguaggio(Me.cult)
        If (langBox.ShowDialog = DialogResult.OK) Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, langBox.cult)
            If b Then
                oldCult = Threading.Thread.CurrentThread.CurrentCulture
                cult = langBox.cult
                Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
                Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
                visualizzaMsg(My.Resources.avvertimentoRestart)
                Threading.Thread.CurrentThread.CurrentCulture = oldCult
                Threading.Thread.CurrentThread.CurrentUICulture = oldCult
            Else
            End If
        End If

    End Sub

    ''' <summary>
    ''' Packs two characters into each word, the second in the high byte, and pads an odd string
    ''' with Chr(0). For example "AB" gives 66 * 256 + 65 = 16961 at reply(pos). reply must have
    ''' room for (s.Length + 1) \ 2 words from pos.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        Dim i As Integer
        If s.Length Mod 2 <> 0 Then s &= Chr(0)

        For i = 0 To s.Length / 2 - 1
            reply(pos + i) = Asc(s.Chars(2 * i + 1)) * &H100 + Asc((s.Chars(2 * i)))
        Next

    End Sub

    ''' <summary>
    ''' Shifts by integer division by 2 ^ nr_bit, so &amp;H1234 shifted by 8 gives &amp;H12.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return CType(valore \ CLng(2 ^ nr_bit), UInt32)
    End Function

    ''' <summary>
    ''' Shifts by multiplying by 2 ^ nr_bit, a Double, so 5 shifted by 3 gives 40 once the result is
    ''' converted back to UInt32.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return valore * 2 ^ nr_bit
    End Function

    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the Modbus port if a check left it open.
        If mCom.Serial_isOpen Then mCom.Serial_Close()
    End Sub

    ''' <summary>
    ''' Advances along a fixed chain: 0→1,
    ''' 10→50→11→12→29→13→17→18→22→28→30→32→33→38→39→40→41→9→34→35. Any state not listed keeps its
    ''' value, yet nuovaTab still reloads the same page. Next is disabled on 1 and on 35, the last
    ''' page.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        If stato = 0 Then
            stato = 1
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso()

        ElseIf stato = 10 Then
            stato = 50
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 50 Then
            stato = 11
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 11 Then
            stato = 12
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 12 Then
            stato = 29
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 29 Then
            stato = 13
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 13 Then
            stato = 17
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 17 Then
            stato = 18
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 18 Then
            stato = 22
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 22 Then
            stato = 28
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 28 Then
            stato = 30
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 30 Then
            stato = 32
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 32 Then
            stato = 33
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

            ' Offline mode has no device to read, so the extended phonebook and date/time groups
            ' are usable only when connected.
            If offline Then
                DratefenGroupBoxRubricaEstesa.Enabled = False
                DratefenGroupBoxDataOra.Enabled = False
            Else
                DratefenGroupBoxRubricaEstesa.Enabled = True
                DratefenGroupBoxDataOra.Enabled = True
            End If


        ElseIf stato = 33 Then
            'add 10/10/2012
            stato = 38

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

            '09/03/2012
        ElseIf stato = 38 Then
            stato = 39
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 39 Then
            stato = 40
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 40 Then
            stato = 41
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 41 Then
            stato = 9
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 9 Then
            stato = 34
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 34 Then
            stato = 35
            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
        End If
        nuovaTab()
    End Sub

    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso()
        ' Appends the firmware build stored by the last successful checkConnected.
        txtStato.Text &= firmwareBuild
    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso()
    End Sub


    ''' <summary>
    ''' Assumes exactly one page is shown; it replaces that page with tabs(stato).
    ''' </summary>
    Private Sub nuovaTab()
        Tab.TabPages.RemoveAt(0)
        Tab.TabPages.Add(tabs(stato))
        Tab.TabPages(0).Text = ""
    End Sub

    Private Sub check_numin()
    End Sub


#Region "Ricerca automatica seriali"
    Dim ricautComs() As String

    ''' <summary>
    ''' Fills the port combo and selects index 0, then probes ports in order and stops at the first
    ''' one that answers. The status text reads not connected whether a port answered or not, and
    ''' the selection is not moved to the port that answered.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        Dim coms As String()
        coms = mCom.Get_Serial()

        ' String sort then reverse gives descending text order, so COM9 comes before COM10, which
        ' comes before COM1.
        Array.Sort(coms)
        Array.Reverse(coms)
        If coms.Length > 0 Then
            Me.cmbModbusCom.Items.Clear()
            Me.cmbModbusCom.Items.AddRange(coms)
            cmbModbusCom.SelectedIndex = 0
            For i As Integer = 0 To coms.Length - 1
                If Me.checkConnected(coms(i)) Then
                    txtStato.Text = My.Resources.StNonConnesso()
                    Return True
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso()
        Return False
    End Function

    Private Sub btnRicercaAut_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaAut.Click
        ' State 2 is the search page; both navigation buttons stay disabled while the loop below
        ' blocks.
        stato = 2
        nuovaTab()
        offline = False
        setOffline(offline)
        btnIndietro2.Enabled = False
        btnAvanti.Enabled = False

        pBarRicercaAut.Value = 0

        Dim coms As String()
        coms = mCom.Get_Serial()


        Array.Sort(coms)
        Array.Reverse(coms)
        ricautComs = coms
        If coms.Length > 0 Then
            For i As Integer = 0 To coms.Length - 1
                ' The division gives a Double that is rounded when stored, so with three ports the
                ' bar reads 33, 67, then 100.
                pBarRicercaAut.Value = ((i + 1) * 100) / coms.Length

                If Me.checkConnected(coms(i)) Then
                    Me.cmbModbusCom.Items.Clear()
                    Me.cmbModbusCom.Items.AddRange(coms)
                    cmbModbusCom.SelectedIndex = i
                    mCom.Serial_Close()
                    txtStato.Text = My.Resources.StConnesso() & firmwareBuild.ToString()

                    ' Builds below 1004 get the upgrade advice instead of the found message.
                    If firmwareBuild < 1004 Then
                        visualizzaMsg(My.Resources.BetterUpgrade())
                    Else
                        visualizzaMsg(My.Resources.TrovatoZ())
                    End If
                    ' Stops at the first port that answers; state 3 is the page that follows a
                    ' connection, also reached by offline mode.
                    stato = 3
                    nuovaTab()
                    btnIndietro2.Enabled = True
                    btnAvanti.Enabled = False
                    Return
                Else
                    Timer5.Start()
                    ' Each port that does not answer replaces serialCommProc, which is then bound
                    ' to the last such port. bl_reset and the background worker use that instance.
                    ' The port of the instance replaced is closed first.
                    If serialCommProc IsNot Nothing Then serialCommProc.portClose()
                    serialCommProc = New SerialCommandProcessor(mHexImage)
                    serialCommProc.PortName = coms(i)
                    serialCommProc.PortOpen()
                    Timer5.Stop()
                End If
            Next
        End If

        ' Reached only when no port answered, or when no port was listed; the wizard goes back to
        ' state 1.
        visualizzaMsg(My.Resources.NonTrovatoZ())
        txtStato.Text = My.Resources.StNonConnesso()

        stato = 1
        nuovaTab()
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False
    End Sub
#End Region

    Private Sub btnBootLoader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBootLoader.Click
        Try
            ' SerialBootloader.exe must sit in the program's startup folder. A failure to start
            ' it is shown with the system's message.
            Dim myFileName As String = Application.StartupPath + "\SerialBootloader.exe"
            Dim myArguments As String = ""

            Dim startInfo As New ProcessStartInfo(myFileName, myArguments)

            ' The loop polls every 400 ms on the UI thread, so the form does not respond until the
            ' bootloader process exits.
            Dim myProcess As Process = Process.Start(startInfo)
            While True
                If myProcess.HasExited = True Then Exit While
                System.Threading.Thread.Sleep(400)
            End While
        Catch ex As Exception
            visualizzaMsg(ex.Message)
        End Try
    End Sub


#Region "bootloader"
    ''' <summary>
    ''' Needs serialCommProc to exist, which happens only after the search has met a port that did
    ''' not answer. Opens the port, sends the reset, waits one second with Timer5 running, then
    ''' closes the port.
    ''' </summary>
    Private Sub bl_reset()
        serialCommProc.PortOpen()
        Timer5.Start()
        serialCommProc.SendResetMCU()
        System.Threading.Thread.Sleep(1000)
        Timer5.Stop()

        serialCommProc.portClose()

    End Sub

    ''' <summary>
    ''' Resets the device, then returns the wizard to state 1 and shows it as disconnected.
    ''' </summary>
    Private Sub bootloader_fail()
        bl_reset()
        stato = 1
        nuovaTab()
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False
        ButtonHome.Enabled = True


        txtStato.Text = My.Resources.StNonConnesso()
    End Sub


    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' The port check runs on each tick only while Timer5 is started around a serial operation.
        If serialCommProc IsNot Nothing Then serialCommProc.ResponseTimeoutCheck()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim OpenResult As HexImage.FileOpenResult

        ' Runs on the worker thread; it opens the file named by openFileDialog1 and needs
        ' serialCommProc set for either read result.
        OpenResult = mHexImage.OpenHexFile(Me.openFileDialog1)
        barvalue = mHexImage.getProgress

        If OpenResult = HexImage.FileOpenResult.ReadSuccess Then
            serialCommProc.FinishPriorPendingRequest()
            fileOk = True

        ElseIf OpenResult = HexImage.FileOpenResult.ReadError Then
            serialCommProc.FinishPriorPendingRequest()
            fileOk = False
        End If
    End Sub

#End Region

#Region "funzioni di utility"
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

    ''' <summary>
    ''' Probes one port at 38400 8N1 with Modbus address 1, 4 retries and an 800 ms timeout, reading
    ''' three holding registers from 0. It succeeds only when three words come back and the high
    ''' byte of the first is 121, such as a first word of 121 * 256 + 5 = 30981. The port is closed
    ''' on every path.
    ''' </summary>
    Private Function checkConnected(ByVal com As String) As Boolean


        Try
            If mCom.Serial_isOpen Then mCom.Serial_Close()

            mCom.Serial_Open(com, 38400, Parity.None, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 4
            mRtu.Timeout = 800
            mRtu.Address = 1


            Dim reply() As Integer


            reply = mRtu.Read_Holding_Registers(0, 3)

            If reply.Length = 3 Then
                If reply(0) \ 256 = 121 Then
                    ' Version and build are kept in fields for the status text and the upgrade
                    ' check.
                    firmwareVers = reply(1)
                    firmwareBuild = reply(2)
                    mCom.Serial_Close()
                    Return True
                End If
            End If


            mCom.Serial_Close()
            Return False

        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same check with 8 retries, a 1000 ms timeout and two registers; only firmwareVers is
    ''' updated, while firmwareBuild keeps its last value.
    ''' </summary>
    Private Function TestCfgcheckConnected(ByVal com As String) As Boolean


        Try
            If mCom.Serial_isOpen Then mCom.Serial_Close()

            mCom.Serial_Open(com, 38400, Parity.None, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 8
            mRtu.Timeout = 1000

            'no risposta INIT
            mRtu.Address = 1

            Dim reply() As Integer


            reply = mRtu.Read_Holding_Registers(0, 2)

            If reply.Length = 2 Then
                If reply(0) \ 256 = 121 Then
                    firmwareVers = reply(1)
                    mCom.Serial_Close()
                    Return True
                End If
            End If


            mCom.Serial_Close()
            Return False

        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Opens the port with the given speed and address and tests only that one register can be
    ''' read. p = 0 means no parity, p = 2 means even parity, and any other value gives odd parity.
    ''' When the read returns, the port is left open; only the exception path closes it.
    ''' </summary>
    Private Function check_fw_rel(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean


        Try
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Dim parita As Parity
            If p = 0 Then
                parita = Parity.None

            ElseIf p = 2 Then
                parita = Parity.Even

            Else
                parita = Parity.Odd

            End If
            mCom.Serial_Open(com, baud, parita, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Timeout = 800


            mRtu.Address = addr


            Dim reply() As Integer


            reply = mRtu.Read_Holding_Registers(0, 1)

            If reply.Length = 1 Then
                Return True
            End If

            Return False

        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Return False
        End Try

    End Function
#End Region

    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Skips the search and goes straight to state 3 with the device controls disabled.
    ''' </summary>
    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        stato = 3
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False

        setOffline(True)

        nuovaTab()
    End Sub

    ''' <summary>
    ''' Records the mode used at state 33. Offline, the device test, load and send-config buttons
    ''' are off; btnSendStrum is enabled in both modes.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = False
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Starts a new configuration at state 10 after loading the default values, which Next then
    ''' leads through 50, 11 and so on.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 10
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = True

        loadCfgDefFromFile()

        nuovaTab()
    End Sub


    ''' <summary>
    ''' Serial port wrapper; the Modbus object receives it through Modbus_setSerial before each
    ''' read.
    ''' </summary>
    Private mCom As clsSeriale
    Private mRtu As clsModbus

End Class

Imports System.Reflection
Imports EasyMyALARM

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Aiuti dei test: la procedura guidata creata come la crea il programma, i suoi campi privati,
' e le risposte alle finestre di messaggio che apre.
Module Aiuto

    Private Const FLAGS As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function NuovaProcedura() As Procedura_guidata
        Globali.codiciInternazionali.Clear()
        Dim f As New Procedura_guidata
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Campo(ByVal f As Object, ByVal nome As String) As Object
        Return f.GetType().GetField(nome, FLAGS).GetValue(f)
    End Function

    Sub ImpostaCampo(ByVal f As Object, ByVal nome As String, ByVal valore As Object)
        f.GetType().GetField(nome, FLAGS).SetValue(f, valore)
    End Sub

    Function Chiama(ByVal f As Object, ByVal nome As String, ParamArray argomenti As Object()) As Object
        Return f.GetType().GetMethod(nome, FLAGS).Invoke(f, argomenti)
    End Function

    'attende, elaborando gli eventi, finche' la condizione vale (al piu' secondi)
    Function Attendi(ByVal condizione As Func(Of Boolean), Optional ByVal secondi As Integer = 10) As Boolean
        Dim limite As Date = Now.AddSeconds(secondi)
        While Now < limite
            Application.DoEvents()
            If condizione() Then Return True
            Threading.Thread.Sleep(20)
        End While
        Return condizione()
    End Function

    'procedura connessa alla centralina con la ricerca automatica: pagina 3
    Function ProceduraConnessa() As Procedura_guidata
        Dim f As Procedura_guidata = NuovaProcedura()
        f.btnAvanti.PerformClick()
        f.btnRicercaAut.PerformClick()
        Return f
    End Function

    'Avanti fino alla pagina indicata
    Sub AvantiFinoA(ByVal f As Procedura_guidata, ByVal pagina As Integer)
        For i As Integer = 1 To 30
            If PaginaMostrata(f) = pagina Then Return
            f.btnAvanti.PerformClick()
        Next
        Assert.Equal(pagina, PaginaMostrata(f))
    End Sub

    'dalla pagina 3, nuova configurazione e Avanti fino alla pagina 33 (rubrica), con la rubrica abilitata
    Sub VaiAllaRubrica(ByVal f As Procedura_guidata)
        f.btnNuovaCfg.PerformClick()
        AvantiFinoA(f, 33)
        f.comboAbilRubrica.SelectedIndex = 1
    End Sub

    'procedura offline sulla pagina 3
    Function ProceduraOffline() As Procedura_guidata
        Dim f As Procedura_guidata = NuovaProcedura()
        f.btnAvanti.PerformClick()
        f.btnOffline.PerformClick()
        Return f
    End Function

    Function NuovoFile(ByVal estensione As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & estensione)
    End Function

    'pagina mostrata dalla procedura: l'indice in tabs() della pagina nel controllo Tab
    Function PaginaMostrata(ByVal f As Procedura_guidata) As Integer
        Dim tabs As TabPage() = Campo(f, "tabs")
        Return Array.IndexOf(tabs, f.Tab.TabPages(0))
    End Function

End Module

' Risponde alle finestre di messaggio aperte durante il test: ne registra i testi e preme OK
' (o Annulla, per le domande, quando Conferma e' False).
Class Risponditore
    Implements IDisposable

    Public ReadOnly Messaggi As New List(Of String)
    Public Conferma As Boolean = True
    'file da scegliere nelle finestre Apri / Salva (Nothing: Annulla)
    Public FileDaScegliere As String
    'lingua da scegliere nella finestra della lingua (nome della cultura)
    Public Lingua As String
    'valore da dare nella finestra del nuovo valore di contatore e totalizzatore
    Public NuovoValore As Decimal = 0
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New()
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            If finestra.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" AndAlso finestra.Visible Then
                ' Finestra di file di Mono: nome del file nella prima casella, poi Salva/Apri o Annulla.
                Dim pulsanti As List(Of Button) = finestra.Controls.OfType(Of Button).ToList()
                If FileDaScegliere Is Nothing Then
                    pulsanti(0).PerformClick()
                Else
                    finestra.Controls.OfType(Of ComboBox).First(Function(c) c.Top = pulsanti(1).Top).Text = FileDaScegliere
                    pulsanti(1).PerformClick()
                End If
            End If
            Dim lingue As frmSelezioneLinguaggio = TryCast(finestra, frmSelezioneLinguaggio)
            If lingue IsNot Nothing AndAlso lingue.Visible Then
                lingue.cmbLingua.SelectedIndex = lingue.cmbLingua.Items.IndexOf(Globalization.CultureInfo.GetCultureInfo(Lingua).NativeName)
                lingue.btnOk.PerformClick()
            End If
            Dim contatore As frmSetContatore = TryCast(finestra, frmSetContatore)
            If contatore IsNot Nothing AndAlso contatore.Visible Then
                contatore.numNewVal.Value = NuovoValore
                contatore.btnOk.PerformClick()
            End If
            Dim msg As frmVisualizzaMessaggio = TryCast(finestra, frmVisualizzaMessaggio)
            If msg IsNot Nothing AndAlso msg.Visible Then
                Messaggi.Add(msg.txtMessaggio.Text)
                If Conferma OrElse Not msg.Controls.Contains(msg.btnAnnulla) Then
                    msg.btnOk.PerformClick()
                Else
                    msg.btnAnnulla.PerformClick()
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
    End Sub

End Class

' Il sostituto della centralina (stubs/Centralina) su una coppia di pseudo-terminali: l'estremo
' /dev/ttyUSB0 e' la porta che il programma trova.
Class Unita
    Implements IDisposable

    Public Const ESTREMO As String = "/tmp/easymyalarm-unit"
    Public ReadOnly Porta As String
    Public ReadOnly Righe As New List(Of String)
    Private socat As Process
    Private centralina As Process

    'conCentralina False: la porta c'e' ma nessuno risponde
    Public Sub New(Optional ByVal build As Integer = 1010, Optional ByVal porta As String = "/dev/ttyUSB0", Optional ByVal conCentralina As Boolean = True)
        Me.Porta = porta
        TogliCollegamenti()
        Dim radice As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
        socat = Process.Start(New ProcessStartInfo("socat", String.Format("pty,raw,echo=0,link={0} pty,raw,echo=0,link={1}", porta, ESTREMO)) With {.UseShellExecute = False})
        For i As Integer = 1 To 50
            If IO.File.Exists(ESTREMO) AndAlso IO.File.Exists(porta) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        If Not conCentralina Then Return
        Dim avvio As New ProcessStartInfo("mono", String.Format("""{0}"" {1} {2}", IO.Path.Combine(radice, "stubs/Centralina/bin/Centralina.exe"), ESTREMO, build)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        avvio.EnvironmentVariables.Remove("LD_PRELOAD")
        centralina = Process.Start(avvio)
        AddHandler centralina.OutputDataReceived, Sub(s, e)
                                                      SyncLock Righe
                                                          If e.Data IsNot Nothing Then Righe.Add(e.Data)
                                                      End SyncLock
                                                  End Sub
        centralina.BeginOutputReadLine()
        For i As Integer = 1 To 100
            SyncLock Righe
                If Righe.Count > 0 Then Exit For
            End SyncLock
            Threading.Thread.Sleep(100)
        Next
    End Sub

    'legge (valori Nothing) o scrive i registri della centralina dalla porta, come il programma
    Public Function Registri(ByVal inizio As Integer, ByVal quanti As Integer, Optional ByVal valori As Integer() = Nothing) As Integer()
        Dim com As New SerialModbusRTU.Modbus.clsSeriale
        com.Serial_Open(Porta, 38400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
        Dim rtu As New SerialModbusRTU.Modbus.clsModbus With {.Address = 1}
        rtu.Modbus_setSerial(com)
        If valori IsNot Nothing Then rtu.Write_Multiple_Register(inizio, quanti, valori)
        Registri = rtu.Read_Holding_Registers(inizio, quanti)
        com.Serial_Close()
    End Function

    'ferma solo la centralina: la porta resta, ma nessuno risponde
    Public Sub FermaCentralina()
        If centralina Is Nothing OrElse centralina.HasExited Then Return
        centralina.Kill()
        centralina.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FermaCentralina()
        If Not socat.HasExited Then socat.Kill()
        socat.WaitForExit()
        TogliCollegamenti()
    End Sub

    'socat fermato cosi' non toglie i suoi collegamenti alla porta
    Private Sub TogliCollegamenti()
        IO.File.Delete(Porta)
        IO.File.Delete(ESTREMO)
    End Sub

End Class

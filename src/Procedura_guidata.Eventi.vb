' Event handlers for the configuration wizard form. They move between wizard steps by setting the
' shared stato field and calling nuovaTab, and they keep dependent controls in step with combo box
' choices. They also send immediate Modbus commands through mRtu over the serial link in mCom.
' Command handlers halt Timer4 before talking to the device and restart it afterwards, and several
' of them write a two-register value and then a single value to register 202. Helpers convert
' between signed and unsigned 16-bit values, pack and unpack the quick-command and pulse-weight
' register arrays, and export the SIM phonebook to a text file.
Imports EasyMyALARM.Globali
Imports SerialModbusRTU.Modbus

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "RICERCA MANUALE"

    'gLI UNICI DATI IMPORTANTI IN QUESTA SEZIONE SONO LA PORTA SERIALE E LE VARIABILI GLOBALI!!!

    Private Sub Timer2_action()
        ' Rebuilds the port list from mCom.Get_Serial, sorted ascending and then reversed so names
        ' appear in descending text order (COM9 before COM10 before COM1). It then reselects the
        ' index that was selected before the refresh. Any exception is swallowed and leaves the
        ' list as far as it got.
        Try
            Dim selectedIndex As Integer = cmbModbusCom.SelectedIndex
            Dim values As String() = mCom.Get_Serial()
            Array.Sort(values)
            Array.Reverse(values)
            cmbModbusCom.Items.Clear()
            Dim i As Integer
            For i = 0 To values.Length - 1
                cmbModbusCom.Items.Add(values(i))
            Next
            ' An empty list keeps no selection. Otherwise the previous index is reused by
            ' position, so it can point to a different port when ports have appeared or
            ' disappeared.
            If values.Length > 0 Then
                cmbModbusCom.SelectedIndex = selectedIndex
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Runs on each Timer2 tick once btnRicercaMan_Click or the offline branch of
        ' Btn_InviaCfg_Click has started Timer2, so the port list follows ports being added or
        ' removed.
        Call Timer2_action()
    End Sub

    Private Sub btnModCfg_Click(sender As Object, e As EventArgs) Handles btnModCfg.Click
        ' Each navigation handler sets stato to the target step number before calling nuovaTab and
        ' sets the forward and back buttons. Here it is step 6 with forward disabled.
        stato = 6
        btnAvanti.Enabled = False
        btnIndietro2.Enabled = True
        Call nuovaTab()
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(sender As Object, e As EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 3
        btnAvanti.Enabled = False
        btnIndietro2.Enabled = True
        Call nuovaTab()
    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LinguaToolStripMenuItem1.Click
        Call cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call checkVersione()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Only when a serial processor exists: the port is opened, Timer5 runs while SendResetMCU
        ' is sent and the thread waits one second, then the timer stops and the port closes. The
        ' form closes in every case, and the one-second wait blocks the UI thread.
        If serialCommProc IsNot Nothing Then
            serialCommProc.PortOpen()
            Timer5.Start()
            serialCommProc.SendResetMCU()
            Threading.Thread.Sleep(1000)
            Timer5.Stop()
            serialCommProc.portClose()
        End If
        Me.Close()
    End Sub

    Private Sub btnRicercaMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Manual search step 11. Parity defaults to the first entry and baud to the fifth (index
        ' 4). The port list is filled at once by a direct Timer2_action call rather than on the
        ' first tick, and the form leaves offline mode.
        stato = 11
        Call nuovaTab()
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 4
        Call Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    Private Sub btnSendMultipleStrum_Click(sender As Object, e As EventArgs)
        stato = 17
        Call nuovaTab()
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub Btn_InviaCfg_Click(sender As Object, e As EventArgs) Handles Btn_InviaCfg.Click
        ' In offline mode, when ricercaOffline returns False the wizard goes to step 3, gives
        ' parity and baud a first entry if none is selected, starts port refreshing and returns
        ' without sending.
        If offline Then
            If Not ricercaOffline() Then
                stato = 3
                Call nuovaTab()
                btnIndietro2.Enabled = True
                btnAvanti.Enabled = False
                If cmbModbusParity.SelectedIndex = -1 Then
                    cmbModbusParity.SelectedIndex = 0
                End If
                If cmbModbusBaud.SelectedIndex = -1 Then
                    cmbModbusBaud.SelectedIndex = 0
                End If
                Call Timer2_action()
                Timer2.Start()
                Exit Sub
            End If
        End If

        ' Reached online, or offline after ricercaOffline succeeds: the configuration is sent by
        ' sendModbus with pBar33 as progress bar, which is reset and hidden again afterwards.
        pBar33.Value = 0
        pBar33.Visible = True

        Call sendModbus(pBar33, True)

        pBar33.Value = 0
        pBar33.Visible = False
    End Sub

    ''' <summary>
    ''' Maps a signed value to its 16-bit unsigned form: -1 gives 65535 and -32768 gives 32768.
    ''' Non-negative input is returned unchanged.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Integer) As Integer
        If val < 0 Then
            Return 65536 + val
        End If
        Return val
    End Function

    'Converto un UnsignedShort in Int16
    Private Function getint(ByVal val As Integer) As Integer
        ' The If treats the nonzero result of And as True, so any value with bit 15 set is shifted
        ' down by 65536: 65535 gives -1 and 32768 gives -32768.
        If ((val) And (32768)) Then
            Return ((val) - 65536)
        End If
        Return val
    End Function

    Private Sub ComboBoxTipoSIM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTipoSIM.SelectedIndexChanged
        ' Indexes 2 and above force credit mode 0, which enables the SMS credit text group through
        ' ComboBoxCreditMode_SelectedIndexChanged. Only indexes 0 and 1 change which
        ' acknowledgement combos are shown; other indexes leave visibility as it was.
        If ComboBoxTipoSIM.SelectedIndex >= 2 Then
            ComboBoxCreditMode.SelectedIndex = 0
        End If

        If ComboBoxTipoSIM.SelectedIndex = 0 Then
            ComboBoxSmsAckDati.Visible = True
            ComboBoxRingAckDati.Visible = True
            ComboBoxSmsAckVoce.Visible = False
            comboBoxRingAckVoce.Visible = False
            Label174.Visible = False
            NumericUpDownDurataSquillo.Visible = True
        ElseIf ComboBoxTipoSIM.SelectedIndex = 1 Then
            ComboBoxSmsAckDati.Visible = False
            ComboBoxRingAckDati.Visible = False
            ComboBoxSmsAckVoce.Visible = True
            comboBoxRingAckVoce.Visible = True
            Label174.Visible = True
            NumericUpDownDurataSquillo.Visible = True
        End If
    End Sub

    Private Sub ComboBoxOperatore_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxOperatore.SelectedIndexChanged
        ' Index 3 unlocks the custom operator group. Indexes 0 to 2 lock it and load a preset
        ' credit number, credit mode and service centre number.
        If ComboBoxOperatore.SelectedIndex = 3 Then
            DratefenGroupBoxAltroOperatore.Enabled = True
        ElseIf ComboBoxOperatore.SelectedIndex = 0 Then
            DratefenGroupBoxAltroOperatore.Enabled = False
            TextBoxNRCredito.Text = "+404"
            ' Credit mode 1 disables the SMS credit text group, and this is the only preset that
            ' leaves TextBoxSMSCreditText unchanged.
            ComboBoxCreditMode.SelectedIndex = 1
            TextBoxNRCentroServizi.Text = "+393492000200"
        ElseIf ComboBoxOperatore.SelectedIndex = 1 Then
            DratefenGroupBoxAltroOperatore.Enabled = False
            TextBoxNRCredito.Text = "+40916"
            ComboBoxCreditMode.SelectedIndex = 0
            TextBoxSMSCreditText.Text = "pre cre sin"
            TextBoxNRCentroServizi.Text = "+393359609600"
        ElseIf ComboBoxOperatore.SelectedIndex = 2 Then
            DratefenGroupBoxAltroOperatore.Enabled = False
            TextBoxNRCredito.Text = "4155"
            ComboBoxCreditMode.SelectedIndex = 0
            TextBoxSMSCreditText.Text = "Saldo"
            TextBoxNRCentroServizi.Text = "+393205858500"
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMIN2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMIN2.SelectedIndexChanged
        ' Index 0 disables and clears the number. Any other index enables it and, if it is empty,
        ' seeds it with the international prefix. The NUMIN3 to NUMIN5 and NUMOUT2 to NUMOUT5
        ' handlers below follow the same rule.
        If ComboBoxAbilitaNUMIN2.SelectedIndex = 0 Then
            TextBoxNUMIN2.Enabled = False
            TextBoxNUMIN2.Text = ""
        Else
            TextBoxNUMIN2.Enabled = True
            If TextBoxNUMIN2.Text = "" Then
                TextBoxNUMIN2.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMIN3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMIN3.SelectedIndexChanged
        If ComboBoxAbilitaNUMIN3.SelectedIndex = 0 Then
            TextBoxNUMIN3.Enabled = False
            TextBoxNUMIN3.Text = ""
        Else
            TextBoxNUMIN3.Enabled = True
            If TextBoxNUMIN3.Text = "" Then
                TextBoxNUMIN3.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMIN4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMIN4.SelectedIndexChanged
        If ComboBoxAbilitaNUMIN4.SelectedIndex = 0 Then
            TextBoxNUMIN4.Enabled = False
            TextBoxNUMIN4.Text = ""
        Else
            TextBoxNUMIN4.Enabled = True
            If TextBoxNUMIN4.Text = "" Then
                TextBoxNUMIN4.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMIN5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMIN5.SelectedIndexChanged
        If ComboBoxAbilitaNUMIN5.SelectedIndex = 0 Then
            TextBoxNUMIN5.Enabled = False
            TextBoxNUMIN5.Text = ""
        Else
            TextBoxNUMIN5.Enabled = True
            If TextBoxNUMIN5.Text = "" Then
                TextBoxNUMIN5.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMOUT2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMOUT2.SelectedIndexChanged
        If ComboBoxAbilitaNUMOUT2.SelectedIndex = 0 Then
            TextBoxNUMOUT2.Enabled = False
            TextBoxNUMOUT2.Text = ""
        Else
            TextBoxNUMOUT2.Enabled = True
            If TextBoxNUMOUT2.Text = "" Then
                TextBoxNUMOUT2.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMOUT3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMOUT3.SelectedIndexChanged
        If ComboBoxAbilitaNUMOUT3.SelectedIndex = 0 Then
            TextBoxNUMOUT3.Enabled = False
            TextBoxNUMOUT3.Text = ""
        Else
            TextBoxNUMOUT3.Enabled = True
            If TextBoxNUMOUT3.Text = "" Then
                TextBoxNUMOUT3.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMOUT4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMOUT4.SelectedIndexChanged
        If ComboBoxAbilitaNUMOUT4.SelectedIndex = 0 Then
            TextBoxNUMOUT4.Enabled = False
            TextBoxNUMOUT4.Text = ""
        Else
            TextBoxNUMOUT4.Enabled = True
            If TextBoxNUMOUT4.Text = "" Then
                TextBoxNUMOUT4.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAbilitaNUMOUT5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaNUMOUT5.SelectedIndexChanged
        If ComboBoxAbilitaNUMOUT5.SelectedIndex = 0 Then
            TextBoxNUMOUT5.Enabled = False
            TextBoxNUMOUT5.Text = ""
        Else
            TextBoxNUMOUT5.Enabled = True
            If TextBoxNUMOUT5.Text = "" Then
                TextBoxNUMOUT5.Text = TextBoxCodiceInternazionale.Text
            End If
        End If
    End Sub

    Private Sub ComboBoxAlarmEnableIN1_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Index 0 disables the matching alarm group box and any other index enables it. The IN2
        ' handler below does the same for its group.
        If ComboBoxAlarmEnableIN1.SelectedIndex = 0 Then
            DratefenGroupBoxAllarme1.Enabled = False
        Else
            DratefenGroupBoxAllarme1.Enabled = True
        End If
    End Sub

    Private Sub ComboBoxAlarmEnableIN2_SelectedIndexChanged(sender As Object, e As EventArgs)
        If ComboBoxAlarmEnableIN2.SelectedIndex = 0 Then
            DratefenGroupBoxAllarme2.Enabled = False
        Else
            DratefenGroupBoxAllarme2.Enabled = True
        End If
    End Sub

    Private Sub ComboBoxAlarmEnableTempMAX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableTempMAX.SelectedIndexChanged
        AlarmTmax()
    End Sub

    Private Sub ComboBoxAlarmEnableTempMIN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableTempMIN.SelectedIndexChanged
        AlarmTmin()
    End Sub

    Private Sub ComboBoxComandoCostoZero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxComandoCostoZero.SelectedIndexChanged
        ' Indexes 3 and 7 show the seconds field, preloaded with the OUT1 timing value, together
        ' with its label. Any other index hides both.
        If ComboBoxComandoCostoZero.SelectedIndex = 3 Or ComboBoxComandoCostoZero.SelectedIndex = 7 Then
            txtSecondiSquillo.Text = numUpDownTemporizzazioneOut1.Value
            txtSecondiSquillo.Visible = True
            LabelSecondiComandoCostoZero.Visible = True
        Else
            txtSecondiSquillo.Visible = False
            LabelSecondiComandoCostoZero.Visible = False
        End If
    End Sub

    Private Function Attiva_SezioneSecondi(ByVal indice As Integer) As Boolean
        ' True for indexes 3, 4, 7 and 8, the same set for which getSMSFastStr appends a number.
        If indice = 3 Or indice = 4 Then
            Return True
        ElseIf indice = 7 Or indice = 8 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub ComboBoxPin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxPin.SelectedIndexChanged
        ' Index 1 disables the PIN code group. Every other index, including -1, enables it.
        If ComboBoxPin.SelectedIndex = 1 Then
            DratefenGroupBoxPINCode.Enabled = False
        Else
            DratefenGroupBoxPINCode.Enabled = True
        End If
    End Sub

    Private Sub ComboBoxCreditMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCreditMode.SelectedIndexChanged
        ' Only credit mode 0 enables the SMS credit text group.
        If ComboBoxCreditMode.SelectedIndex = 0 Then
            DratefenGroupBoxTestoSMSCredito.Enabled = True
        Else
            DratefenGroupBoxTestoSMSCredito.Enabled = False
        End If
    End Sub

    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        ' Stops Timer4 and returns to step 1 with both navigation buttons enabled.
        Timer4.Stop()
        stato = 1
        btnAvanti.Enabled = True
        btnIndietro2.Enabled = True
        Call nuovaTab()
    End Sub

    Private Sub ComboBoxNazioneSim_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNazioneSim.SelectedIndexChanged
        Try
            ' The Text property is passed to the ByRef out parameter, so VB copies the looked-up
            ' value back into it. A missing key writes Nothing, which the box shows as an empty
            ' string.
            codiciInternazionali.TryGetValue(ComboBoxNazioneSim.SelectedIndex, TextBoxCodiceInternazionale.Text)
        Catch ex As Exception
        End Try

        ' In VB an empty string compares equal to Nothing, so a country without a stored code
        ' leaves just "+" as the prefix.
        If TextBoxCodiceInternazionale.Text = Nothing Then
            TextBoxCodiceInternazionale.Text = "+"
        End If

        ' The first IN and OUT numbers are replaced by the prefix unless they already start with
        ' "+", so a number already in international form is kept.
        If Not (TextBoxNUMIN1.Text.StartsWith("+")) Then
            TextBoxNUMIN1.Text = TextBoxCodiceInternazionale.Text
        End If

        If Not (TextBoxNUMOUT1.Text.StartsWith("+")) Then
            TextBoxNUMOUT1.Text = TextBoxCodiceInternazionale.Text
        End If

    End Sub

#End Region

#Region "COMANDI IMMEDIATI"

    'GESTIONE COMANDI IMMEDIATI

    Private Sub ButtonOpenCloseOUT1_Click(sender As Object, e As EventArgs) Handles ButtonOpenCloseOUT1.Click
        ' Timer4 is halted for the exchange and restarted at the end.
        Dim data(2) As Byte
        Timer4.Stop()
        ' The OUT1 state shown in TextBoxOUT1, compared with the OUT_Chiuso resource text, decides
        ' which of two values is written to register 202.
        If TextBoxOUT1.Text = My.Resources.Resources.OUT_Chiuso Then 'Apri OUT
            data = mRtu.Write_Single_Register(202, 256)
            ' An empty reply counts as a failure, and the success message below is then not
            ' shown.
            If data.Length = 0 Then
                sendModbusError(Nothing, True)
            End If
        Else
            data = mRtu.Write_Single_Register(202, 272)
            If data.Length = 0 Then
                sendModbusError(Nothing, True)
            End If
        End If
        If data.Length <> 0 Then visualizzaMsg(My.Resources.Resources.OperazioneEseguita)
        Timer4.Start()
    End Sub

    Private Sub ButtonOpenCloseOUT2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ButtonResetCount1_Click(sender As Object, e As EventArgs) Handles ButtonResetCount1.Click
        ' Timer4 is stopped until the dialog and all writes are done.
        Dim data(2) As Byte
        Dim regs(1) As Integer
        Timer4.Stop()

        ' Opens the port at 38400 baud, no parity, 8 data bits, one stop bit, timeout 300 and no
        ' handshake, regardless of the baud and parity combos. Serial_Close at the end releases
        ' it.
        mCom.Serial_Open(cmbModbusCom.SelectedItem, 38400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)

        ' Register 208 is read first, and its bits 8-9 give the number of decimals: 0x0200 gives
        ' 512 / 256 = 2. A failed read reports the error, restarts Timer4 and returns before the
        ' dialog opens.
        regs = mRtu.Read_Holding_Registers(208, 1)
        If regs.Length = 0 Then
            rcvModbusError(Nothing)
            Timer4.Start()
            Return
        End If

        Dim decim As Integer = (regs(0) And &H300) / 256


        ' The dialog starts from the displayed counter text and the decimals.
        Dim f As frmSetContatore = New frmSetContatore(TextBoxCount1.Text, decim)
        Dim res As DialogResult = f.ShowDialog()
        If res = DialogResult.OK Then

            regs = New Integer(1) {}
            ' On OK the new value is scaled to an integer and split into high and low 16-bit
            ' words. For example, 12.34 with 2 decimals becomes 1234 and is sent as 0 and 1234
            ' starting at register 116.
            regs(0) = ((CLng(f.numNewVal.Value * (10 ^ decim))) And &HFFFF0000) / 65536
            regs(1) = (CLng(f.numNewVal.Value * (10 ^ decim))) And &HFFFF

            data = mRtu.Write_Multiple_Register(116, 2, regs)

            If data.Length = 0 Then
                sendModbusError(Nothing, True)
            End If
            ' The single write to register 202 follows even when the two-register write failed,
            ' and each failure is reported on its own.
            data = mRtu.Write_Single_Register(202, 65364)
            If data.Length = 0 Then
                sendModbusError(Nothing, True)
            End If
        End If

        mCom.Serial_Close()

        Timer4.Start()
    End Sub

    Private Sub ButtonResetCount2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ButtonResetCount3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ButtonResetCount4_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub ButtonAggiornaSignal_Click(sender As Object, e As EventArgs)
        Dim data(2) As Byte
        Timer4.Stop()
        ' Sends one value to register 202 and shows the success message only when a reply came
        ' back.
        data = mRtu.Write_Single_Register(202, 51746)
        If data.Length = 0 Then
            sendModbusError(Nothing, True)
        End If
        If data.Length <> 0 Then visualizzaMsg(My.Resources.Resources.OperazioneEseguita)
        Timer4.Start()
    End Sub

    Private Sub btnReportSMSfast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Goes to step 36 with ComboBoxPrintPassword set to index 1 and forward disabled.
        stato = 36
        ComboBoxPrintPassword.SelectedIndex = 1
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False
        Call nuovaTab()
    End Sub


    Private Function getSMSFastStr(ByRef cmb As ComboBox, ByRef num As NumericUpDown) As String
        ' Returns the selected item text. For indexes 3, 4, 7 and 8 a space and the numeric value
        ' are appended, so item "X" with value 5 gives "X 5".
        Dim tmp As String = cmb.SelectedItem
        If cmb.SelectedIndex = 3 Or cmb.SelectedIndex = 4 Then
            tmp = String.Format("{0} {1}", tmp, num.Value)
        ElseIf cmb.SelectedIndex = 7 Or cmb.SelectedIndex = 8 Then
            tmp = String.Format("{0} {1}", tmp, num.Value)
        End If
        Return tmp
    End Function

    Private Sub ButtonTaraturaTemp_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call showHelp()
    End Sub

    Private Sub text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPasswordTascabile.KeyPress, TextBoxAlarmVreteText.KeyPress, TextBoxPinCode.KeyPress, _
        TextBoxNRCentroServizi.KeyPress, TextBoxLabelOpen.KeyPress, TextBoxLabelEnable.KeyPress, TextBoxLabelDisable.KeyPress, TextBoxLabelIN1.KeyPress, TextBoxLabelClose.KeyPress, TextBoxSMSCreditText.KeyPress, TextBoxLabelVrete.KeyPress, _
        TextBoxLabelOUT1.KeyPress, TextBoxLabelCount1.KeyPress, TextBoxLabelTot1.KeyPress

        ' Letters, digits and space are accepted, as are control codes 8 (Backspace), 3 (Ctrl+C)
        ' and 22 (Ctrl+V). Any other key is marked handled, so the box ignores it.
        If (Char.IsNumber(e.KeyChar) Or Char.IsLetter(e.KeyChar) Or Convert.ToInt32(e.KeyChar) = 8 Or Convert.ToInt32(e.KeyChar) = 22 Or Convert.ToInt32(e.KeyChar) = 3) Or (Convert.ToInt32(e.KeyChar) = 32) Then

        Else
            e.Handled = True
        End If

    End Sub

    Private Sub text_KeyPress_num(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNUMOUT5.KeyPress, TextBoxNUMOUT4.KeyPress, _
        TextBoxNUMOUT3.KeyPress, TextBoxNUMOUT2.KeyPress, TextBoxNUMOUT1.KeyPress, TextBoxNUMIN5.KeyPress, TextBoxNUMIN4.KeyPress, TextBoxNUMIN3.KeyPress, _
        TextBoxNUMIN2.KeyPress, TextBoxNUMIN1.KeyPress, TextBoxNRCredito.KeyPress, TextBoxCodiceInternazionale.KeyPress

        ' Number boxes accept only digits, '+' (code 43), Backspace, Ctrl+C and Ctrl+V, and
        ' discard every other key. The '+' is accepted at any position.
        If (Char.IsNumber(e.KeyChar) Or Convert.ToInt32(e.KeyChar) = 8 Or Convert.ToInt32(e.KeyChar) = 22 Or Convert.ToInt32(e.KeyChar) = 3 Or Convert.ToInt32(e.KeyChar) = 43) Then

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub ButtonAggiornaDataOra_Click(sender As Object, e As EventArgs) Handles ButtonAggiornaDataOra.Click
        ' Fills the date and time fields from the PC clock, with the year stored as the year minus
        ' 2000.
        Dim dataOra As DateTime = Now
        NumUpDownDay.Value = dataOra.Day
        NumUpDownYear.Value = dataOra.Year - 2000
        NumUpDownMonth.Value = dataOra.Month
        NumUpDownHour.Value = dataOra.Hour
        NumUpDownMinute.Value = dataOra.Minute
        NumUpDownSecond.Value = dataOra.Second
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ' Goes to step 3 in offline mode; Button12_Click does exactly the same.
        stato = 3
        Call nuovaTab()
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
        stato = 3
        Call nuovaTab()
        btnIndietro2.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    Private Sub btnSetPcTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPcTime.Click
        Timer4.Stop()
        Dim totalsecs As Long
        Dim DateStart As DateTime
        Dim DateEnd As DateTime
        Dim data As Byte()
        DateEnd = Now
        DateStart = New DateTime(2000, 1, 1, 0, 0, 0)
        Dim regs(1) As Integer
        ' Seconds elapsed from DateStart to now, local time.
        totalsecs = DateDiff(DateInterval.Second, DateStart, DateEnd)

        ' Split into two 16-bit words, high word first: 70000 seconds gives 1 and 4464 (70000 -
        ' 65536), written starting at register 145.
        regs(0) = ((totalsecs) And &HFFFF0000) / 65536
        regs(1) = (totalsecs) And &HFFFF

        data = mRtu.Write_Multiple_Register(145, 2, regs)
        If data.Length = 0 Then
            sendModbusError(Nothing, True)
        Else
            ' Register 202 is written only if the time write succeeded.
            data = mRtu.Write_Single_Register(202, 65296)
            If data.Length = 0 Then sendModbusError(Nothing, True)
        End If
        ' Half-second pause on the UI thread before Timer4 restarts.
        System.Threading.Thread.Sleep(500)

        Timer4.Start()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Same flow as ButtonResetCount1_Click, but for the total. The start value comes from
        ' TextBoxTot1, the words go to registers from 118, and a different value is sent to
        ' register 202.
        Dim data(2) As Byte
        Dim regs(1) As Integer
        Timer4.Stop()

        mCom.Serial_Open(cmbModbusCom.SelectedItem, 38400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)

        regs = mRtu.Read_Holding_Registers(208, 1)
        If regs.Length = 0 Then
            rcvModbusError(Nothing)
            Timer4.Start()
            Return
        End If

        Dim decim As Integer = (regs(0) And &H300) / 256


        Dim f As frmSetContatore = New frmSetContatore(TextBoxTot1.Text, decim)
        Dim res As DialogResult = f.ShowDialog()
        If res = DialogResult.OK Then

            regs = New Integer(1) {}
            regs(0) = ((CLng(f.numNewVal.Value * (10 ^ decim))) And &HFFFF0000) / 65536
            regs(1) = (CLng(f.numNewVal.Value * (10 ^ decim))) And &HFFFF

            data = mRtu.Write_Multiple_Register(118, 2, regs)

            If data.Length = 0 Then
                sendModbusError(Nothing, True)
            End If
            data = mRtu.Write_Single_Register(202, 65368)
            If data.Length = 0 Then
                sendModbusError(Nothing, True)
            End If
        End If

        mCom.Serial_Close()

        Timer4.Start()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "RUBRICA"

    'GESTIONE RUBRICA

    Private Sub numUpDownDecimal1_ValueChanged(sender As Object, e As EventArgs) Handles numUpDownDecimal1.ValueChanged
        ' The chosen decimal count is applied to the pulse weight, both alarm values and the
        ' threshold, so all of them show the same precision.
        NumericUpDownPesoImpulsoCount1.DecimalPlaces = numUpDownDecimal1.Value
        NumericUpDownAlarmvalueCount1.DecimalPlaces = numUpDownDecimal1.Value
        NumericUpDownAlarmValueTot1.DecimalPlaces = numUpDownDecimal1.Value
        NumericUpDownSoglia1.DecimalPlaces = numUpDownDecimal1.Value
    End Sub

    Private Sub numUpDownDecimal2_ValueChanged(sender As Object, e As EventArgs) Handles numUpDownDecimal2.ValueChanged
    End Sub

    Private Sub numUpDownDecimal3_ValueChanged(sender As Object, e As EventArgs) Handles numUpDownDecimal3.ValueChanged
    End Sub

    Private Sub numUpDownDecimal4_ValueChanged(sender As Object, e As EventArgs) Handles numUpDownDecimal4.ValueChanged
    End Sub

#End Region

    ' GESTIONE COMANDI VELOCI

    Public Sub cercaComandiVeloci(ByRef values As Integer())
        ' values must hold at least 16 elements. The index of each ComboBoxFastN is mapped through
        ' comandiVelociId to the id stored at position N.
        values(0) = comandiVelociId(ComboBoxFast0.SelectedIndex)
        values(1) = comandiVelociId(ComboBoxFast1.SelectedIndex)
        values(2) = comandiVelociId(ComboBoxFast2.SelectedIndex)
        values(3) = comandiVelociId(ComboBoxFast3.SelectedIndex)
        values(4) = comandiVelociId(ComboBoxFast4.SelectedIndex)
        values(5) = comandiVelociId(ComboBoxFast5.SelectedIndex)
        values(6) = comandiVelociId(ComboBoxFast6.SelectedIndex)
        values(7) = comandiVelociId(ComboBoxFast7.SelectedIndex)
        values(8) = comandiVelociId(ComboBoxFast8.SelectedIndex)
        values(9) = comandiVelociId(ComboBoxFast9.SelectedIndex)
        values(10) = comandiVelociId(ComboBoxFast10.SelectedIndex)
        values(11) = comandiVelociId(ComboBoxFast11.SelectedIndex)
        values(12) = comandiVelociId(ComboBoxFast12.SelectedIndex)
        values(13) = comandiVelociId(ComboBoxFast13.SelectedIndex)
        values(14) = comandiVelociId(ComboBoxFast14.SelectedIndex)
        values(15) = comandiVelociId(ComboBoxFast15.SelectedIndex)
    End Sub

    ' DECODIFICA COMANDI VELOCI

    Public Sub decode_comandiVeloci(ByRef values As Integer())
        ' Reverse of cercaComandiVeloci: each id is searched linearly in comandiVelociId, and the
        ' matching index selects the combo. An id with no match leaves 0, the first entry. At
        ' least 16 values are needed, and any extras are decoded but not shown.
        Dim id(values.Length - 1) As Integer
        For i As Integer = 0 To values.Length - 1
            For j As Integer = 0 To comandiVelociId.Count - 1
                If (values(i) = comandiVelociId.Item(j)) Then
                    id(i) = j
                    Exit For
                End If
            Next
        Next
        ComboBoxFast0.SelectedIndex = id(0)
        ComboBoxFast1.SelectedIndex = id(1)
        ComboBoxFast2.SelectedIndex = id(2)
        ComboBoxFast3.SelectedIndex = id(3)
        ComboBoxFast4.SelectedIndex = id(4)
        ComboBoxFast5.SelectedIndex = id(5)
        ComboBoxFast6.SelectedIndex = id(6)
        ComboBoxFast7.SelectedIndex = id(7)
        ComboBoxFast8.SelectedIndex = id(8)
        ComboBoxFast9.SelectedIndex = id(9)
        ComboBoxFast10.SelectedIndex = id(10)
        ComboBoxFast11.SelectedIndex = id(11)
        ComboBoxFast12.SelectedIndex = id(12)
        ComboBoxFast13.SelectedIndex = id(13)
        ComboBoxFast14.SelectedIndex = id(14)
        ComboBoxFast15.SelectedIndex = id(15)
    End Sub

    ''' <summary>
    ''' Single-value form of the same search. It returns 0 when the value is not found, so an
    ''' unknown id looks the same as the first entry.
    ''' </summary>
    Public Function decode_comandi(ByRef value As Integer) As Integer
        Dim id As Integer
        For j As Integer = 0 To comandiVelociId.Count - 1
            If (value = comandiVelociId.Item(j)) Then
                id = j
                Exit For
            End If
        Next
        Return id
    End Function


    'GESTIONE PESI IMPULSI

    Public Sub read_pesi_impulsi(ByRef values As Integer())
        ' values(0) has the layout written by imposta_pesi_impulsi: bit 15 is the comboPesatura1
        ' index and bits 8-9 the decimals.
        comboPesatura1.SelectedIndex = (values(0) And &H8000) \ 32768
        ' Both change handlers are called directly because setting a value equal to the current
        ' one raises no change event. The decimals must reach NumericUpDownPesoImpulsoCount1
        ' before its value is set below.
        comboPesatura1_SelectedIndexChanged(Nothing, Nothing)
        numUpDownDecimal1.Value = (values(0) And &H300) \ 256
        numUpDownDecimal1_ValueChanged(Nothing, Nothing)
        ' The pulse weight is scaled back by the decimals: 25 with 2 decimals shows 0.25.
        NumericUpDownPesoImpulsoCount1.Value = values(2) / (10 ^ numUpDownDecimal1.Value)
    End Sub

    Public Sub imposta_pesi_impulsi(ByRef values As Integer())
        ' Packs the weighing mode index into bit 15 and the decimals into bits 8-9, so index 1
        ' with 2 decimals gives 32768 + 512 = 33280. values(1) is always 0, and values(2) holds
        ' the weight as an integer: 0.25 with 2 decimals gives 25.
        values(0) = (comboPesatura1.SelectedIndex * 32768.0) + (numUpDownDecimal1.Value * 256.0)
        values(1) = 0
        values(2) = NumericUpDownPesoImpulsoCount1.Value * (10 ^ numUpDownDecimal1.Value)
    End Sub


    Private Sub ComboBoxPaeseRubrica_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxPaeseRubrica.SelectedIndexChanged
        ' Indexes 0 to 6 each pick a dialling prefix. Any other index, including -1, falls back to
        ' the prefix of index 0.
        If ComboBoxPaeseRubrica.SelectedIndex = 0 Then
            txtCodiceInternazionaleRubrica.Text = "+39"
        ElseIf ComboBoxPaeseRubrica.SelectedIndex = 1 Then
            txtCodiceInternazionaleRubrica.Text = "+33"
        ElseIf ComboBoxPaeseRubrica.SelectedIndex = 2 Then
            txtCodiceInternazionaleRubrica.Text = "+49"
        ElseIf ComboBoxPaeseRubrica.SelectedIndex = 3 Then
            txtCodiceInternazionaleRubrica.Text = "+44"
        ElseIf ComboBoxPaeseRubrica.SelectedIndex = 4 Then
            txtCodiceInternazionaleRubrica.Text = "+34"
        ElseIf ComboBoxPaeseRubrica.SelectedIndex = 5 Then
            txtCodiceInternazionaleRubrica.Text = "+385"
        ElseIf ComboBoxPaeseRubrica.SelectedIndex = 6 Then
            txtCodiceInternazionaleRubrica.Text = "+386"
        Else
            txtCodiceInternazionaleRubrica.Text = "+39"
        End If

        ' The number being added is reset to the prefix unless it already starts with "+".
        If Not (txtNumeroAggiungereRubrica.Text.StartsWith("+")) Then
            txtNumeroAggiungereRubrica.Text = txtCodiceInternazionaleRubrica.Text
        End If

    End Sub

    Private Sub btnEsportaRubrica_Click(sender As Object, e As EventArgs) Handles btnEsportaRubrica.Click, btnEsportaRubrica2.Click
        ' Any exception in the export, including one while reading the SIM, re-enables the
        ' phonebook group and shows the failure message.
        Try
            Dim sfd As SaveFileDialog = New SaveFileDialog
            sfd.Title = My.Resources.Resources.SelExportFile
            sfd.InitialDirectory = wkdir
            sfd.Filter = "(*.mySIM) | *.mySIM"
            If (sfd.ShowDialog() = DialogResult.OK) Then

                ' The phonebook group stays disabled while the SIM is read and the file is
                ' written.
                DratefenGroupBoxRubricaEstesa.Enabled = False

                Dim file As String = sfd.FileName

                ' The target file is deleted and recreated empty, so the append-mode writer below
                ' starts from an empty file instead of adding to old content.
                If (IO.File.Exists(file)) Then
                    IO.File.Delete(file)
                End If
                Dim stream As IO.FileStream = IO.File.Create(file)
                stream.Close()

                ' leggiRubricaSim and aggiorna_elenco_numeri are called before the loop reads
                ' posizioniOccupate and simNumeri.
                leggiRubricaSim()
                aggiorna_elenco_numeri()

                Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(file, True)
                For i As Integer = 0 To posizioniOccupate.Length - 1
                    ' Only positions flagged 1 in posizioniOccupate are written, one number per
                    ' line, in SIM order.
                    If posizioniOccupate(i) = 1 Then
                        sw.WriteLine(simNumeri(i))
                    End If
                Next
                sw.Close()
                DratefenGroupBoxRubricaEstesa.Enabled = True
                visualizzaMsg(My.Resources.Resources.RubricaExportSuccess)

            End If

        Catch ex As Exception
            DratefenGroupBoxRubricaEstesa.Enabled = True
            visualizzaMsg(My.Resources.Resources.RubricaExportFail)
        End Try

    End Sub

End Class

' Reads a device's configuration over Modbus RTU on a serial port and loads it into the wizard
' form's controls. receiveModbus opens the chosen COM port and hands it to mRtu. It then issues a
' fixed sequence of holding-register reads and decodes each reply into text, numbers, combobox
' indexes or checkbox states. Strings are rebuilt with ConvertiRegistriInStringa, command codes
' with decode_comandi, and timer times with CalcolaGiorno, CalcolaOre and CalcolaMinuti. An empty
' reply or any exception stops the sequence and goes to rcvModbusError, while pBar2 advances as
' groups of registers are done.
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every read came back non-empty and every control accepted its value.
    ''' An empty reply calls rcvModbusError with Nothing and returns False at once, so controls
    ''' filled so far keep the new values and the rest stay untouched; exceptions go to the Catch at
    ''' the end.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            ' The port is closed first if it is still open, so the Serial_Open call below starts
            ' from the COM port selected in cmbModbusCom with these settings rather than from an
            ' earlier session.
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            ' Line settings are 38400 baud, no parity, 8 data bits, one stop bit and no handshake,
            ' using the System.IO.Ports enumerations. SelectedItem is passed as it stands, so a
            ' port must be chosen in cmbModbusCom before this runs.
            mCom.Serial_Open(cmbModbusCom.SelectedItem, 38400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            ' mRtu is bound to the freshly opened port before its retry count, slave address 1 and
            ' timeout are set, and every Read_Holding_Registers call below goes through this link.
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 5
            mRtu.Address = 1
            mRtu.Timeout = 1000

            Dim rxData() As Int32
            ' Three registers from &HD0 go straight to read_pesi_impulsi without the empty-reply
            ' test that the later reads use.
            rxData = mRtu.Read_Holding_Registers(&HD0, 3)
            read_pesi_impulsi(rxData)
            ' Nine registers hold a phone number. The whole block becomes one string through
            ' ConvertiRegistriInStringa, which is used both for the country match and for the text
            ' box.
            rxData = mRtu.Read_Holding_Registers(&H3, 9)
            ' An empty array is how a failed read shows up. From this read on, each block checks
            ' for it before indexing, so rxData(0) is not touched after a failure.
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            Dim tmp As String = ConvertiRegistriInStringa(9, rxData)
            ' Index 0 is the fallback when no prefix matches. The loop skips key 0 and stops at
            ' the first key whose code starts the number, so dictionary keys must equal combobox
            ' item positions. If one code is a prefix of another, enumeration order decides which
            ' one wins.
            ComboBoxNazioneSim.SelectedIndex = 0
            For Each key As Integer In codiciInternazionali.Keys
                If key = 0 Then Continue For
                If tmp.StartsWith(codiciInternazionali(key)) Then
                    Me.ComboBoxNazioneSim.SelectedIndex = key
                    Exit For
                End If
            Next
            ' The full string is shown, prefix included; the matched country code is not stripped
            ' from it.
            TextBoxNUMIN1.Text = tmp

            'NUMIN2
            rxData = mRtu.Read_Holding_Registers(&HC, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' There is no separate enable register for this number. A zero first register reads as
            ' disabled (index 0) and anything else as enabled (index 1), while the same nine
            ' registers still become the text below.
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMIN2.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMIN2.SelectedIndex = 1
            End If
            ' The text is filled whatever the enable choice, so a disabled number still shows the
            ' string its registers produce.
            TextBoxNUMIN2.Text = ConvertiRegistriInStringa(9, rxData)

            'NUMIN3
            rxData = mRtu.Read_Holding_Registers(&H15, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMIN3.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMIN3.SelectedIndex = 1
            End If
            TextBoxNUMIN3.Text = ConvertiRegistriInStringa(9, rxData)

            'NUMIN4
            rxData = mRtu.Read_Holding_Registers(&H1E, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMIN4.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMIN4.SelectedIndex = 1
            End If
            TextBoxNUMIN4.Text = ConvertiRegistriInStringa(9, rxData)

            'NUMIN5
            rxData = mRtu.Read_Holding_Registers(&H27, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMIN5.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMIN5.SelectedIndex = 1
            End If
            TextBoxNUMIN5.Text = ConvertiRegistriInStringa(9, rxData)

            'verifica che nn ci siano numeri usipoti in piu'
            checkNUMIN_uguali()

            'NUMOUT
            rxData = mRtu.Read_Holding_Registers(&H30, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' The first output number has no enable combobox and is shown as received, while
            ' numbers 2 to 5 follow the zero-first-register rule.
            TextBoxNUMOUT1.Text = ConvertiRegistriInStringa(9, rxData)

            rxData = mRtu.Read_Holding_Registers(&H39, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMOUT2.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMOUT2.SelectedIndex = 1
            End If
            TextBoxNUMOUT2.Text = ConvertiRegistriInStringa(9, rxData)

            rxData = mRtu.Read_Holding_Registers(&H42, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMOUT3.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMOUT3.SelectedIndex = 1
            End If
            TextBoxNUMOUT3.Text = ConvertiRegistriInStringa(9, rxData)

            rxData = mRtu.Read_Holding_Registers(&H4B, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMOUT4.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMOUT4.SelectedIndex = 1
            End If
            TextBoxNUMOUT4.Text = ConvertiRegistriInStringa(9, rxData)

            rxData = mRtu.Read_Holding_Registers(&H54, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) = 0 Then
                ComboBoxAbilitaNUMOUT5.SelectedIndex = 0
            Else
                ComboBoxAbilitaNUMOUT5.SelectedIndex = 1
            End If
            TextBoxNUMOUT5.Text = ConvertiRegistriInStringa(9, rxData)
            ' pBar2 moves in fixed steps (10, 20, 50, 70, 80, 90, 100) at set points in the
            ' sequence, not in proportion to the registers read.
            pBar2.Value = 10

            'NRCredito
            rxData = mRtu.Read_Holding_Registers(&H5D, 5)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' The credit number spans five registers instead of nine, so ConvertiRegistriInStringa
            ' is given the count 5 to match the read.
            TextBoxNRCredito.Text = ConvertiRegistriInStringa(5, rxData)

            'Numero centro servizi
            rxData = mRtu.Read_Holding_Registers(&H62, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxNRCentroServizi.Text = ConvertiRegistriInStringa(9, rxData)

            'SMSCreditText
            rxData = mRtu.Read_Holding_Registers(&H6B, 9)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxSMSCreditText.Text = ConvertiRegistriInStringa(9, rxData)

            'conteggio impulsi ingressi
            rxData = mRtu.Read_Holding_Registers(&H78, 4)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Each value is split high word first: registers 1 and 500 give 1 * 65536 + 500 =
            ' 66036. A value beyond the NumericUpDown's Maximum makes the setter throw
            ' ArgumentOutOfRangeException, which the Catch turns into a failed read.
            NumericUpDownAlarmvalueCount1.Value = rxData(1) + rxData(0) * 65536
            NumericUpDownAlarmValueTot1.Value = rxData(3) + rxData(2) * 65536

            'AbilitaAllarmi(low byte)
            rxData = mRtu.Read_Holding_Registers(&H7C, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Each bit of the low byte enables one alarm: &H1 IN1, &H2 IN1R, &H4 Vrete, &H8
            ' VreteR, &H10 Count1, &H20 Tot1. VB treats a non-zero And result as True, so a set
            ' bit selects index 1.
            If rxData(0) And &H1 Then
                ComboBoxAlarmEnableIN1.SelectedIndex = 1
            Else
                ComboBoxAlarmEnableIN1.SelectedIndex = 0
            End If
            If rxData(0) And &H2 Then
                ComboBoxAlarmEnableIN1R.SelectedIndex = 1
            Else
                ComboBoxAlarmEnableIN1R.SelectedIndex = 0
            End If
            If rxData(0) And &H4 Then
                ComboBoxAlarmEnableVrete.SelectedIndex = 1
            Else
                ComboBoxAlarmEnableVrete.SelectedIndex = 0
            End If
            If rxData(0) And &H8 Then
                ComboBoxAlarmEnableVreteR.SelectedIndex = 1
            Else
                ComboBoxAlarmEnableVreteR.SelectedIndex = 0
            End If
            If rxData(0) And &H10 Then
                ComboBoxAlarmEnableCount1.SelectedIndex = 1
            Else
                ComboBoxAlarmEnableCount1.SelectedIndex = 0
            End If
            If rxData(0) And &H20 Then
                ComboBoxAlarmEnableTot1.SelectedIndex = 1
            Else
                ComboBoxAlarmEnableTot1.SelectedIndex = 0
            End If

            'costo zero
            rxData = mRtu.Read_Holding_Registers(&H7E, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Zero disables the zero-cost command and forces both comboboxes to 0. Any other value
            ' is a command ID looked up in comandiVelociId, and the position where it matches
            ' becomes the combobox index.
            If rxData(0) = 0 Then
                ComboBoxComandoCostoZeroEnable.SelectedIndex = 0
                ComboBoxComandoCostoZero.SelectedIndex = 0
            Else
                ComboBoxComandoCostoZeroEnable.SelectedIndex = 1
                ' If no ID matches, the loop ends without a selection, so ComboBoxComandoCostoZero
                ' keeps whatever index it had before this read.
                For i As Int32 = 0 To comandiVelociId.Count - 1
                    If rxData(0) = comandiVelociId(i) Then
                        ComboBoxComandoCostoZero.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If

            'temporizzazione uscita1
            rxData = mRtu.Read_Holding_Registers(&H7F, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' The raw register value goes to the control unchanged. It must lie within the
            ' NumericUpDown's Minimum and Maximum, or the setter throws and the Catch ends the
            ' read.
            numUpDownTemporizzazioneOut1.Value = rxData(0)

            'durata squillo
            rxData = mRtu.Read_Holding_Registers(&H80, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Values under 11 are raised to 11 before display, so a stored 5 appears as 11. Only
            ' the local array changes; the device is not written.
            If rxData(0) < 11 Then rxData(0) = 11
            NumericUpDownDurataSquillo.Value = rxData(0)

            'AbilitaIN-Out
            rxData = mRtu.Read_Holding_Registers(&H81, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Bit &H10 of this register selects the output type and bit &H1 the IN1 alarm type; no
            ' other bits are looked at here.
            If rxData(0) And &H10 Then
                ComboBoxOutType1.SelectedIndex = 1
            Else
                ComboBoxOutType1.SelectedIndex = 0
            End If
            If rxData(0) And &H1 Then
                ComboBoxAlarmIN1Type.SelectedIndex = 1
            Else
                ComboBoxAlarmIN1Type.SelectedIndex = 0
            End If

            'AbilitaSistema
            rxData = mRtu.Read_Holding_Registers(&H82, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            'tipologia sim 1 sim voce   2 sim dati
            If rxData(0) And &H1 Then
                ComboBoxTipoSIM.SelectedIndex = 1
                ' For a voice SIM each acknowledgement has three states: &H10 clear gives 0, &H10
                ' with &H100 gives 1, and &H10 without &H100 gives 2. For example, &H111 sets
                ' comboBoxRingAckVoce to 1 and &H011 sets it to 2; the SMS pair works the same way
                ' with &H20 and &H200.
                If rxData(0) And &H10 Then
                    If rxData(0) And &H100 Then
                        comboBoxRingAckVoce.SelectedIndex = 1
                    Else
                        comboBoxRingAckVoce.SelectedIndex = 2
                    End If
                Else : comboBoxRingAckVoce.SelectedIndex = 0
                End If
                If rxData(0) And &H20 Then
                    If rxData(0) And &H200 Then
                        ComboBoxSmsAckVoce.SelectedIndex = 1
                    Else
                        ComboBoxSmsAckVoce.SelectedIndex = 2
                    End If
                Else : ComboBoxSmsAckVoce.SelectedIndex = 0
                End If
            Else
                ComboBoxTipoSIM.SelectedIndex = 0
                ' For a data SIM each acknowledgement is only on or off, taken from bits &H10 and
                ' &H20; bits &H100 and &H200 are not consulted.
                If rxData(0) And &H10 Then
                    ComboBoxRingAckDati.SelectedIndex = 1
                Else
                    ComboBoxRingAckDati.SelectedIndex = 0
                End If
                If rxData(0) And &H20 Then
                    ComboBoxSmsAckDati.SelectedIndex = 1
                Else
                    ComboBoxSmsAckDati.SelectedIndex = 0
                End If
            End If

            ' Bits &H2, &H4, &H8 and &H40 of the same register apply whatever the SIM type.
            If rxData(0) And &H2 Then
                ComboBoxPin.SelectedIndex = 1
            Else
                ComboBoxPin.SelectedIndex = 0
            End If

            If rxData(0) And &H4 Then
                ComboBoxRedirezioneSMS.SelectedIndex = 1
            Else
                ComboBoxRedirezioneSMS.SelectedIndex = 0
            End If

            If rxData(0) And &H8 Then
                ComboBoxCreditMode.SelectedIndex = 1
            Else
                ComboBoxCreditMode.SelectedIndex = 0
            End If

            'abilita rubrica
            If rxData(0) And &H40 Then
                comboAbilRubrica.SelectedIndex = 1
            Else
                comboAbilRubrica.SelectedIndex = 0
            End If

            'AbilitaAlleatoriSMS
            rxData = mRtu.Read_Holding_Registers(&H87, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            If rxData(0) And &H1I Then
                CheckBoxInviaSMSIN1.Checked = True
            Else
                CheckBoxInviaSMSIN1.Checked = False
            End If
            If rxData(0) And &H2I Then
                CheckBoxInviaSMSIN1R.Checked = True
            Else
                CheckBoxInviaSMSIN1R.Checked = False
            End If
            If rxData(0) And &H4I Then
                CheckBoxInviaSMSVrete.Checked = True
            Else
                CheckBoxInviaSMSVrete.Checked = False
            End If
            If rxData(0) And &H8I Then
                CheckBoxInviaSMSVreteR.Checked = True
            Else
                CheckBoxInviaSMSVreteR.Checked = False
            End If
            If rxData(0) And &H10I Then
                CheckBoxSMSCount1.Checked = True
            Else
                CheckBoxSMSCount1.Checked = False
            End If
            If rxData(0) And &H20I Then
                CheckBoxInviaSMSTOT1.Checked = True
            Else
                CheckBoxInviaSMSTOT1.Checked = False
            End If

            'AbilitaAlleatoriOut
            rxData = mRtu.Read_Holding_Registers(&H88, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Uses the same six-bit layout as the SMS register just read, here setting whether
            ' each event runs an action.
            If rxData(0) And &H1I Then
                CheckBoxEseguiAzioneIN1.Checked = True
            Else
                CheckBoxEseguiAzioneIN1.Checked = False
            End If
            If rxData(0) And &H2I Then
                CheckBoxEseguiAzioneIN1R.Checked = True
            Else
                CheckBoxEseguiAzioneIN1R.Checked = False
            End If
            If rxData(0) And &H4I Then
                CheckBoxEsegueAzioneVRete.Checked = True
            Else
                CheckBoxEsegueAzioneVRete.Checked = False
            End If
            If rxData(0) And &H8I Then
                CheckBoxEsegueAzioneVReteR.Checked = True
            Else
                CheckBoxEsegueAzioneVReteR.Checked = False
            End If
            If rxData(0) And &H10I Then
                CheckBoxAzioneCount1.Checked = True
            Else
                CheckBoxAzioneCount1.Checked = False
            End If
            If rxData(0) And &H20I Then
                CheckBoxEseguiAzioneTOT1.Checked = True
            Else
                CheckBoxEseguiAzioneTOT1.Checked = False
            End If

            'abilitatipotimer
            rxData = mRtu.Read_Holding_Registers(&H89, 2)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            'Abilita timer
            Dim rxData_temp(1) As Int32
            ' The sizes declared here are discarded when the returned arrays are assigned, so the
            ' real lengths are those of the replies.
            Dim rxData_Tempi(4) As Int32

            'abilita tipo timer
            rxData_temp = mRtu.Read_Holding_Registers(&HBB, 1)
            If rxData_temp.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            'tempi
            rxData_Tempi = mRtu.Read_Holding_Registers(&HAF, 4)
            If rxData_Tempi.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            'Settaggio dei valori dal registro ricevuto per i TIMER decodificando ogni singolo bit
            'timer1
            If rxData(0) And &H100 Then
                ComboBoxAbilitaTimer1.SelectedIndex = 1
            Else
                ComboBoxAbilitaTimer1.SelectedIndex = 0
            End If
            'timer2
            If rxData(0) And &H1 Then
                ComboBoxAbilitaTimer2.SelectedIndex = 1
            Else
                ComboBoxAbilitaTimer2.SelectedIndex = 0
            End If
            'timer3
            If rxData(1) And &H100 Then
                ComboBoxAbilitaTimer3.SelectedIndex = 1
            Else
                ComboBoxAbilitaTimer3.SelectedIndex = 0
            End If
            'timer4
            If rxData(1) And &H1 Then
                ComboBoxAbilitaTimer4.SelectedIndex = 1
            Else
                ComboBoxAbilitaTimer4.SelectedIndex = 0
            End If

            '**************************************************************
            '******     falso timer, il dispositivo funziona come output
            '******     in questo caso il tempo < 0, ovvero non si puo spegnere
            '******     in autonomia.
            'timer1
            If (rxData(0) And &H300) = &H300 Then
                ComboBoxTipoTimer1.SelectedIndex = 0
                NumericUpDownTimerMinuti1.Value = rxData_Tempi(0)
            ElseIf (rxData(0) And &H300) = &H100 Then

                If (rxData_temp(0) And &H10) Then

                    ComboBoxTipoTimer1.SelectedIndex = 2
                    ' The day is shown one-based, so a CalcolaGiorno result of 2 displays 3. Then
                    ' day * 1440 is subtracted in place, leaving the time within the day: a raw
                    ' 2950 with day 2 leaves 2950 - 2880 = 70 for the hour and minute split.
                    NumericUpDownGiornoTimerMensile1.Value = CalcolaGiorno(rxData_Tempi(0)) + 1

                    rxData_Tempi(0) -= CalcolaGiorno(rxData_Tempi(0)) * 1440
                    NumericUpDownOreTimerMensile1.Value = CalcolaOre(rxData_Tempi(0))

                    ' After hours * 60 is removed, only the minutes within the hour remain: 70
                    ' with one hour leaves 10. rxData_Tempi(0) is changed in place, which touches
                    ' no other timer because each timer has its own element.
                    rxData_Tempi(0) -= CalcolaOre(rxData_Tempi(0)) * 60
                    NumericUpDownMinutiTimerMensile1.Value = CalcolaMinuti(rxData_Tempi(0))

                Else

                    ' A weekly timer's value is split straight into hours and minutes, with no day
                    ' step.
                    ComboBoxTipoTimer1.SelectedIndex = 1
                    NumericUpDownOreTimerSettimanale1.Value = CalcolaOre(rxData_Tempi(0))

                    rxData_Tempi(0) -= CalcolaOre(rxData_Tempi(0)) * 60
                    NumericUpDownMinutiTimerSettimanale1.Value = CalcolaMinuti(rxData_Tempi(0))

                End If
            Else
                ' Reached when &H100 is clear (the pair is 0 or &H200 alone). The timer shows as
                ' disabled, type 0, and the raw value as minutes.
                ComboBoxAbilitaTimer1.SelectedIndex = 0
                ComboBoxTipoTimer1.SelectedIndex = 0
                NumericUpDownTimerMinuti1.Value = rxData_Tempi(0)
            End If

            'timer2
            If (rxData(0) And &H3) = &H3 Then
                ComboBoxTipoTimer2.SelectedIndex = 0
                NumericUpDownTimerMinuti2.Value = rxData_Tempi(1)
            ElseIf (rxData(0) And &H3) = &H1 Then

                If (rxData_temp(0) And &H20) Then

                    ComboBoxTipoTimer2.SelectedIndex = 2
                    NumericUpDownGiornoTimerMensile2.Value = CalcolaGiorno(rxData_Tempi(1)) + 1

                    rxData_Tempi(1) -= CalcolaGiorno(rxData_Tempi(1)) * 1440
                    NumericUpDownOreTimerMensile2.Value = CalcolaOre(rxData_Tempi(1))

                    rxData_Tempi(1) -= CalcolaOre(rxData_Tempi(1)) * 60
                    NumericUpDownMinutiTimerMensile2.Value = CalcolaMinuti(rxData_Tempi(1))

                Else

                    ComboBoxTipoTimer2.SelectedIndex = 1
                    NumericUpDownOreTimerSettimanale2.Value = CalcolaOre(rxData_Tempi(1))

                    rxData_Tempi(1) -= CalcolaOre(rxData_Tempi(1)) * 60
                    NumericUpDownMinutiTimerSettimanale2.Value = CalcolaMinuti(rxData_Tempi(1))

                End If
            Else
                ComboBoxAbilitaTimer2.SelectedIndex = 0
                ComboBoxTipoTimer2.SelectedIndex = 0
                NumericUpDownTimerMinuti2.Value = rxData_Tempi(1)
            End If

            'timer3
            If (rxData(1) And &H300) = &H300 Then
                ComboBoxTipoTimer3.SelectedIndex = 0
                NumericUpDownTimerMinuti3.Value = rxData_Tempi(2)
            ElseIf (rxData(1) And &H300) = &H100 Then

                If (rxData_temp(0) And &H40) Then

                    ComboBoxTipoTimer3.SelectedIndex = 2
                    NumericUpDownGiornoTimerMensile3.Value = CalcolaGiorno(rxData_Tempi(2)) + 1

                    rxData_Tempi(2) -= CalcolaGiorno(rxData_Tempi(2)) * 1440
                    NumericUpDownOreTimerMensile3.Value = CalcolaOre(rxData_Tempi(2))

                    rxData_Tempi(2) -= CalcolaOre(rxData_Tempi(2)) * 60
                    NumericUpDownMinutiTimerMensile3.Value = CalcolaMinuti(rxData_Tempi(2))

                Else

                    ComboBoxTipoTimer3.SelectedIndex = 1
                    NumericUpDownOreTimerSettimanale3.Value = CalcolaOre(rxData_Tempi(2))

                    rxData_Tempi(2) -= CalcolaOre(rxData_Tempi(2)) * 60
                    NumericUpDownMinutiTimerSettimanale3.Value = CalcolaMinuti(rxData_Tempi(2))

                End If
            Else
                ComboBoxAbilitaTimer3.SelectedIndex = 0
                ComboBoxTipoTimer3.SelectedIndex = 0
                NumericUpDownTimerMinuti3.Value = rxData_Tempi(2)
            End If

            'timer4
            If (rxData(1) And &H3) = &H3 Then
                ComboBoxTipoTimer4.SelectedIndex = 0
                NumericUpDownTimerMinuti4.Value = rxData_Tempi(3)
            ElseIf (rxData(1) And &H3) = &H1 Then

                If (rxData_temp(0) And &H80) Then

                    ComboBoxTipoTimer4.SelectedIndex = 2
                    NumericUpDownGiornoTimerMensile4.Value = CalcolaGiorno(rxData_Tempi(3)) + 1

                    rxData_Tempi(3) -= CalcolaGiorno(rxData_Tempi(3)) * 1440
                    NumericUpDownOreTimerMensile4.Value = CalcolaOre(rxData_Tempi(3))

                    rxData_Tempi(3) -= CalcolaOre(rxData_Tempi(3)) * 60
                    NumericUpDownMinutiTimerMensile4.Value = CalcolaMinuti(rxData_Tempi(3))

                Else

                    ComboBoxTipoTimer4.SelectedIndex = 1
                    NumericUpDownOreTimerSettimanale4.Value = CalcolaOre(rxData_Tempi(3))

                    rxData_Tempi(3) -= CalcolaOre(rxData_Tempi(3)) * 60
                    NumericUpDownMinutiTimerSettimanale4.Value = CalcolaMinuti(rxData_Tempi(3))

                End If
            Else
                ComboBoxAbilitaTimer4.SelectedIndex = 0
                ComboBoxTipoTimer4.SelectedIndex = 0
                NumericUpDownTimerMinuti4.Value = rxData_Tempi(3)
            End If



            'lunedi
            rxData = mRtu.Read_Holding_Registers(&HB4, 7)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            'lunedi timer 1
            If rxData(0) And &H10I Then
                CheckBoxLunTimer1.Checked = True
            Else
                CheckBoxLunTimer1.Checked = False
            End If
            'lunedi timer 2
            If rxData(0) And &H20I Then
                CheckBoxLunTimer2.Checked = True
            Else
                CheckBoxLunTimer2.Checked = False
            End If
            'lunedi timer 3
            If rxData(0) And &H40I Then
                CheckBoxLunTimer3.Checked = True
            Else
                CheckBoxLunTimer3.Checked = False
            End If
            'lunedi timer 4
            If rxData(0) And &H80I Then
                CheckBoxLunTimer4.Checked = True
            Else
                CheckBoxLunTimer4.Checked = False
            End If

            'martedì 
            'martedì timer 1
            If rxData(1) And &H10 Then
                CheckBoxMarTimer1.Checked = True
            Else
                CheckBoxMarTimer1.Checked = False
            End If
            'martedì timer 2
            If rxData(1) And &H20 Then
                CheckBoxMarTimer2.Checked = True
            Else
                CheckBoxMarTimer2.Checked = False
            End If
            'martedì timer 3
            If rxData(1) And &H40 Then
                CheckBoxMarTimer3.Checked = True
            Else
                CheckBoxMarTimer3.Checked = False
            End If
            'martedì timer 4
            If rxData(1) And &H80 Then
                CheckBoxMarTimer4.Checked = True
            Else
                CheckBoxMarTimer4.Checked = False
            End If

            'mercoledi
            'mercoledi timer 1
            If rxData(2) And &H10 Then
                CheckBoxMerTimer1.Checked = True
            Else
                CheckBoxMerTimer1.Checked = False
            End If
            'mercoledi timer 2
            If rxData(2) And &H20 Then
                CheckBoxMerTimer2.Checked = True
            Else
                CheckBoxMerTimer2.Checked = False
            End If
            'mercoledi timer 3
            If rxData(2) And &H40 Then
                CheckBoxMerTimer3.Checked = True
            Else
                CheckBoxMerTimer3.Checked = False
            End If
            'mercoledi timer 4
            If rxData(2) And &H80 Then
                CheckBoxMerTimer4.Checked = True
            Else
                CheckBoxMerTimer4.Checked = False
            End If

            'giovedi
            'giovedi timer 1
            If rxData(3) And &H10 Then
                CheckBoxGioTimer1.Checked = True
            Else
                CheckBoxGioTimer1.Checked = False
            End If
            'giovedi timer 2
            If rxData(3) And &H20 Then
                CheckBoxGioTimer2.Checked = True
            Else
                CheckBoxGioTimer2.Checked = False
            End If
            'giovedi timer 3
            If rxData(3) And &H40 Then
                CheckBoxGioTimer3.Checked = True
            Else
                CheckBoxGioTimer3.Checked = False
            End If
            'giovedi timer 4
            If rxData(3) And &H80 Then
                CheckBoxGioTimer4.Checked = True
            Else
                CheckBoxGioTimer4.Checked = False
            End If

            'venerdi
            'venerdi timer 1
            If rxData(4) And &H10 Then
                CheckBoxVenTimer1.Checked = True
            Else
                CheckBoxVenTimer1.Checked = False
            End If
            'venerdi timer 2
            If rxData(4) And &H20 Then
                CheckBoxVenTimer2.Checked = True
            Else
                CheckBoxVenTimer2.Checked = False
            End If
            'venerdi timer 3
            If rxData(4) And &H40 Then
                CheckBoxVenTimer3.Checked = True
            Else
                CheckBoxVenTimer3.Checked = False
            End If
            'venerdi timer 4
            If rxData(4) And &H80 Then
                CheckBoxVenTimer4.Checked = True
            Else
                CheckBoxVenTimer4.Checked = False
            End If

            'sabato
            'sabato timer 1
            If rxData(5) And &H10 Then
                CheckBoxSabTimer1.Checked = True
            Else
                CheckBoxSabTimer1.Checked = False
            End If
            'sabato timer 2
            If rxData(5) And &H20 Then
                CheckBoxSabTimer2.Checked = True
            Else
                CheckBoxSabTimer2.Checked = False
            End If
            'sabato timer 3
            If rxData(5) And &H40 Then
                CheckBoxSabTimer3.Checked = True
            Else
                CheckBoxSabTimer3.Checked = False
            End If
            'sabato timer 4
            If rxData(5) And &H80 Then
                CheckBoxSabTimer4.Checked = True
            Else
                CheckBoxSabTimer4.Checked = False
            End If

            'domenica
            'domenica timer 1
            If rxData(6) And &H10 Then
                CheckBoxDomTimer1.Checked = True
            Else
                CheckBoxDomTimer1.Checked = False
            End If
            'domenica timer 2
            If rxData(6) And &H20 Then
                CheckBoxDomTimer2.Checked = True
            Else
                CheckBoxDomTimer2.Checked = False
            End If
            'domenica timer 3
            If rxData(6) And &H40 Then
                CheckBoxDomTimer3.Checked = True
            Else
                CheckBoxDomTimer3.Checked = False
            End If
            'domenica timer 4
            If rxData(6) And &H80 Then
                CheckBoxDomTimer4.Checked = True
            Else
                CheckBoxDomTimer4.Checked = False
            End If




            'Comandi di Q in
            rxData = mRtu.Read_Holding_Registers(&HA5, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ComboBoxComandoIN1.SelectedIndex = decode_comandi(rxData(0))
            ComboBoxComandoIN1R.SelectedIndex = decode_comandi(rxData(1))
            ComboBoxComandoBlackout.SelectedIndex = decode_comandi(rxData(2))
            ComboBoxComandoBlackoutR.SelectedIndex = decode_comandi(rxData(3))
            ComboBoxComandoCount1.SelectedIndex = decode_comandi(rxData(4))
            ComboBoxComandoTot1.SelectedIndex = decode_comandi(rxData(5))

            'ComandiTimer
            rxData = mRtu.Read_Holding_Registers(&HAB, 4)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ComboBoxComandoTimer1.SelectedIndex = decode_comandi(rxData(0))
            ComboBoxComandoTimer2.SelectedIndex = decode_comandi(rxData(1))
            ComboBoxComandoTimer3.SelectedIndex = decode_comandi(rxData(2))
            ComboBoxComandoTimer4.SelectedIndex = decode_comandi(rxData(3))

            'pincode
            rxData = mRtu.Read_Holding_Registers(&H8C, 5)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Five registers hold the PIN text.
            TextBoxPinCode.Text = ConvertiRegistriInStringa(5, rxData)

            'Operatore
            rxData = mRtu.Read_Holding_Registers(&HCF, 1)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' The register value is used directly as the operator index, so it must be a valid
            ' item position or the setter throws.
            ComboBoxOperatore.SelectedIndex = rxData(0)

            'Delay
            rxData = mRtu.Read_Holding_Registers(&H83, 4)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            NumericUpDownDelayIN1.Value = rxData(0)
            NumericUpDownDelayIN1R.Value = rxData(1)
            NumericUpDownDelayVreteAlarm.Value = rxData(2)
            NumericUpDownDelayVreteAlarmR.Value = rxData(3)
            pBar2.Value = 20

            'velocizzzazione
            rxData = mRtu.Read_Holding_Registers(&H95, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            decode_comandiVeloci(rxData)
            pBar2.Value = 50
            '*****************************************************************
            'ora ci sono tutte le label
            rxData = mRtu.Read_Holding_Registers(&HE0, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Labels use six registers. Exactly one trailing space is removed, so a label ending
            ' in two spaces keeps one.
            Dim tempTxt As String = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelIN1.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelIN1.Text = tempTxt
            End If

            rxData = mRtu.Read_Holding_Registers(&HE6, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelCount1.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelCount1.Text = tempTxt
            End If
            pBar2.Value = 70

            rxData = mRtu.Read_Holding_Registers(&HEC, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelTot1.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelTot1.Text = tempTxt
            End If

            rxData = mRtu.Read_Holding_Registers(&HFC, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelOUT1.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelOUT1.Text = tempTxt
            End If

            rxData = mRtu.Read_Holding_Registers(&H132, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelEnable.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelEnable.Text = tempTxt
            End If

            rxData = mRtu.Read_Holding_Registers(&H138, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelDisable.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelDisable.Text = tempTxt
            End If

            rxData = mRtu.Read_Holding_Registers(&H13E, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelOpen.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelOpen.Text = tempTxt
            End If

            rxData = mRtu.Read_Holding_Registers(&H144, 6)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            tempTxt = ConvertiRegistriInStringa(6, rxData)
            If tempTxt.EndsWith(" ") Then
                TextBoxLabelClose.Text = tempTxt.Remove(tempTxt.Length - 1, 1)
            Else : TextBoxLabelClose.Text = tempTxt
            End If
            pBar2.Value = 80

            rxData = mRtu.Read_Holding_Registers(&H14A, 8)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' This label uses eight registers and the same one-space trim, done on the variable
            ' before the text box is set.
            tempTxt = ConvertiRegistriInStringa(8, rxData)
            If tempTxt.EndsWith(" ") Then
                tempTxt = tempTxt.Remove(tempTxt.Length - 1, 1)
            End If
            TextBoxLabelVrete.Text = tempTxt


            ' Alarm texts use sixteen registers and are shown untrimmed.
            rxData = mRtu.Read_Holding_Registers(&H152, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxAlarmTextIN1.Text = ConvertiRegistriInStringa(16, rxData)

            rxData = mRtu.Read_Holding_Registers(&H162, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxAlarmTextIN1R.Text = ConvertiRegistriInStringa(16, rxData)

            pBar2.Value = 90

            rxData = mRtu.Read_Holding_Registers(&H172, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxAlarmTextCount1.Text = ConvertiRegistriInStringa(16, rxData)

            rxData = mRtu.Read_Holding_Registers(&H182, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxAlarmTextTot1.Text = ConvertiRegistriInStringa(16, rxData)

            rxData = mRtu.Read_Holding_Registers(&H192, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxAlarmVreteText.Text = ConvertiRegistriInStringa(16, rxData)


            rxData = mRtu.Read_Holding_Registers(&H1A2, 16)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            TextBoxAlarmVreteTextR.Text = ConvertiRegistriInStringa(16, rxData)


            rxData = mRtu.Read_Holding_Registers(&H116, 8)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' This label uses eight registers and, unlike the labels above, is shown without the
            ' trailing-space trim.
            TextBoxLabelSoglia.Text = ConvertiRegistriInStringa(8, rxData)

            'data e ora
            rxData = mRtu.Read_Holding_Registers(&H93, 2)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            Dim tempo As Integer
            ' Holds the seconds since 2000-01-01 00:00:00 as a 32-bit value, high word first. The
            ' 65536.0 literal makes the product a Double, which is converted back to Integer on
            ' assignment; a total at or above 2^31 raises OverflowException, handled by the Catch.
            ' For example, registers 1 and 0 give 65536 seconds, which is 18:12:16 on the base
            ' day.
            tempo = rxData(0) * 65536.0 + rxData(1)
            Dim tempoBase As New DateTime(2000, 1, 1, 0, 0, 0)
            Dim dataOra As DateTime
            dataOra = DateAdd(DateInterval.Second, tempo, tempoBase)

            ' The year control holds the offset from 2000, so the base year itself shows as 0.
            NumUpDownYear.Value = dataOra.Year - 2000
            NumUpDownMonth.Value = dataOra.Month
            NumUpDownDay.Value = dataOra.Day
            NumUpDownHour.Value = dataOra.Hour
            NumUpDownMinute.Value = dataOra.Minute
            NumUpDownSecond.Value = dataOra.Second

            ' The sizes declared here are replaced by the arrays returned below.
            Dim readGiornoSettimanaleTempo(1) As Int32
            Dim readMensileTempo(10) As Int32
            Dim readGiornoMensileTempo(1) As Int32

            rxData = mRtu.Read_Holding_Registers(&HBF, 2)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Only the first of the two registers is used, and only its &H100 bit, for the IN1
            ' increment enable.
            If rxData(0) And &H100 Then
                ComboBoxAbilitaIncrementoIN1.SelectedIndex = 1
            Else
                ComboBoxAbilitaIncrementoIN1.SelectedIndex = 0
            End If

            ' Bit &H1 of register &HB3 marks the weekly increment period.
            readGiornoSettimanaleTempo = mRtu.Read_Holding_Registers(&HB3, 1)
            If readGiornoSettimanaleTempo.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Re-reads the seven day registers already used for the timers; here only bit &H1 of
            ' each one matters.
            readMensileTempo = mRtu.Read_Holding_Registers(&HB4, 7)
            If readMensileTempo.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' &HBB is the register read earlier for the monthly timer flags; here its bit &H1
            ' marks the monthly period.
            readGiornoMensileTempo = mRtu.Read_Holding_Registers(&HBB, 1)
            If readGiornoMensileTempo.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Index 2 is the default, and the three tests below run in order so the last one that
            ' holds wins: the &HBB bit beats all-days, which beats the &HB3 bit. For example, the
            ' weekly bit set and all seven day bits set, with the &HBB bit clear, gives 1.
            ComboBoxTempoIncrementoIN1.SelectedIndex = 2

            If readGiornoSettimanaleTempo(0) And &H1 Then
                ComboBoxTempoIncrementoIN1.SelectedIndex = 0
            End If
            ' Each term is 0 or 1, so the bitwise And of all seven is non-zero only when bit &H1
            ' is set in every day register from &HB4 to &HBA.
            If ((readMensileTempo(0) And &H1) And (readMensileTempo(1) And &H1) And (readMensileTempo(2) And &H1) And (readMensileTempo(3) And &H1) And (readMensileTempo(4) And &H1) And (readMensileTempo(5) And &H1) And (readMensileTempo(6) And &H1)) Then
                ComboBoxTempoIncrementoIN1.SelectedIndex = 1
            End If

            If readGiornoMensileTempo(0) And &H1 Then
                ComboBoxTempoIncrementoIN1.SelectedIndex = 2
            End If

            rxData = mRtu.Read_Holding_Registers(&HF2, 10)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Ten registers hold the alarm text for the IN1 increment.
            TextBoxAlarmIncr1.Text = ConvertiRegistriInStringa(10, rxData)

            rxData = mRtu.Read_Holding_Registers(&HBD, 2)
            If rxData.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Built high word first like the counters. The Double result is converted to the
            ' NumericUpDown's Decimal and must fall within its range.
            NumericUpDownSoglia1.Value = rxData(0) * 65536.0 + rxData(1)


            pBar2.Value = 100
            ' The port is closed and the success message shown only after the final read has been
            ' decoded.
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.ReadOk)

            Return True
        Catch ex As Exception
            ' Serial errors, Modbus errors and values rejected by controls all land here. The
            ' exception is passed to rcvModbusError in place of Nothing, and controls set before
            ' the failure keep their new values.
            rcvModbusError(ex)
            Return False
        End Try
    End Function

End Class

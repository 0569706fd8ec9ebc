' Writes the settings entered in this form into a device over Modbus RTU on the serial port chosen
' in cmbModbusCom. The method works through a fixed series of register-block writes, mostly in
' rising address order. Before each write it fills the shared Integer buffer Datain from text
' boxes, combos, check boxes and numeric fields, packing flags into bits and larger numbers into
' high and low 16-bit words. Any write that returns an empty byte array stops the sequence: it
' calls sendModbusError and returns False, leaving later registers unwritten. After the
' configuration, it writes the clock as seconds since 2000-01-01 and three timed command words to
' register 202. It then closes the port, advancing the caller's progress bar at checkpoints along
' the way.
Imports System
Imports System.IO.Ports
Imports System.Security.Cryptography

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the whole sequence up to the final command has run. The sh flag is
    ''' passed to sendModbusError on every failure, and it gates the success message at the end.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean

        ' Any exception raised inside this block goes to the Catch below, which passes it to
        ' sendModbusError and returns False. That covers a port that fails to open, an impossible
        ' date, or a progress value the bar rejects.
        Try
            'apertura porta seriale
            If (mCom.Serial_isOpen()) Then
                ' A port left open, for example by an earlier call that returned early, is closed
                ' so the open below uses the current combo selection.
                mCom.Serial_Close()
            End If
            ' The port runs at 38400 baud with no parity, 8 data bits, one stop bit and no
            ' handshake.
            mCom.Serial_Open(CStr(cmbModbusCom.SelectedItem), 38400, Parity.None, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' Every request below goes to device address 1, with the retry count and timeout set
            ' here.
            mRtu.nRetry = 1
            mRtu.Address = 1
            mRtu.Timeout = 1000
            ' The declaration gives 11 slots (indices 0 to 10). Each write sends only its first n
            ' elements, so slots beyond n can still hold values from earlier steps without
            ' affecting that write.
            Dim Datain(10) As Integer
            Dim info As Byte()
            ConvertiStringaInRegistri(TextBoxNUMIN1.Text, 9, Datain, 0)
            ' Registers 3, 12, 21, 30 and 39 form back-to-back 9-register blocks, one per NUMIN
            ' text box. A reply of zero bytes is treated as failure, here and after every write
            ' below.
            info = mRtu.Write_Multiple_Register(3, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMIN2.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(12, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMIN3.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(21, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMIN4.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(30, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMIN5.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(39, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' The progress bar is moved only at fixed checkpoints (5, 8, 10, 15, 20, 90, 100), not
            ' after every write.
            pBar1.Value = 5
            ConvertiStringaInRegistri(TextBoxNUMOUT1.Text, 9, Datain, 0)
            ' The five NUMOUT blocks continue the same 9-register layout from 48 to 92.
            info = mRtu.Write_Multiple_Register(48, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMOUT2.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(57, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMOUT3.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(66, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMOUT4.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(75, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNUMOUT5.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(84, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 8
            ConvertiStringaInRegistri(TextBoxNRCredito.Text, 5, Datain, 0)
            ' The credit number takes 5 registers (93 to 97). The service-centre and credit-text
            ' blocks follow at 98 and 107, 9 registers each.
            info = mRtu.Write_Multiple_Register(93, 5, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxNRCentroServizi.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(98, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxSMSCreditText.Text, 9, Datain, 0)
            info = mRtu.Write_Multiple_Register(107, 9, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Registers 116 and 117 are always written as zero.
            Datain(0) = 0
            Datain(1) = 0
            info = mRtu.Write_Multiple_Register(116, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Dim tmp As Integer
            ' Convert.ToInt32 rounds the decimal value to the nearest integer, with halves going
            ' to the even neighbour.
            tmp = Convert.ToInt32(NumericUpDownAlarmvalueCount1.Value)
            ' The count is split into a high word and a low word. For example, 70000 gives 70000 \
            ' 65536 = 1 and 70000 And 65535 = 4464.
            Datain(0) = tmp \ 65536
            Datain(1) = tmp And 65535
            info = mRtu.Write_Multiple_Register(120, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 10
            tmp = Convert.ToInt32(NumericUpDownAlarmValueTot1.Value)
            Datain(0) = tmp \ 65536
            Datain(1) = tmp And 65535
            info = mRtu.Write_Multiple_Register(122, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 15
            ' Builds a flag word in which each combo contributes one bit, assuming indices 0 or 1.
            ' The bits are IN1 = 1, IN1R = 2, Vrete = 4, VreteR = 8, Count1 = 16 and Tot1 = 32.
            ' For example, IN1 and Count1 at index 1 give 17.
            Datain(0) = ComboBoxAlarmEnableIN1.SelectedIndex + (ComboBoxAlarmEnableIN1R.SelectedIndex * 2)
            Datain(0) = Datain(0) + (ComboBoxAlarmEnableVrete.SelectedIndex * 4) + (ComboBoxAlarmEnableVreteR.SelectedIndex * 8)
            Datain(0) = Datain(0) + (ComboBoxAlarmEnableCount1.SelectedIndex * 16)
            Datain(0) = Datain(0) + (ComboBoxAlarmEnableTot1.SelectedIndex * 32)
            Datain(1) = 0
            info = mRtu.Write_Multiple_Register(124, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Index 0 of the enable combo writes 0. Otherwise the chosen command's position is
            ' mapped through comandiVelociId before writing.
            If ComboBoxComandoCostoZeroEnable.SelectedIndex = 0 Then
                Datain(0) = 0
            Else
                Datain(0) = comandiVelociId(ComboBoxComandoCostoZero.SelectedIndex)
            End If
            info = mRtu.Write_Multiple_Register(126, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Registers 127 and 128 each take one plain value from a numeric control.
            Datain(0) = Convert.ToInt32(numUpDownTemporizzazioneOut1.Value)
            info = mRtu.Write_Multiple_Register(127, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            Datain(0) = Convert.ToInt32(NumericUpDownDurataSquillo.Value)
            info = mRtu.Write_Multiple_Register(128, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 20
            ' Output type goes in bit 4 and up, and alarm input type in the low bits. For example,
            ' indices 1 and 1 give 17.
            Datain(0) = ComboBoxOutType1.SelectedIndex * 16
            Datain(0) = Datain(0) + (ComboBoxAlarmIN1Type.SelectedIndex * 1)
            info = mRtu.Write_Multiple_Register(129, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Any SIM type index of 1 or more takes this branch and sets bit 0. Index 0 takes the
            ' other branch, where bit 0 stays clear.
            If ComboBoxTipoSIM.SelectedIndex >= 1 Then
                Datain(0) = 1
                ' Ring acknowledgement: index 1 sets bits 4 and 8 (16 + 256), index 2 sets bit 4
                ' only, and index 0 adds nothing.
                If comboBoxRingAckVoce.SelectedIndex = 0 Then

                ElseIf comboBoxRingAckVoce.SelectedIndex = 1 Then
                    Datain(0) = Datain(0) + 16 + 256
                ElseIf comboBoxRingAckVoce.SelectedIndex = 2 Then
                    Datain(0) = Datain(0) + 16
                End If

                ' SMS acknowledgement follows the same pattern one bit higher: index 1 sets 32 +
                ' 512, and index 2 sets 32 only.
                If ComboBoxSmsAckVoce.SelectedIndex = 0 Then

                ElseIf ComboBoxSmsAckVoce.SelectedIndex = 1 Then
                    Datain(0) = Datain(0) + 32 + 512
                ElseIf ComboBoxSmsAckVoce.SelectedIndex = 2 Then
                    Datain(0) = Datain(0) + 32
                End If

                ' PIN, redirection, credit mode and phonebook add bits 1, 2, 3 and 6. For example,
                ' ring index 1, SMS index 2 and PIN index 1 give 1 + 272 + 32 + 2 = 307.
                Datain(0) = Datain(0) + (ComboBoxPin.SelectedIndex * 2) + (ComboBoxRedirezioneSMS.SelectedIndex * 4) + (ComboBoxCreditMode.SelectedIndex * 8) + (comboAbilRubrica.SelectedIndex * 64)
            Else
                ' The data SIM branch sets the same bits 16 and 32 as the voice branch. The extra
                ' bits 32*8 = 256 and 32*16 = 512 come from ComboBoxRingAckDati and
                ' ComboBoxSmsAckDati, as option 1 does for the voice combos.
                Datain(0) = 0 + (ComboBoxRingAckDati.SelectedIndex * 16) + (ComboBoxSmsAckDati.SelectedIndex * 32) + (ComboBoxRingAckDati.SelectedIndex * 32 * 8) + (ComboBoxSmsAckDati.SelectedIndex * 32 * 16)
                ' For example, RingAckDati and SmsAckDati both at index 1, with the other combos
                ' at 0, give 16 + 32 + 256 + 512 = 816.
                Datain(0) = Datain(0) + (ComboBoxPin.SelectedIndex * 2) + (ComboBoxRedirezioneSMS.SelectedIndex * 4) + (ComboBoxCreditMode.SelectedIndex * 8) + (comboAbilRubrica.SelectedIndex * 64)
            End If
            info = mRtu.Write_Multiple_Register(130, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            'delay --------------------------------------------------------------
            ReDim Datain(5)
            ' The ReDim above gives a fresh zeroed buffer of six slots. Four delays go to 131 to
            ' 134.
            Datain(0) = Convert.ToInt32(NumericUpDownDelayIN1.Value)
            Datain(1) = Convert.ToInt32(NumericUpDownDelayIN1R.Value)
            Datain(2) = Convert.ToInt32(NumericUpDownDelayVreteAlarm.Value)
            Datain(3) = Convert.ToInt32(NumericUpDownDelayVreteAlarmR.Value)
            info = mRtu.Write_Multiple_Register(131, 4, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            'SMS
            Datain(0) = 0
            ' The SMS flags use the same bit positions as the enable word at 124: IN1 = 1 through
            ' Tot1 = 32.
            If CheckBoxInviaSMSIN1.Checked Then
                Datain(0) = 1
            End If
            If CheckBoxInviaSMSIN1R.Checked Then
                Datain(0) = Datain(0) + 2
            End If
            If CheckBoxInviaSMSVrete.Checked Then
                Datain(0) = Datain(0) + 4
            End If
            If CheckBoxInviaSMSVreteR.Checked Then
                Datain(0) = Datain(0) + 8
            End If
            If CheckBoxSMSCount1.Checked Then
                Datain(0) = Datain(0) + 16
            End If
            If CheckBoxInviaSMSTOT1.Checked Then
                Datain(0) = Datain(0) + 32
            End If

            info = mRtu.Write_Multiple_Register(135, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Datain(0) = 0
            ' The action flags use the same bit layout for register 136.
            If CheckBoxEseguiAzioneIN1.Checked Then
                Datain(0) = 1
            End If
            If CheckBoxEseguiAzioneIN1R.Checked Then
                Datain(0) = Datain(0) + 2
            End If
            If CheckBoxEsegueAzioneVRete.Checked Then
                Datain(0) = Datain(0) + 4
            End If
            If CheckBoxEsegueAzioneVReteR.Checked Then
                Datain(0) = Datain(0) + 8
            End If
            If CheckBoxAzioneCount1.Checked Then
                Datain(0) = Datain(0) + 16
            End If
            If CheckBoxEseguiAzioneTOT1.Checked Then
                Datain(0) = Datain(0) + 32
            End If

            info = mRtu.Write_Multiple_Register(136, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            'Gestione Timer------------------------------------------------------------
            Datain(0) = 0
            Datain(1) = 0
            ' Register 137 holds timer 1 in its high byte and timer 2 in its low byte; register
            ' 138 holds timers 3 and 4 the same way. An enabled timer sets the enable bit (256 or
            ' 1), and type index 0 also sets the next bit. For example, timer 1 enabled with type
            ' 0 and timer 2 enabled with type 1 give 256 + 512 + 1 = 769.
            If ComboBoxAbilitaTimer1.SelectedIndex = 0 Then
            Else
                If ComboBoxTipoTimer1.SelectedIndex > 0 Then
                    Datain(0) = Datain(0) + 256
                Else
                    Datain(0) = Datain(0) + 256 + 512
                End If
            End If
            If ComboBoxAbilitaTimer2.SelectedIndex = 0 Then
            Else
                If ComboBoxTipoTimer2.SelectedIndex > 0 Then
                    Datain(0) = Datain(0) + 1
                Else
                    Datain(0) = Datain(0) + 1 + 2
                End If
            End If
            If ComboBoxAbilitaTimer3.SelectedIndex = 0 Then
            Else
                If ComboBoxTipoTimer3.SelectedIndex > 0 Then
                    Datain(1) = Datain(1) + 256
                Else
                    Datain(1) = Datain(1) + 256 + 512
                End If
            End If
            If ComboBoxAbilitaTimer4.SelectedIndex = 0 Then
            Else
                If ComboBoxTipoTimer4.SelectedIndex > 0 Then
                    Datain(1) = Datain(1) + 1
                Else
                    Datain(1) = Datain(1) + 1 + 2
                End If
            End If
            info = mRtu.Write_Multiple_Register(137, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' The PIN text fills registers 140 to 144.
            ConvertiStringaInRegistri(TextBoxPinCode.Text, 5, Datain, 0)
            info = mRtu.Write_Multiple_Register(140, 5, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ReDim Datain(15)
            ' cercaComandiVeloci fills the 16 zeroed slots that are written to registers 149 to
            ' 164.
            cercaComandiVeloci(Datain)
            info = mRtu.Write_Multiple_Register(149, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' The buffer is enlarged to 17 slots because the 16-register alarm-text writes further
            ' down reuse it.
            ReDim Datain(16)
            ' Each event's selected command is mapped through comandiVelociId. The six results go
            ' to registers 165 to 170, and the four timer commands to 171 to 174.
            Datain(0) = comandiVelociId(ComboBoxComandoIN1.SelectedIndex)
            Datain(1) = comandiVelociId(ComboBoxComandoIN1R.SelectedIndex)
            Datain(2) = comandiVelociId(ComboBoxComandoBlackout.SelectedIndex)
            Datain(3) = comandiVelociId(ComboBoxComandoBlackoutR.SelectedIndex)
            Datain(4) = comandiVelociId(ComboBoxComandoCount1.SelectedIndex)
            Datain(5) = comandiVelociId(ComboBoxComandoTot1.SelectedIndex)

            info = mRtu.Write_Multiple_Register(165, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Datain(0) = comandiVelociId(ComboBoxComandoTimer1.SelectedIndex)
            Datain(1) = comandiVelociId(ComboBoxComandoTimer2.SelectedIndex)
            Datain(2) = comandiVelociId(ComboBoxComandoTimer3.SelectedIndex)
            Datain(3) = comandiVelociId(ComboBoxComandoTimer4.SelectedIndex)
            info = mRtu.Write_Multiple_Register(171, 4, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Each timer value is stored in minutes. Type 0 uses the minutes field directly. Type
            ' 1 uses hour × 60 + minute. Type 2 uses (day − 1) × 1440 + hour × 60 + minute. For
            ' example, day 3 at 14:30 gives 2880 + 840 + 30 = 3750. With no type selected, the
            ' slot keeps its previous content.
            If ComboBoxTipoTimer1.SelectedIndex = 0 Then
                Datain(0) = NumericUpDownTimerMinuti1.Value
            ElseIf ComboBoxTipoTimer1.SelectedIndex = 1 Then
                Datain(0) = (NumericUpDownOreTimerSettimanale1.Value * 60) + NumericUpDownMinutiTimerSettimanale1.Value
            ElseIf ComboBoxTipoTimer1.SelectedIndex = 2 Then
                Datain(0) = ((NumericUpDownGiornoTimerMensile1.Value - 1) * 60 * 24) + (NumericUpDownOreTimerMensile1.Value * 60) + NumericUpDownMinutiTimerMensile1.Value
            End If
            If ComboBoxTipoTimer2.SelectedIndex = 0 Then
                Datain(1) = NumericUpDownTimerMinuti2.Value
            ElseIf ComboBoxTipoTimer2.SelectedIndex = 1 Then
                Datain(1) = (NumericUpDownOreTimerSettimanale2.Value * 60) + NumericUpDownMinutiTimerSettimanale2.Value
            ElseIf ComboBoxTipoTimer2.SelectedIndex = 2 Then
                Datain(1) = ((NumericUpDownGiornoTimerMensile2.Value - 1) * 60 * 24) + (NumericUpDownOreTimerMensile2.Value * 60) + NumericUpDownMinutiTimerMensile2.Value
            End If
            If ComboBoxTipoTimer3.SelectedIndex = 0 Then
                Datain(2) = NumericUpDownTimerMinuti3.Value
            ElseIf ComboBoxTipoTimer3.SelectedIndex = 1 Then
                Datain(2) = (NumericUpDownOreTimerSettimanale3.Value * 60) + NumericUpDownMinutiTimerSettimanale3.Value
            ElseIf ComboBoxTipoTimer3.SelectedIndex = 2 Then
                Datain(2) = ((NumericUpDownGiornoTimerMensile3.Value - 1) * 60 * 24) + (NumericUpDownOreTimerMensile3.Value * 60) + NumericUpDownMinutiTimerMensile3.Value
            End If
            If ComboBoxTipoTimer4.SelectedIndex = 0 Then
                Datain(3) = NumericUpDownTimerMinuti4.Value
            ElseIf ComboBoxTipoTimer4.SelectedIndex = 1 Then
                Datain(3) = (NumericUpDownOreTimerSettimanale4.Value * 60) + NumericUpDownMinutiTimerSettimanale4.Value
            ElseIf ComboBoxTipoTimer4.SelectedIndex = 2 Then
                Datain(3) = ((NumericUpDownGiornoTimerMensile4.Value - 1) * 60 * 24) + (NumericUpDownOreTimerMensile4.Value * 60) + NumericUpDownMinutiTimerMensile4.Value
            End If

            info = mRtu.Write_Multiple_Register(175, 4, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' All seven slots are zeroed. The per-day words built below assign timer 1's bit with
            ' = and add every other bit, so they need a zero base.
            Datain(0) = 0
            Datain(1) = 0
            Datain(2) = 0
            Datain(3) = 0
            Datain(4) = 0
            Datain(5) = 0
            Datain(6) = 0
            ' TempoIncrementoIN1 is spread over three places: index 0 sets register 179, index 1
            ' sets bit 0 in every day word, and index 2 sets bit 0 of register 187.
            If (ComboBoxTempoIncrementoIN1.SelectedIndex = 0) Then
                Datain(0) = 1
            End If
            info = mRtu.Write_Multiple_Register(179, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' The Monday slot held the value for 179 and is cleared again.
            Datain(0) = 0
            ' Slots 0 to 6 stand for Monday to Sunday. Timer 1 uses bit 4, and timers 2, 3 and 4
            ' add bits 5, 6 and 7. Timer 1 must be handled first because it assigns rather than
            ' adds.
            If CheckBoxLunTimer1.Checked Then
                Datain(0) = 16
            End If
            If CheckBoxMarTimer1.Checked Then
                Datain(1) = 16
            End If
            If CheckBoxMerTimer1.Checked Then
                Datain(2) = 16
            End If
            If CheckBoxGioTimer1.Checked Then
                Datain(3) = 16
            End If
            If CheckBoxVenTimer1.Checked Then
                Datain(4) = 16
            End If
            If CheckBoxSabTimer1.Checked Then
                Datain(5) = 16
            End If
            If CheckBoxDomTimer1.Checked Then
                Datain(6) = 16
            End If


            ' Index 1 marks every day with bit 0.
            If ComboBoxTempoIncrementoIN1.SelectedIndex = 1 Then
                Datain(0) = Datain(0) + 1
                Datain(1) = Datain(1) + 1
                Datain(2) = Datain(2) + 1
                Datain(3) = Datain(3) + 1
                Datain(4) = Datain(4) + 1
                Datain(5) = Datain(5) + 1
                Datain(6) = Datain(6) + 1
            End If

            If CheckBoxLunTimer2.Checked Then
                Datain(0) = Datain(0) + 32
            End If
            If CheckBoxMarTimer2.Checked Then
                Datain(1) = Datain(1) + 32
            End If
            If CheckBoxMerTimer2.Checked Then
                Datain(2) = Datain(2) + 32
            End If
            If CheckBoxGioTimer2.Checked Then
                Datain(3) = Datain(3) + 32
            End If
            If CheckBoxVenTimer2.Checked Then
                Datain(4) = Datain(4) + 32
            End If
            If CheckBoxSabTimer2.Checked Then
                Datain(5) = Datain(5) + 32
            End If
            If CheckBoxDomTimer2.Checked Then
                Datain(6) = Datain(6) + 32
            End If

            If CheckBoxLunTimer3.Checked Then
                Datain(0) = Datain(0) + 64
            End If
            If CheckBoxMarTimer3.Checked Then
                Datain(1) = Datain(1) + 64
            End If
            If CheckBoxMerTimer3.Checked Then
                Datain(2) = Datain(2) + 64
            End If
            If CheckBoxGioTimer3.Checked Then
                Datain(3) = Datain(3) + 64
            End If
            If CheckBoxVenTimer3.Checked Then
                Datain(4) = Datain(4) + 64
            End If
            If CheckBoxSabTimer3.Checked Then
                Datain(5) = Datain(5) + 64
            End If
            If CheckBoxDomTimer3.Checked Then
                Datain(6) = Datain(6) + 64
            End If

            If CheckBoxLunTimer4.Checked Then
                Datain(0) = Datain(0) + 128
            End If
            If CheckBoxMarTimer4.Checked Then
                Datain(1) = Datain(1) + 128
            End If
            If CheckBoxMerTimer4.Checked Then
                Datain(2) = Datain(2) + 128
            End If
            If CheckBoxGioTimer4.Checked Then
                Datain(3) = Datain(3) + 128
            End If
            If CheckBoxVenTimer4.Checked Then
                Datain(4) = Datain(4) + 128
            End If
            If CheckBoxSabTimer4.Checked Then
                Datain(5) = Datain(5) + 128
            End If
            If CheckBoxDomTimer4.Checked Then
                Datain(6) = Datain(6) + 128
            End If

            ' Seven day words go to registers 180 to 186. For example, Monday with timers 1 and 3
            ' and index 1 above gives 16 + 64 + 1 = 81.
            info = mRtu.Write_Multiple_Register(180, 7, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False

            End If

            Datain(0) = 0

            ' Register 187 flags each timer of type 2 in bits 4 to 7. Register 188 below flags
            ' type 0 the same way, so a type-1 timer is set in neither.
            If ComboBoxTipoTimer1.SelectedIndex = 2 Then
                Datain(0) = Datain(0) + 16
            End If
            If ComboBoxTipoTimer2.SelectedIndex = 2 Then
                Datain(0) = Datain(0) + 32
            End If
            If ComboBoxTipoTimer3.SelectedIndex = 2 Then
                Datain(0) = Datain(0) + 64
            End If
            If ComboBoxTipoTimer4.SelectedIndex = 2 Then
                Datain(0) = Datain(0) + 128
            End If

            If ComboBoxTempoIncrementoIN1.SelectedIndex = 2 Then
                Datain(0) = Datain(0) + 1
            End If

            info = mRtu.Write_Multiple_Register(187, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            Datain(0) = 0

            If ComboBoxTipoTimer1.SelectedIndex = 0 Then
                Datain(0) = Datain(0) + 16
            End If
            If ComboBoxTipoTimer2.SelectedIndex = 0 Then
                Datain(0) = Datain(0) + 32
            End If
            If ComboBoxTipoTimer3.SelectedIndex = 0 Then
                Datain(0) = Datain(0) + 64
            End If
            If ComboBoxTipoTimer4.SelectedIndex = 0 Then
                Datain(0) = Datain(0) + 128
            End If
            info = mRtu.Write_Multiple_Register(188, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Dim dt As Double
            dt = Convert.ToDouble(NumericUpDownSoglia1.Value)
            ' The threshold is rounded, with halves going to the even neighbour, and split into a
            ' high word and a low word for registers 189 and 190. For example, 70000 gives 1 and
            ' 4464.
            Datain(0) = (CLng(Math.Round(dt)) And &HFFFF0000) / 65536
            Datain(1) = CLng(Math.Round(dt)) And &HFFFF&
            info = mRtu.Write_Multiple_Register(189, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' The enable index goes in the high byte of register 191, and register 192 is written
            ' as zero.
            Datain(0) = ComboBoxAbilitaIncrementoIN1.SelectedIndex * 256
            Datain(1) = 0
            info = mRtu.Write_Multiple_Register(191, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Datain(0) = ComboBoxOperatore.SelectedIndex
            info = mRtu.Write_Multiple_Register(207, 1, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Whatever imposta_pesi_impulsi leaves in the first three slots is written to
            ' registers 208 to 210.
            imposta_pesi_impulsi(Datain)
            info = mRtu.Write_Multiple_Register(208, 3, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Each label is padded with one space, and its original length is passed along with
            ' it. It is then written as a 6-register block; these blocks start at 224, 230, 236
            ' and 252.
            ConvertiStringaInRegistri(TextBoxLabelIN1.Text + " ", 6, Datain, TextBoxLabelIN1.Text.Length)
            info = mRtu.Write_Multiple_Register(224, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxLabelCount1.Text + " ", 6, Datain, TextBoxLabelCount1.Text.Length)
            info = mRtu.Write_Multiple_Register(230, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxLabelTot1.Text + " ", 6, Datain, TextBoxLabelTot1.Text.Length)
            info = mRtu.Write_Multiple_Register(236, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxLabelOUT1.Text + " ", 6, Datain, TextBoxLabelOUT1.Text.Length)
            info = mRtu.Write_Multiple_Register(252, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' A constant text with length 2 is written to registers 258 to 263 in the same
            ' 6-register form as the labels.
            ConvertiStringaInRegistri("OK", 6, Datain, 2)

            info = mRtu.Write_Multiple_Register(258, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Six alarm texts fill back-to-back 16-register blocks from 338 to 433.
            ConvertiStringaInRegistri(TextBoxAlarmTextIN1.Text, 16, Datain, 0)
            info = mRtu.Write_Multiple_Register(338, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxAlarmTextIN1R.Text, 16, Datain, 0)
            info = mRtu.Write_Multiple_Register(354, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxAlarmTextCount1.Text, 16, Datain, 0)
            info = mRtu.Write_Multiple_Register(370, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxAlarmTextTot1.Text, 16, Datain, 0)
            info = mRtu.Write_Multiple_Register(386, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxAlarmVreteText.Text, 16, Datain, 0)
            info = mRtu.Write_Multiple_Register(402, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxAlarmVreteTextR.Text, 16, Datain, 0)
            info = mRtu.Write_Multiple_Register(418, 16, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 90
            ' The buffer is reset to 11 zeroed slots, enough for the 8-, 6- and 10-register writes
            ' that follow.
            ReDim Datain(10)
            ConvertiStringaInRegistri(TextBoxLabelSoglia.Text, 8, Datain, 0)
            info = mRtu.Write_Multiple_Register(278, 8, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ConvertiStringaInRegistri(TextBoxLabelOpen.Text + " ", 6, Datain, TextBoxLabelOpen.Text.Length)
            info = mRtu.Write_Multiple_Register(318, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ConvertiStringaInRegistri(TextBoxLabelClose.Text + " ", 6, Datain, TextBoxLabelClose.Text.Length)
            info = mRtu.Write_Multiple_Register(324, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ConvertiStringaInRegistri(TextBoxLabelEnable.Text + " ", 6, Datain, TextBoxLabelEnable.Text.Length)
            info = mRtu.Write_Multiple_Register(306, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ConvertiStringaInRegistri(TextBoxLabelDisable.Text + " ", 6, Datain, TextBoxLabelDisable.Text.Length)
            info = mRtu.Write_Multiple_Register(312, 6, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Dim s1 As String
            s1 = TextBoxLabelVrete.Text + " "
            ' s1.Length − 1 equals the unpadded label length, matching the other label calls, but
            ' this block is 8 registers long (330 to 337).
            ConvertiStringaInRegistri(s1, 8, Datain, s1.Length - 1)
            info = mRtu.Write_Multiple_Register(330, 8, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ConvertiStringaInRegistri(TextBoxAlarmIncr1.Text, 10, Datain, 0)
            info = mRtu.Write_Multiple_Register(242, 10, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' The year field is an offset from 2000. An impossible date, such as day 31 in a
            ' 30-day month, makes the constructor throw, and the Catch reports it.
            Dim dataOra As New DateTime(Convert.ToInt32(NumUpDownYear.Value + 2000), Convert.ToInt32(NumUpDownMonth.Value), Convert.ToInt32(NumUpDownDay.Value), Convert.ToInt32(NumUpDownHour.Value), Convert.ToInt32(NumUpDownMinute.Value), Convert.ToInt32(NumUpDownSecond.Value))

            Dim data0 As New DateTime(2000, 1, 1, 0, 0, 0)
            Dim DiffInSeconds As Long
            ' DateDiff counts whole seconds from 2000-01-01 00:00:00. For example, 2000-01-02
            ' 00:00:00 gives 86400.
            DiffInSeconds = DateDiff(DateInterval.Second, data0, dataOra)

            ' The seconds are split into a high word and a low word. For example, 86400 gives 1
            ' and 20864.
            Datain(0) = (DiffInSeconds And &HFFFF0000) / 65536
            Datain(1) = DiffInSeconds And &HFFFF
            ' The clock goes to registers 145 and 146, between the PIN block and the block
            ' starting at 149.
            info = mRtu.Write_Multiple_Register(&H91, 2, Datain)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Three command words are written in a fixed order to register 202, with pauses of 500
            ' ms and then 5000 ms between them. The later writes only start after those waits.
            info = mRtu.Write_Single_Register(&HCA, &HFF10)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Threading.Thread.Sleep(500)
            info = mRtu.Write_Single_Register(&HCA, &HFF04)
            If info.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            Threading.Thread.Sleep(5000)
            ' The reply to this last write is not examined. The method goes on to close the port
            ' and report success whatever it returns.
            info = mRtu.Write_Single_Register(&HCA, &HFF02)

            pBar1.Value = 100
            ' The port is closed only on this successful path.
            mCom.Serial_Close()
            If sh Then visualizzaMsg(My.Resources.SendOk)
            Return True

        Catch ex As Exception
            ' The caught exception is passed on together with sh, and the method returns False.
            sendModbusError(ex, sh)
            Return False

        End Try

    End Function

End Class

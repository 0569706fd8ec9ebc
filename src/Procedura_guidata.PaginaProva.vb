' Sends a configuration to a device over Modbus and then polls the device's live state for the
' wizard's test page. The send button either runs sendModbus with a progress bar or, when offline
' and ricercaOffline fails, sends the wizard back to an unconnected step and starts Timer2. Timer4
' opens the serial port on each tick, reads a fixed set of holding registers through mRtu, and
' fills in inputs, outputs, counters, status lamps and the device clock before closing the port
' again. The shared stato value picks the page, and every path here that changes stato calls
' nuovaTab afterwards. Closing the form sends an MCU reset through serialCommProc and then either
' cancels the close or lets it finish.
Imports System.IO.Ports
Imports Controlli
Imports SerialBootloader

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    '##################################################################
    ' Gestione errori Modbus
    '##################################################################
    Private Sub rcvModbusError(ByVal ex As Exception)
        ' Closes the shared port before showing the ReadErr message, so the next send or poll
        ' starts from a closed port.
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click

        ' The early exit is taken only when offline and ricercaOffline fails; online, or offline
        ' with a successful search, both go on to the send.
        If offline Then
            If Not ricercaOffline() Then

                ' Returns to step 2 as not connected, with back disabled, next enabled and parity
                ' and baud reset to their first entries; Timer2_action runs once straight away,
                ' before Timer2's first tick.
                stato = 2
                txtStato.Text = My.Resources.StNonConnesso

                nuovaTab()

                btnIndietro2.Enabled = False
                btnAvanti.Enabled = True

                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0

                Timer2_action()
                Timer2.Start()
                Return
            End If
        Else
        End If

        ' Both buttons stay disabled during the blocking sendModbus call, so it cannot be started
        ' twice. They are re-enabled and the bar is hidden before nuovaTab runs.
        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False

        pBar3.Value = 0
        pBar3.Visible = True

        sendModbus(pBar3, True)

        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True

        pBar3.Value = 0
        pBar3.Visible = False

        nuovaTab()
    End Sub

    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        ' nuovaTab switches to page 10, and both navigation buttons are left enabled.
        stato = 10

        nuovaTab()

        btnIndietro2.Enabled = True
        btnAvanti.Enabled = True

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            Dim Baud As String
            Dim Parity As Parity

            ' Keeps the baud text up to its first space, so an item such as "19200 baud" gives
            ' "19200". An item with no space makes Substring throw, and the Catch then ends the
            ' tick.
            Baud = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            Baud = Baud.Substring(0, Baud.IndexOf(" "))

            ' Index 0 maps to None and index 2 to Even; any other index, including 1, maps to Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                Parity = IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                Parity = IO.Ports.Parity.Even
            Else
                Parity = IO.Ports.Parity.Odd
            End If

            'setup check
            If Not TestCfgcheckConnected(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex)) Then
                'se cambio la porta com 
                Timer4.Stop()
                ' If the selected COM port fails TestCfgcheckConnected, polling stops and the
                ' wizard returns to step 1 with next disabled.
                visualizzaMsg(My.Resources.CambioParModbus)
                txtStato.Text = My.Resources.StNonConnesso

                stato = 1

                ' setup
                txtStato.Text = My.Resources.StNonConnesso

                btnAvanti.Enabled = False
                btnIndietro2.Enabled = True

                nuovaTab()
                ' The tick ends here: nothing is polled once the unit is gone.
                Return
            End If

            ' Each tick reopens the port from scratch at 38400 baud, 8 data bits, no parity, one
            ' stop bit and no handshake.
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If

            mCom.Serial_Open(cmbModbusCom.SelectedItem, 38400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' Every request goes to slave address 1, with 8 retries and a 1000 ms timeout.
            mRtu.nRetry = 8

            mRtu.Address = 1

            'set the timeout value to 1000mS
            mRtu.Timeout = 1000


            Dim ret(8) As Integer


            Dim Moltiplicatore() As Integer
            Dim dbTot As Double
            Dim decimali As Integer

            pBarReading.Value = 10


            ' ##########################################
            ' 2 registers, Starting at 0x00C4 == 196
            ret = mRtu.Read_Holding_Registers(&HC4, 2)

            ' Only bit 0 of each register counts: register 0xC4 drives IN1 and register 0xC5
            ' drives OUT1.
            If (ret(0) And &H1) = &H1 Then
                TextBoxIN1.Text = My.Resources.IN_Chiuso
            Else
                TextBoxIN1.Text = My.Resources.IN_Aperto
            End If

            If (ret(1) And &H1) = &H1 Then
                TextBoxOUT1.Text = My.Resources.OUT_Chiuso
            Else
                TextBoxOUT1.Text = My.Resources.OUT_Aperto
            End If

            ret = mRtu.Read_Holding_Registers(&HD0, 2)
            ' Bits 8 and 9 of register 0xD0 give a decimal count from 0 to 3. For example, 0x0214
            ' masks to 0x200, and 0x200 / 256 = 2.
            decimali = (ret(0) And &H300) / 256


            pBarReading.Value = 50

            ' ##########################################
            ' 1 register, Starting at 0x00D2 == 210
            ReDim Moltiplicatore(1)
            ret = mRtu.Read_Holding_Registers(&HD2, 1)

            ' Register 0xD2 is the scale factor used for both 32-bit readings below.
            Moltiplicatore(0) = ret(0)
            ' ##########################################
            ' 4 registers, Starting at 0x00C6 == 198
            ret = mRtu.Read_Holding_Registers(&HC6, 4)

            Dim actValue(3) As UInt32

            For i As Integer = 0 To 3 Step 1
                actValue(i) = ret(i)
            Next

            ' Each 32-bit value is built high word first. Registers 1 and 10 give 65546, and with
            ' multiplier 5 and 2 decimals the box shows 65546 * 5 / 100 = 3277.3.
            dbTot = CLng(actValue(0)) * 65536 + CLng(actValue(1))
            TextBoxCount1.Text = (dbTot * Moltiplicatore(0) / 10 ^ decimali).ToString

            pBarReading.Value = 80

            ' Registers 0xC8 and 0xC9 build the second value the same way for TextBoxTot1.
            dbTot = CLng(actValue(2)) * 65536 + CLng(actValue(3))
            TextBoxTot1.Text = (dbTot * Moltiplicatore(0) / 10 ^ decimali).ToString

            pBarReading.Value = 80

            'PASSWORD  
            ret = mRtu.Read_Holding_Registers(&HCB, 1)
            ' The password register is shown as its plain decimal number.
            TextBoxPassword.Text = ret(0).ToString
            pBarReading.Value = 100

            'VALORE RSSI  
            ret = mRtu.Read_Holding_Registers(&HCC, 1)
            ' The RSSI register goes straight into the progress bar. A value outside the bar's
            ' Minimum to Maximum range throws, and the Catch then ends the tick.
            ProgressBarSignal.Value = ret(0)

            ' ##########################################
            ' 1 register, Starting at 193
            ret = mRtu.Read_Holding_Registers(193, 1)

            ' Register 193 is a bit field. Bits 0 to 3 drive the ring, SMS, registration and
            ' credit lamps, bits 9 and 10 drive the SIM and no-GSM lamps, and bit 15 drives the
            ' SMS/ring error lamp; other bits are ignored.
            If ((ret(0) And 1) = 1) Then
                PictureBoxLedRing.Image = My.Resources.led_acceso

            Else
                PictureBoxLedRing.Image = My.Resources.led_spento

            End If

            If ((ret(0) And 2) = 2) Then
                'SMS IN RICEZIONE
                PictureBoxLedSMS.Image = My.Resources.led_acceso

            Else
                'NESSUN SMS
                PictureBoxLedSMS.Image = My.Resources.led_spento

            End If

            If ((ret(0) And 4) = 4) Then
                PictureBoxLedRegistrazione.Image = My.Resources.led_acceso

            Else
                PictureBoxLedRegistrazione.Image = My.Resources.led_spento

            End If

            If ((ret(0) And 8) = 8) Then
                PictureBoxLedCredit.Image = My.Resources.led_acceso

            Else
                PictureBoxLedCredit.Image = My.Resources.led_spento

            End If


            If ((ret(0) And &H200) = &H200) Then
                PictureBoxSim.Image = My.Resources.led_acceso

            Else
                PictureBoxSim.Image = My.Resources.led_spento

            End If

            If ((ret(0) And &H400) = &H400) Then
                PictureBoxNoGSM.Image = My.Resources.led_acceso

            Else
                PictureBoxNoGSM.Image = My.Resources.led_spento

            End If

            If ((ret(0) And &H8000) = &H8000) Then
                PictureBoxLedSMSRINGErr.Image = My.Resources.led_acceso
            Else
                PictureBoxLedSMSRINGErr.Image = My.Resources.led_spento
            End If

            '#########################################################################
            '   DATA - ORA
            '#########################################################################
            ret = mRtu.Read_Holding_Registers(&H93, 2)

            ' Registers 0x93 and 0x94 hold seconds since the base moment below, high word first.
            ' For example, 1 and 20864 give 86400 s, which is one day after the base.
            Dim sec As Integer = CInt((ret(0) * 65536.0) + (ret(1)))
            Dim data0 As New DateTime(2000, 1, 1, 0, 0, 0)
            Dim data As DateTime = DateAdd(DateInterval.Second, sec, data0)

            ' Shown as day/month/year and 24-hour time, each part zero-padded.
            txtDataTest.Text = String.Format("{0:d2}/{1:d2}/{2:d4}", data.Day, data.Month, data.Year)
            txtOraTest.Text = String.Format("{0:d2}:{1:d2}:{2:d2}", data.Hour, data.Minute, data.Second)


            ' A successful tick also closes the port, so nothing stays open between ticks.
            mCom.Serial_Close()
        Catch ex As Exception
            ' Any failure in the tick only closes the port: no message is shown and Timer4 is not
            ' stopped.
            If (mCom.Serial_isOpen()) Then
                mCom.Serial_Close()
            End If
        End Try

    End Sub

    ' Sub di uscita dal programma
    '############################################################################
    Private Sub Procedura_guidata_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' If visualizzaConfermaMsg returns False, the close is cancelled; if it returns True, the
        ' form is allowed to close.
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then

            If serialCommProc IsNot Nothing Then
                ' The port is opened only for the reset. Timer5 runs while SendResetMCU is sent,
                ' and the 1000 ms Sleep blocks the UI thread before the port closes.
                serialCommProc.PortOpen()
                Timer5.Start()
                serialCommProc.SendResetMCU()

                System.Threading.Thread.Sleep(1000)

                Timer5.Stop()
                serialCommProc.portClose()

                ' After the reset, polling timers are stopped and the wizard goes back to stato 0
                ' with next enabled and back disabled.
                Timer4.Stop()

                Timer2.Stop()
                Timer5.Stop()
                stato = 0
                Timer4.Stop()

                txtStato.Text = My.Resources.StNonConnesso

                btnAvanti.Enabled = True
                btnIndietro2.Enabled = False

                nuovaTab()
            End If

            ' Set on this branch even when serialCommProc is Nothing, so the form always stays
            ' open here.
            e.Cancel = True

        Else

            ' On a confirmed exit the same reset sequence runs, and then the form closes normally.
            If serialCommProc IsNot Nothing Then
                serialCommProc.PortOpen()
                Timer5.Start()
                serialCommProc.SendResetMCU()

                System.Threading.Thread.Sleep(1000)

                Timer5.Stop()
                serialCommProc.portClose()
            End If
        End If

    End Sub

    '############################################################################
    ' inizializzazione del menu
    '############################################################################
    Public Sub EasySetupInit()
        ' Rebuilds the menu so it holds only FileToolStripMenuItem1, dropping any items it had
        ' before.
        MenuStrip1.Items.Clear()

        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1})
    End Sub

End Class

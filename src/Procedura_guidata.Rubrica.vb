' Manages the device phonebook over a Modbus RTU serial link, covering import from a .mySIM file,
' clear all, delete one entry, read all and add one entry, and also holds the wizard's
' enable/disable handlers and two lookup tables. Each phonebook operation closes any open port and
' calls setconnParams. It then writes parameter registers (213, 215) before the command register
' 202, polls status register 213, and closes the port again. The arrays posizioniOccupate and
' simNumeri mirror the device slots, and aggiorna_elenco_numeri rebuilds the text box from them.
' On any failed reply, erroreRubrica closes the port, re-enables the phonebook group and shows the
' access-failed message.
Imports System.IO
Imports System.Resources
Imports System.Security.Cryptography
Imports Controlli
Imports System.Runtime.InteropServices
Imports System.Threading


Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Array position j stands for device slot j+1: reading stores slot i at i-1, deletion clears
    ''' Value-1, and the list prints j+1. A slot counts as used only when it holds exactly 1,
    ''' because addRubrica treats any other value as free.
    ''' </summary>
    Private posizioniOccupate(249) As Integer   'Vettore che contiene 1 dove la sim e' memorizzata, 0 dove non e' occupata (per riempire indice)
    ''' <summary>
    ''' Kept in step with posizioniOccupate: the text at j is shown only while
    ''' posizioniOccupate(j) is 1.
    ''' </summary>
    Private simNumeri(249) As String

#Region "Rubrica"

    ''' <summary>
    ''' Replaces the whole phonebook with the file contents. It clears the device and the local
    ''' arrays first, then sends each line of the file through addRubrica, so the file's entries
    ''' replace the old ones instead of joining them.
    ''' </summary>
    Private Sub btnImportaRubrica_Click(sender As Object, e As EventArgs) Handles btnImportaRubrica.Click, btnImportaRubrica2.Click

        Try
            ' Nothing is cleared or opened unless the user confirms the warning, and cancelling
            ' the file dialog also leaves the device untouched.
            If visualizzaConfermaMsg(My.Resources.ImportWarn) Then

                Dim dialog As OpenFileDialog = New OpenFileDialog()
                dialog.CheckFileExists = True
                dialog.Multiselect = False
                dialog.Title = My.Resources.SelImportFile
                dialog.InitialDirectory = wkdir
                ' CheckFileExists and the .mySIM filter limit the choice to one existing file of
                ' that type.
                dialog.Filter = "(*.mySIM) | *.mySIM"

                If dialog.ShowDialog() = DialogResult.OK Then
                    'disabilito i tasti perche sono asincroni in quanto si aggiorna la progress bar
                    DratefenGroupBoxRubricaEstesa.Enabled = False

                    ' Closing first means setconnParams always opens a port that is currently
                    ' closed.
                    If mCom.Serial_isOpen = True Then mCom.Serial_Close()
                    setconnParams()
                    ' The clear is sent before the file is opened, so an error while reading the
                    ' file leaves the device already emptied.
                    Dim Registri_risposta As Byte() = mRtu.Write_Single_Register(202, 65332) 'chiamo funzione che cancella la rubrica
                    ' Every Modbus write here reports failure as an empty reply array.
                    ' erroreRubrica then closes the port and re-enables the group, and Exit Sub
                    ' skips the rest.
                    If Registri_risposta.Length = 0 Then
                        erroreRubrica()
                        Exit Sub
                    Else
                        txtContenutoRubrica.Text = ""
                        ' The local mirror is reset to match the device, which is now empty, so
                        ' addRubrica later searches for free slots starting from index 0.
                        For j As Integer = 0 To 249   'cancello vettori di supporto
                            posizioniOccupate(j) = 0
                            simNumeri(j) = ""
                        Next


                        Dim filePath As String = dialog.FileName
                        ' Using closes the file also when a line fails.
                        Using rubricaFile As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
                            Dim riga As String
                            ' Each non-Nothing line becomes one addRubrica call. An empty line in
                            ' the file comes back as "" rather than Nothing, so it is sent too.
                            ' The Boolean result is not checked, so the loop goes on after a full
                            ' phonebook.
                            Do
                                riga = rubricaFile.ReadLine()
                                If Not riga Is Nothing Then
                                    addRubrica(riga)
                                    DratefenGroupBoxRubricaEstesa.Enabled = True
                                    DratefenGroupBoxRubricaEstesa.Enabled = False
                                End If
                            Loop Until riga Is Nothing
                        End Using

                        ' The group is enabled again only after the last line, because each
                        ' addRubrica call disables it through setconnParams.
                        DratefenGroupBoxRubricaEstesa.Enabled = True

                        visualizzaMsg(My.Resources.RubricaImportSuccess)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Whatever step threw, including opening the file, the group is re-enabled and the
            ' port closed before the failure message.
            DratefenGroupBoxRubricaEstesa.Enabled = True
            visualizzaMsg(My.Resources.RubricaImportFail)
            mCom.Serial_Close()
        End Try

    End Sub

    ''' <summary>
    ''' Sends the same clear command as the import, then empties the local arrays and the text box
    ''' only after the device accepts it.
    ''' </summary>
    Private Sub btnCancellaTuttaRubrica_Click(sender As Object, e As EventArgs) Handles btnCancellaTuttaRubrica.Click
        'disabilito i tasti perche sono asincroni in quanto si aggiorna la progress bar
        DratefenGroupBoxRubricaEstesa.Enabled = False

        If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        setconnParams()
        ' An empty reply leaves both the local arrays and the text unchanged, because
        ' erroreRubrica exits before the reset loop.
        Dim Registri_risposta As Byte() = mRtu.Write_Single_Register(202, 65332) 'chiamo funzione che cancella la rubrica
        If Registri_risposta.Length = 0 Then
            erroreRubrica()
            Exit Sub
        Else


            txtContenutoRubrica.Text = ""
            For j As Integer = 0 To 249   'cancello vettori di supporto
                posizioniOccupate(j) = 0
                simNumeri(j) = ""
            Next

            DratefenGroupBoxRubricaEstesa.Enabled = True


            visualizzaMsg(My.Resources.RubricaCancellata)
        End If
    End Sub


    ''' <summary>
    ''' Deletes the entry whose 1-based slot number is in numUpDownIndiceRubricaCancellare. Register
    ''' 215 is written twice (0, then the slot number) before the command goes to 202, and each step
    ''' runs only if the previous reply was not empty.
    ''' </summary>
    Private Sub btnCancellaNumRubrica_Click(sender As Object, e As EventArgs) Handles btnCancellaRubrica.Click

        'disabilito i tasti perche sono asincroni in quanto si aggiorna la progress bar
        DratefenGroupBoxRubricaEstesa.Enabled = False

        If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        setconnParams()
        Dim Registri_risposta As Byte() = mRtu.Write_Single_Register(215, 0) 'mando il primo indice
        If Registri_risposta.Length = 0 Then
            erroreRubrica()
            Exit Sub
        Else
            ' NumericUpDown.Value is Decimal and is converted to the register value here. Any
            ' Value the control allows is sent as is.
            Registri_risposta = mRtu.Write_Single_Register(215, numUpDownIndiceRubricaCancellare.Value) 'ora mando il secondo indice
            If Registri_risposta.Length = 0 Then
                erroreRubrica()
                Exit Sub
            Else
                ' Command 65329 is the same value addRubrica sends. What differs is the parameter
                ' registers written just before it.
                Registri_risposta = mRtu.Write_Single_Register(202, 65329)
                If Registri_risposta.Length = 0 Then
                    erroreRubrica()
                    Exit Sub
                Else 'e' andato tutto bene aggiorno rubrica e resetto i dati della progbar
                    ' Value is 1-based. For example, Value 5 clears array index 4, which
                    ' aggiorna_elenco_numeri would have listed as "5".
                    posizioniOccupate(numUpDownIndiceRubricaCancellare.Value - 1) = 0
                    simNumeri(numUpDownIndiceRubricaCancellare.Value - 1) = ""
                    aggiorna_elenco_numeri()

                    DratefenGroupBoxRubricaEstesa.Enabled = True

                    visualizzaMsg(My.Resources.rubricaAggiornata)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' leggiRubricaSim handles its own errors. The list refresh and the re-enable below therefore
    ''' always run, and after a failure they show whatever slots were read before it.
    ''' </summary>
    Private Sub btnLeggiTuttaRubrica_Click(sender As Object, e As EventArgs) Handles btnLeggiTuttaRubrica.Click

        DratefenGroupBoxRubricaEstesa.Enabled = False

        txtContenutoRubrica.Text = ""

        leggiRubricaSim()
        aggiorna_elenco_numeri()

        DratefenGroupBoxRubricaEstesa.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads every stored entry one by one. It gets the entry count, then for each index i it
    ''' writes i to 213, sends the command to 202, waits on status 213, and reads 9 registers from
    ''' 215 into slot i-1. Slots above the count are not touched.
    ''' </summary>
    Private Sub leggiRubricaSim()

        Try
            If mCom.Serial_isOpen = True Then mCom.Serial_Close()
            setconnParams()
            Dim Registri_risposta As Byte()
            Dim Registri As Integer() = New Integer(8) {}
            Dim Registri_conteggio As Integer()

            ProgressBar2.Value = 0 'azzero la barra

            ' The count sits in the high byte of register 214. For example, &H0C07 And &HFF00 =
            ' &H0C00, and /256 gives 12, so slots 1 to 12 are read. With a count of 0 the loop
            ' below does not run.
            Registri_conteggio = mRtu.Read_Holding_Registers(214, 1)
            Registri_conteggio(0) = (Registri_conteggio(0) And &HFF00) / 256 'la length occupa un byte
            'ho il numero di sim memorizzate in rubrica posso iniziare la lettura ora

            For i As Integer = 1 To Registri_conteggio(0) Step 1
                ' Register 213 selects which entry the following command acts on, so it must be
                ' written before each command to 202.
                Registri_risposta = mRtu.Write_Single_Register(213, i) 'invio il primo indice
                If Registri_risposta.Length = 0 Then
                    erroreRubrica()
                    Exit Sub
                End If
                Registri_risposta = mRtu.Write_Single_Register(202, 65328) 'invio legggi rubrica
                If Registri_risposta.Length = 0 Then
                    erroreRubrica()
                    Exit Sub
                End If

                'attendo la risposta
                Dim stato_rubrica(2) As Integer
                stato_rubrica(0) = 0
                ' The loop ends as soon as register 213 reads any nonzero value, because the inner
                ' test masks with all bits. The &H8000 condition only keeps it polling while the
                ' value is 0. There is no sleep here, so polling runs as fast as the device
                ' replies.
                While ((stato_rubrica(0) And &H8000) <> &H8000)  'ciclo di attesa del completamento dell'operazione
                    stato_rubrica = mRtu.Read_Holding_Registers(213, 1)
                    If (stato_rubrica(0) And &HFFFFFFFF) <> 0 Then
                        Exit While
                    End If

                End While

                'ora posso leggere i risultati
                Registri = mRtu.Read_Holding_Registers(215, 9) 'leggo num., temperatura e stati
                ' A first register of 0 marks an empty slot. Any other value is decoded from all 9
                ' registers into the stored text.
                If (Registri(0) = 0) Then
                    posizioniOccupate(i - 1) = 0
                    simNumeri(i - 1) = ""
                Else
                    posizioniOccupate(i - 1) = 1
                    simNumeri(i - 1) = ConvertiRegistriInStringa(9, Registri)
                End If
                ' The bar is scaled to 250 slots, not to the count. For example, i = 25 gives
                ' 25/250*100 = 10, so with 12 entries the bar stops near 4 before it is reset.
                ProgressBar2.Value = (i / 250) * 100  'aggiorno progress bar
            Next
            'ok ora ho finito di leggere le informazioni in rubrica posso aggiornare la grafica
            mCom.Serial_Close()
            ' On success the port is closed here, but the group stays disabled from setconnParams
            ' until the caller re-enables it.
            ProgressBar2.Value = 0 'azzero la barra


        Catch ex As Exception
            ' erroreRubrica closes the port, and slots already read keep their new values.
            erroreRubrica()
            ProgressBar2.Value = 0 'azzero la barra
        End Try
    End Sub

    ''' <summary>
    ''' Adds the typed number as a new entry. A False result from addRubrica is reported as a full
    ''' phonebook. On device errors, erroreRubrica has already shown its own message before that.
    ''' </summary>
    Private Sub btnAggiungiRubrica_Click(sender As Object, e As EventArgs) Handles btnAggiungiRubrica.Click

        Try
            DratefenGroupBoxRubricaEstesa.Enabled = False

            ' The text is passed without checks. Its length must fit what
            ' ConvertiStringaInRegistri packs into 9 registers.
            If addRubrica(txtNumeroAggiungereRubrica.Text) Then
                visualizzaMsg(My.Resources.rubricaAggiornata)
            Else
                visualizzaMsg(My.Resources.RubricaPiena)
            End If

            DratefenGroupBoxRubricaEstesa.Enabled = True
        Catch ex As Exception
            ' Any exception ends with the access-failed message, after the port is closed.
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.AccessoRubricaFallito)
            DratefenGroupBoxRubricaEstesa.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Writes one number to the device and records it in the first free local slot. It returns True
    ''' only when the final status nibble is 8. Any empty reply, a full phonebook (nibble 4) or any
    ''' other status returns False after the port is closed and the group re-enabled. Progress runs
    ''' 10, 15, 20, then rises during polling, then 90 and 100.
    ''' </summary>
    Private Function addRubrica(ByVal numero As String) As Boolean

        If mCom.Serial_isOpen = True Then mCom.Serial_Close()
        setconnParams()

        Dim Registri_risposta As Byte()
        ProgressBar2.Value = 0   'azzero la barra
        Dim indiceDaScrivere As Integer = 0
        ' First-fit search. For example, with slots 0 and 1 marked 1 and slot 2 marked 0,
        ' indiceDaScrivere becomes 3, a 1-based number. If all 250 slots are marked it stays 0.
        For j As Integer = 0 To posizioniOccupate.Length - 1 'cerco spazio libero in rubrica    
            If posizioniOccupate(j) <> 1 Then
                indiceDaScrivere = j + 1
                Exit For
            End If
        Next
        ' Register 213 is written with 0 here, not with indiceDaScrivere. The computed index is
        ' only used for the local arrays after success.
        Registri_risposta = mRtu.Write_Single_Register(213, 0) 'mando il primo indice
        If Registri_risposta.Length = 0 Then
            erroreRubrica()
            Return False
        Else
            ProgressBar2.Value = 10 'aggiorno progress bar
            'dati mandati correttamente mando ora i successivi
            Dim Registro_scrittura_rubrica As Integer() = New Integer(8) {}   '9 registri per il numero in multiple register
            ' The number is packed into 9 registers starting at offset 0. Then all 9 go out in one
            ' multiple-register write starting at 215, matching the 9 registers leggiRubricaSim
            ' reads back from 215.
            ConvertiStringaInRegistri(numero, 9, Registro_scrittura_rubrica, 0)
            Registri_risposta = mRtu.Write_Multiple_Register(215, 9, Registro_scrittura_rubrica)
            If Registri_risposta.Length = 0 Then
                erroreRubrica()
                Return False
            Else
                ProgressBar2.Value = 15 'aggiorno progress bar
                ' The command goes to 202 only after the number registers were accepted, because
                ' the device acts on whatever 215 onward holds at that moment.
                Registri_risposta = mRtu.Write_Single_Register(202, 65329)
                If Registri_risposta.Length = 0 Then
                    'comando non andato
                    erroreRubrica()
                    Return False
                Else
                    ProgressBar2.Value = 20 'aggiorno progress bar
                    Dim stato_rubrica(2) As Integer
                    stato_rubrica(0) = 0
                    ' Same exit rule as in leggiRubricaSim: any nonzero read ends the wait. Each
                    ' round sleeps 100 and adds 5 to the bar up to 90. For example, starting at
                    ' 20, fourteen rounds reach 90 and then the bar stops rising.
                    While ((stato_rubrica(0) And &H8000) <> &H8000)   'ciclo di attesa del completamento dell'operazione
                        stato_rubrica = mRtu.Read_Holding_Registers(213, 1)
                        If ((stato_rubrica(0) And &HFFFFFFFF) <> 0) Then     'se c'e' un errore esco
                            Exit While
                        End If
                        System.Threading.Thread.Sleep(100)
                        ' The guard keeps the bar at or below 90, so the fixed 90 and 100 steps
                        ' that follow never go backwards.
                        If ProgressBar2.Value < 90 Then ProgressBar2.Value = ProgressBar2.Value + 5 'aggiorno progress bar
                    End While

                    ProgressBar2.Value = 90 'aggiorno progress bar


                    ' Status is read again rather than reusing the last loop value, and an empty
                    ' read is treated as a failure.
                    Registro_scrittura_rubrica = mRtu.Read_Holding_Registers(213, 1) 'leggo registro stato
                    If Registro_scrittura_rubrica.Length = 0 Then
                        erroreRubrica()
                        Return False
                    Else ' analizzo la risposta
                        ' The top nibble carries the result. For example, &H8123 And &HF000 =
                        ' &H8000 = 32768, and 32768/4096 = 8, which means success. &H4000 gives 4,
                        ' which means full. The division is exact because the mask leaves a
                        ' multiple of 4096.
                        If ((Registro_scrittura_rubrica(0) And &HF000) / 4096 = 8) Then 'ok risultato buono

                        Else
                            ' A full phonebook is not reported through erroreRubrica. The port is
                            ' closed and the group re-enabled here, and the caller shows its own
                            ' message for False.
                            If ((Registro_scrittura_rubrica(0) And &HF000) / 4096) = 4 Then 'rubrica piena
                                mCom.Serial_Close()
                                DratefenGroupBoxRubricaEstesa.Enabled = True
                                Return False
                            Else
                                'errore
                                erroreRubrica()
                                Return False
                            End If
                        End If
                    End If

                    ProgressBar2.Value = 100 'aggiorno progress bar

                    'ok rubrica scritta corretteamente aggiungo la sim alla rubrica
                    posizioniOccupate(indiceDaScrivere - 1) = 1
                    ' The local arrays change only after the device returned success, so a failed
                    ' add leaves the mirror as it was.
                    simNumeri(indiceDaScrivere - 1) = numero

                    aggiorna_elenco_numeri() 'aggiorno elenco
                    ' The port is closed on success, but the group stays disabled from
                    ' setconnParams. btnAggiungiRubrica_Click and the import handler enable it
                    ' again afterwards.
                    mCom.Serial_Close()
                    ProgressBar2.Value = 0 'azzero la barra
                    Return True

                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Rebuilds the whole text from the arrays on every call, one line per slot marked 1, in slot
    ''' order. For example, slot 0 holding "123" prints as "1        123". Slots whose text is set
    ''' but whose mark is 0 are skipped.
    ''' </summary>
    Private Sub aggiorna_elenco_numeri() 'aggiorno testo sotto a rubrica
        txtContenutoRubrica.Text = ""
        For j As Integer = 0 To posizioniOccupate.Length - 1
            If posizioniOccupate(j) = 1 Then
                txtContenutoRubrica.Text = txtContenutoRubrica.Text + (j + 1).ToString + "        " + simNumeri(j) + vbCrLf
            End If
        Next
    End Sub

#End Region
    ''' <summary>
    ''' Index 0 disables the cost-zero command group and also resets its combo to index 0, so a
    ''' disabled feature never keeps an earlier choice.
    ''' </summary>
    Private Sub ComboBoxComandoCostoZeroEnable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxComandoCostoZeroEnable.SelectedIndexChanged
        If ComboBoxComandoCostoZeroEnable.SelectedIndex = 0 Then

            DratefenGroupBoxComandoCostoZero.Enabled = False
            ComboBoxComandoCostoZero.SelectedIndex = 0
        Else
            DratefenGroupBoxComandoCostoZero.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Index 0 always locks the phonebook group. Index 1 unlocks it only when offline is False,
    ''' because every phonebook action needs the serial link. Other indexes leave the group as it
    ''' is.
    ''' </summary>
    Private Sub comboAbilRubrica_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboAbilRubrica.SelectedIndexChanged
        If (comboAbilRubrica.SelectedIndex = 0) Then
            DratefenGroupBoxRubricaEstesa.Enabled = False
        ElseIf comboAbilRubrica.SelectedIndex = 1 Then 'abilitato abilito la schermata altrimenti non posso cambiare nulla
            If (offline = False) Then
                DratefenGroupBoxRubricaEstesa.Enabled = True

            ElseIf offline = True Then
                DratefenGroupBoxRubricaEstesa.Enabled = False
                visualizzaMsg(My.Resources.noRubricaOffline)

            End If

        End If
    End Sub


    ''' <summary>
    ''' Opens the port with cmbModbusCom.SelectedItem at 38400 baud, 8 data bits, no parity, one
    ''' stop bit and no handshake. As a side effect it disables the phonebook group, so every caller
    ''' must later re-enable it or go through erroreRubrica. Callers close the port first.
    ''' </summary>
    Private Sub setconnParams()
        DratefenGroupBoxRubricaEstesa.Enabled = False
        ' apre la porta com relativa
        mCom.Serial_Open(cmbModbusCom.SelectedItem, 38400, Ports.Parity.None, 8, Ports.StopBits.One, 300, Ports.Handshake.None)
        ' The Modbus object is bound to the port that was just opened, and then set to one retry,
        ' unit address 1 and a Timeout of 1000 before any register call.
        mRtu.Modbus_setSerial(mCom)
        mRtu.nRetry = 1
        mRtu.Address = 1
        mRtu.Timeout = 1000
    End Sub

    ''' <summary>
    ''' The single failure exit for phonebook calls: it closes the port, unlocks the group and shows
    ''' AccessoRubricaFallito. Callers return or exit right after it.
    ''' </summary>
    Private Sub erroreRubrica()
        'ho finito di aggiornare la progress Bar -> riabilito i tasti
        mCom.Serial_Close()
        DratefenGroupBoxRubricaEstesa.Enabled = True
        visualizzaMsg(My.Resources.AccessoRubricaFallito)
    End Sub

    Private Sub NumericUpDownTempHyst_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownTempHyst.ValueChanged
        ' Mirrors the hysteresis value into the second control as text, so the two always show the
        ' same number.
        NumericUpDownTempHyst2.Text = NumericUpDownTempHyst.Value
    End Sub

    ''' <summary>
    ''' Switches the wizard to the advanced application type and step 3. The navigation buttons and
    ''' the state are set before nuovaTab runs.
    ''' </summary>
    Private Sub ButtonAvanzata_Click(sender As Object, e As EventArgs) Handles ButtonAvanzata.Click
        Tipo_applicazione = Applicazione.AVANZATA
        stato = 3

        btnAvanti.Enabled = False
        btnIndietro2.Enabled = True
        nuovaTab()

    End Sub
    ''' <summary>
    ''' The enable combo and both checkboxes of each input call the same AlarmINx routine. A change
    ''' to any one of the three therefore re-evaluates the whole alarm block for that input.
    ''' </summary>
    Private Sub CheckBoxInviaSMSIN1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSIN1.CheckedChanged
        AlarmIN1()
    End Sub

    Private Sub CheckBoxEseguiAzioneIN1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneIN1.CheckedChanged
        AlarmIN1()
    End Sub

    Private Sub ComboBoxAlarmEnableIN1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableIN1.SelectedIndexChanged
        AlarmIN1()
    End Sub

    Private Sub ComboBoxAlarmEnableIN2_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableIN2.SelectedIndexChanged
        AlarmIN2()
    End Sub

    Private Sub CheckBoxInviaSMSIN2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSIN2.CheckedChanged
        AlarmIN2()
    End Sub

    Private Sub CheckBoxEseguiAzioneIN2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneIN2.CheckedChanged
        AlarmIN2()
    End Sub

    Private Sub ComboBoxAlarmEnableIN3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableIN3.SelectedIndexChanged
        AlarmIN3()
    End Sub

    Private Sub CheckBoxInviaSMSIN3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSIN3.CheckedChanged
        AlarmIN3()
    End Sub

    Private Sub CheckBoxEseguiAzioneIN4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneIN4.CheckedChanged
        AlarmIN4()
    End Sub

    Private Sub ComboBoxAlarmEnableIN4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableIN4.SelectedIndexChanged
        AlarmIN4()
    End Sub

    Private Sub CheckBoxInviaSMSIN4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSIN4.CheckedChanged
        AlarmIN4()
    End Sub

    Private Sub CheckBoxInviaSMSVrete_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSVrete.CheckedChanged
        AlarmVrete()
    End Sub

    Private Sub CheckBoxEsegueAzioneVRete_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEsegueAzioneVRete.CheckedChanged
        AlarmVrete()
    End Sub

    ''' <summary>
    ''' Counter alarms follow the same pattern: combo, SMS checkbox and action checkbox all call
    ''' alarmcountN for the same counter.
    ''' </summary>
    Private Sub ComboBoxAlarmEnableCount1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableCount1.SelectedIndexChanged
        alarmcount1()
    End Sub

    Private Sub ComboBoxAlarmEnableCount2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableCount2.SelectedIndexChanged
        alarmcount2()
    End Sub

    Private Sub ComboBoxAlarmEnableCount3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableCount3.SelectedIndexChanged
        alarmcount3()
    End Sub

    Private Sub ComboBoxAlarmEnableCount4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableCount4.SelectedIndexChanged
        alarmcount4()
    End Sub

    Private Sub CheckBoxSMSCount1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSMSCount1.CheckedChanged
        alarmcount1()
    End Sub

    Private Sub CheckBoxSMSCount2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSMSCount2.CheckedChanged
        alarmcount2()
    End Sub

    Private Sub CheckBoxSMSCount3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSMSCount3.CheckedChanged
        alarmcount3()
    End Sub

    Private Sub CheckBoxSMSCount4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSMSCount4.CheckedChanged
        alarmcount4()
    End Sub

    Private Sub CheckBoxAzioneCount1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAzioneCount1.CheckedChanged
        alarmcount1()
    End Sub

    Private Sub CheckBoxAzioneCount2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAzioneCount2.CheckedChanged
        alarmcount2()
    End Sub

    Private Sub CheckBoxAzioneCount3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAzioneCount3.CheckedChanged
        alarmcount3()
    End Sub

    Private Sub CheckBoxAzioneCount4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAzioneCount4.CheckedChanged
        alarmcount4()
    End Sub

    Private Sub ComboBoxAlarmEnableVrete_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableVrete.SelectedIndexChanged
        AlarmVrete()
    End Sub

    ''' <summary>
    ''' Totalizer alarms follow the same pattern: combo, SMS checkbox and action checkbox all call
    ''' alarmtotN.
    ''' </summary>
    Private Sub ComboBoxAlarmEnableTot1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableTot1.SelectedIndexChanged
        alarmtot1()
    End Sub

    Private Sub ComboBoxAlarmEnableTot2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableTot2.SelectedIndexChanged
        alarmtot2()
    End Sub

    Private Sub ComboBoxAlarmEnableTot3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableTot3.SelectedIndexChanged
        alarmtot3()
    End Sub

    Private Sub ComboBoxAlarmEnableTot4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAlarmEnableTot4.SelectedIndexChanged
        alarmtot4()
    End Sub

    Private Sub CheckBoxInviaSMSTOT1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSTOT1.CheckedChanged
        alarmtot1()
    End Sub

    Private Sub CheckBoxInviaSMSTOT2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSTOT2.CheckedChanged
        alarmtot2()
    End Sub

    Private Sub CheckBoxInviaSMSTOT3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSTOT3.CheckedChanged
        alarmtot3()
    End Sub

    Private Sub CheckBoxInviaSMSTOT4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSTOT4.CheckedChanged
        alarmtot4()
    End Sub

    Private Sub CheckBoxEseguiAzioneTOT1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneTOT1.CheckedChanged
        alarmtot1()
    End Sub

    Private Sub CheckBoxEseguiAzioneTOT2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneTOT2.CheckedChanged
        alarmtot2()
    End Sub

    Private Sub CheckBoxEseguiAzioneTOT3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneTOT3.CheckedChanged
        alarmtot3()
    End Sub

    Private Sub CheckBoxEseguiAzioneTOT4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneTOT4.CheckedChanged
        alarmtot4()
    End Sub

    ''' <summary>
    ''' Index 0 disables the increment alarm group for input 1, and any other index enables it.
    ''' </summary>
    Private Sub ComboBoxAbilitaIncrementoIN1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaIncrementoIN1.SelectedIndexChanged
        If (ComboBoxAbilitaIncrementoIN1.SelectedIndex = 0) Then
            DratefenGroupBoxAllarmeIncr1.Enabled = False
        Else
            DratefenGroupBoxAllarmeIncr1.Enabled = True
        End If
    End Sub

    Private Sub ComboBoxAbilitaIncrementoIN2_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ComboBoxAbilitaIncrementoIN3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaIncrementoIN3.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxAbilitaIncrementoIN4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaIncrementoIN4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Both the enable combo and the type combo of each timer call alarmtimerN, so the timer block
    ''' is re-evaluated on either change.
    ''' </summary>
    Private Sub ComboBoxAbilitaTimer1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaTimer1.SelectedIndexChanged
        alarmtimer1()
    End Sub

    Private Sub ComboBoxAbilitaTimer2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaTimer2.SelectedIndexChanged
        alarmtimer2()
    End Sub

    Private Sub ComboBoxAbilitaTimer3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaTimer3.SelectedIndexChanged
        alarmtimer3()
    End Sub

    Private Sub ComboBoxAbilitaTimer4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAbilitaTimer4.SelectedIndexChanged
        alarmtimer4()
    End Sub


    Private Sub ComboBoxTipoTimer1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTipoTimer1.SelectedIndexChanged
        alarmtimer1()
    End Sub

    Private Sub ComboBoxTipoTimer2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTipoTimer2.SelectedIndexChanged
        alarmtimer2()
    End Sub

    Private Sub ComboBoxTipoTimer3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTipoTimer3.SelectedIndexChanged
        alarmtimer3()
    End Sub

    Private Sub ComboBoxTipoTimer4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTipoTimer4.SelectedIndexChanged
        alarmtimer4()
    End Sub


    ''' <summary>
    ''' Index 0 disables the weighting group and resets the pulse weight to 1 and the decimals to 0.
    ''' A disabled weighting therefore always leaves those fixed values. Channels 2 to 4 repeat this
    ''' with their own controls.
    ''' </summary>
    Private Sub comboPesatura1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboPesatura1.SelectedIndexChanged
        If (comboPesatura1.SelectedIndex = 0) Then
            DratefenGroupBoxPesatura1.Enabled = False
            NumericUpDownPesoImpulsoCount1.Value = 1
            numUpDownDecimal1.Value = 0
        Else
            DratefenGroupBoxPesatura1.Enabled = True
        End If
    End Sub

    Private Sub comboPesatura2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboPesatura2.SelectedIndexChanged
        If (comboPesatura2.SelectedIndex = 0) Then
            DratefenGroupBoxPesatura2.Enabled = False
            NumericUpDownPesoImpulsoCount2.Value = 1
            numUpDownDecimal2.Value = 0
        Else
            DratefenGroupBoxPesatura2.Enabled = True
        End If
    End Sub

    Private Sub comboPesatura3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboPesatura3.SelectedIndexChanged
        If (comboPesatura3.SelectedIndex = 0) Then
            DratefenGroupBoxPesatura3.Enabled = False
            NumericUpDownPesoImpulsoCount3.Value = 1
            numUpDownDecimal3.Value = 0
        Else
            DratefenGroupBoxPesatura3.Enabled = True
        End If
    End Sub

    Private Sub comboPesatura4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboPesatura4.SelectedIndexChanged
        If (comboPesatura4.SelectedIndex = 0) Then
            DratefenGroupBoxPesatura4.Enabled = False
            NumericUpDownPesoImpulsoCount4.Value = 1
            numUpDownDecimal4.Value = 0
        Else
            DratefenGroupBoxPesatura4.Enabled = True
        End If

    End Sub

    Private Sub CheckBoxEseguiAzioneIN3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEseguiAzioneIN3.CheckedChanged
        AlarmIN3()
    End Sub

    Private Sub ComboBoxSmsAckDati_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSmsAckDati.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxSmsAckVoce_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSmsAckVoce.SelectedIndexChanged
        ' The same test runs in both combo handlers, so the ring-duration group is enabled
        ' whenever either the SMS or the ring acknowledgement combo is at index 2, whichever one
        ' changed.
        If (ComboBoxSmsAckVoce.SelectedIndex = 2 Or (comboBoxRingAckVoce.SelectedIndex = 2)) Then
            DratefenGroupBoxDurataSquillo.Enabled = True
        Else
            DratefenGroupBoxDurataSquillo.Enabled = False
        End If
    End Sub

    Private Sub comboBoxRingAckVoce_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboBoxRingAckVoce.SelectedIndexChanged
        If (ComboBoxSmsAckVoce.SelectedIndex = 2 Or (comboBoxRingAckVoce.SelectedIndex = 2)) Then
            DratefenGroupBoxDurataSquillo.Enabled = True
        Else
            DratefenGroupBoxDurataSquillo.Enabled = False
        End If
    End Sub

    Private Sub CheckBoxInviaSMSTmax_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSTmax.CheckedChanged
        AlarmTmax()
    End Sub

    Private Sub CheckBoxAzioneTmax_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAzioneTmax.CheckedChanged
        AlarmTmax()
    End Sub

    Private Sub CheckBoxInviaSMSTmin_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxInviaSMSTmin.CheckedChanged
        AlarmTmin()
    End Sub

    Private Sub CheckBoxAzioneTmin_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAzioneTmin.CheckedChanged
        AlarmTmin()
    End Sub

    'creazione lettura comando veloce

    Private comandiVelociId As New Dictionary(Of Integer, Integer)
    ''' <summary>
    ''' Both dictionaries start empty and are filled only by the two Riempi methods. Because
    ''' Dictionary.Add throws on a key already present, each method can run once per form instance.
    ''' </summary>
    Private statoInternazionali As New Dictionary(Of Integer, String)

    ''' <summary>
    ''' Maps each position 0 to 28 to a numeric command id. The keys are consecutive, so a list
    ''' index can be used directly as the key. Calling this twice throws ArgumentException on key 0.
    ''' </summary>
    Public Sub comandiVelociId_Riempi()
        comandiVelociId.Add(0, 0)
        comandiVelociId.Add(1, 272)
        comandiVelociId.Add(2, 336)
        comandiVelociId.Add(3, 256)
        comandiVelociId.Add(4, 320)
        comandiVelociId.Add(5, 592)
        comandiVelociId.Add(6, 576)
        comandiVelociId.Add(7, 544)
        comandiVelociId.Add(8, 288)
        comandiVelociId.Add(9, 4097)
        comandiVelociId.Add(10, 4416)
        comandiVelociId.Add(11, 4368)
        comandiVelociId.Add(12, 4384)
        comandiVelociId.Add(13, 4360)
        comandiVelociId.Add(14, 4480)
        comandiVelociId.Add(15, 868)
        comandiVelociId.Add(16, 836)
        comandiVelociId.Add(17, 3456)
        comandiVelociId.Add(18, 3200)
        comandiVelociId.Add(19, 3076)
        comandiVelociId.Add(20, 3080)
        comandiVelociId.Add(21, 3088)
        comandiVelociId.Add(22, 3104)
        comandiVelociId.Add(23, 3332)
        comandiVelociId.Add(24, 3336)
        comandiVelociId.Add(25, 3344)
        comandiVelociId.Add(26, 3360)
        comandiVelociId.Add(27, 1317)
        comandiVelociId.Add(28, 1349)

    End Sub

    ''' <summary>
    ''' Maps positions 0 to 93 to country names, with 0 as "Other". The keys are consecutive, so a
    ''' list index can be used directly as the key. A second call throws ArgumentException.
    ''' </summary>
    Public Sub international_country_Riempi()

        statoInternazionali.Add(0, "Other")
        statoInternazionali.Add(1, "Afghanistan")
        statoInternazionali.Add(2, "Albania")
        statoInternazionali.Add(3, "Andorra")
        statoInternazionali.Add(4, "Argentine")
        statoInternazionali.Add(5, "Armenia")
        statoInternazionali.Add(6, "Australia")
        statoInternazionali.Add(7, "Austria")
        statoInternazionali.Add(8, "Bahrain")
        statoInternazionali.Add(9, "Belarus")
        statoInternazionali.Add(10, "Belgium")
        statoInternazionali.Add(11, "Bolivia")
        statoInternazionali.Add(12, "Bosnia and Herzegovina")
        statoInternazionali.Add(13, "Brazil")
        statoInternazionali.Add(14, "Brunei")
        statoInternazionali.Add(15, "Bulgaria")
        statoInternazionali.Add(16, "CANADA")
        statoInternazionali.Add(17, "Chile")
        statoInternazionali.Add(18, "China")
        statoInternazionali.Add(19, "Colombia")
        statoInternazionali.Add(20, "Costa Rica")
        statoInternazionali.Add(21, "Croatia")
        statoInternazionali.Add(22, "Cuba")
        statoInternazionali.Add(23, "Cyprus")
        statoInternazionali.Add(24, "Czech Republic")
        statoInternazionali.Add(25, "Denmark")
        statoInternazionali.Add(26, "Ecuador")
        statoInternazionali.Add(27, "Egypt")
        statoInternazionali.Add(28, "Estonia")
        statoInternazionali.Add(29, "Finland")
        statoInternazionali.Add(30, "France")
        statoInternazionali.Add(31, "Georgia")
        statoInternazionali.Add(32, "Germany")
        statoInternazionali.Add(33, "Gibraltar")
        statoInternazionali.Add(34, "Greece")
        statoInternazionali.Add(35, "Greenland")
        statoInternazionali.Add(36, "Hong Kong")
        statoInternazionali.Add(37, "Hungary")
        statoInternazionali.Add(38, "Iceland")
        statoInternazionali.Add(39, "India")
        statoInternazionali.Add(40, "Indonesia")
        statoInternazionali.Add(41, "Iran")
        statoInternazionali.Add(42, "Ireland")
        statoInternazionali.Add(43, "Israel")
        statoInternazionali.Add(44, "Italy")
        statoInternazionali.Add(45, "Japan")
        statoInternazionali.Add(46, "Kazakhstan")
        statoInternazionali.Add(47, "Korea")
        statoInternazionali.Add(48, "Latvia")
        statoInternazionali.Add(49, "Liechtenstein")
        statoInternazionali.Add(50, "Lithuania")
        statoInternazionali.Add(51, "Luxembourg")
        statoInternazionali.Add(52, "Macao")
        statoInternazionali.Add(53, "Maldives")
        statoInternazionali.Add(54, "Malta")
        statoInternazionali.Add(55, "Mexico")
        statoInternazionali.Add(56, "Moldova")
        statoInternazionali.Add(57, "Monaco")
        statoInternazionali.Add(58, "Montenegro")
        statoInternazionali.Add(59, "Netherlands")
        statoInternazionali.Add(60, "New Zealand")
        statoInternazionali.Add(61, "Norway")
        statoInternazionali.Add(62, "Pakistan")
        statoInternazionali.Add(63, "Panama")
        statoInternazionali.Add(64, "Paraguay")
        statoInternazionali.Add(65, "Peru")
        statoInternazionali.Add(66, "Philippines")
        statoInternazionali.Add(67, "Poland")
        statoInternazionali.Add(68, "Portugal")
        statoInternazionali.Add(69, "Puerto Rico")
        statoInternazionali.Add(70, "Qatar")
        statoInternazionali.Add(71, "Romania")
        statoInternazionali.Add(72, "Russian Federation")
        statoInternazionali.Add(73, "San Marino")
        statoInternazionali.Add(74, "Saudi Arabia")
        statoInternazionali.Add(75, "Serbia")
        statoInternazionali.Add(76, "Singapore")
        statoInternazionali.Add(77, "Slovak Republic")
        statoInternazionali.Add(78, "Slovenia")
        statoInternazionali.Add(79, "Spain")
        statoInternazionali.Add(80, "Sweden")
        statoInternazionali.Add(81, "Switzerland")
        statoInternazionali.Add(82, "Taiwan")
        statoInternazionali.Add(83, "Thailand")
        statoInternazionali.Add(84, "Tunisia")
        statoInternazionali.Add(85, "Turkey")
        statoInternazionali.Add(86, "Ukraine")
        statoInternazionali.Add(87, "United Arab Emirates")
        statoInternazionali.Add(88, "United Kingdom")
        statoInternazionali.Add(89, "United States of America")
        statoInternazionali.Add(90, "Uruguay")
        statoInternazionali.Add(91, "Uzbekistan")
        statoInternazionali.Add(92, "Venezuela")
        statoInternazionali.Add(93, "Viet Nam")
    End Sub


End Class

' Collects the current state of the Procedura_guidata wizard and saves it to a .balarm file that
' the user picks. The button handler asks for a path with a SaveFileDialog, resets that path to an
' empty file, then makes one clsINI.INI_SCRIVI call per setting. Every call uses the same path,
' the section sezMain and its own key constant. Most combo boxes go through encodeCmb, while text
' boxes, numeric spinners, check boxes and a few SelectedIndex values are passed as read from the
' controls. wkdir and the key constants are declared elsewhere in the partial class, and any
' exception ends in a single error message.
Imports System.IO


Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save in one pass on the UI thread and returns nothing. Success shows only as
    ''' the absence of the error message from the Catch block.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveCfgFile.Click
        ' A failure at any step, from the dialog to the last write, jumps straight to the Catch.
        ' Keys already written stay in the file, so a partly filled .balarm file can remain on
        ' disk after an error.
        Try
            'Salva il file in locazione specificata
            Dim FileDialog As New SaveFileDialog
            ' The title text comes from the project resources, so it follows the resource culture
            ' rather than a fixed language.
            FileDialog.Title = My.Resources.SelSaveFile
            ' wkdir is a field of the form shared with the other parts of this partial class. The
            ' dialog opens there, but the user may still browse elsewhere.
            FileDialog.InitialDirectory = wkdir
            ' A single filter entry: the text before the pipe is the label in the file type list,
            ' and the text after it is the pattern, so only .balarm files are listed.
            FileDialog.Filter = "(*.balarm) | *.balarm"
            ' Any result other than OK, such as Cancel or closing the dialog, skips everything
            ' below, so no file is created or changed.
            If FileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' FileName holds the full path, including the folder the user chose, and every
                ' write below uses this exact string.
                Dim filepath As String = FileDialog.FileName
                'If exists, delete
                If File.Exists(filepath) Then
                    ' Deleting an existing file keeps keys from an earlier save out of the new
                    ' one. Together with File.Create below, the writes always start from an empty
                    ' file.
                    File.Delete(filepath)
                End If
                'crete
                Dim fs As FileStream = File.Create(filepath)
                ' File.Create opens the file without sharing, so the stream must be closed here,
                ' before the writes open the same path. Otherwise the first write could find the
                ' file still in use. Only the empty file is needed from this stream.
                fs.Close()
                'SALVA I PARAMETRI CONFIGURABILI NEL FILE INI CORRENTE 
                'SEZIONE MAIN  
                'Tipo SIM
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTipoSIM, encodeCmb(ComboBoxTipoSIM))
                'OPERATORE
                clsINI.INI_SCRIVI(filepath, sezMain, KeyOperatore, encodeCmb(ComboBoxOperatore))
                'PIN
                clsINI.INI_SCRIVI(filepath, sezMain, KeyPin, encodeCmb(ComboBoxPin))
                ' The PIN code is stored as the raw text typed in the box, not through encodeCmb.
                ' Whatever format the user entered, including an empty string, is passed on
                ' unchanged.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyPinCode, TextBoxPinCode.Text)
                ' The credit number is likewise passed as typed, with no check that it looks like
                ' a phone number.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNRCredito, TextBoxNRCredito.Text)
                'modalita Controllo Credito residuo 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCreditMode, encodeCmb(ComboBoxCreditMode))
                ' The SMS text for the credit check and the service centre number are saved
                ' verbatim, like every text box in this handler.
                clsINI.INI_SCRIVI(filepath, sezMain, KeySMSCreditText, TextBoxSMSCreditText.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNRCentroServizi, TextBoxNRCentroServizi.Text)
                ' The SIM country is a combo, so its stored form is whatever encodeCmb returns for
                ' it, not necessarily the text shown in the list.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNazioneSim, encodeCmb(ComboBoxNazioneSim))
                'NUMERI DI TELEFONO INGRESSI
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMIN1, TextBoxNUMIN1.Text)
                ' Input numbers 1 to 5 each get their own key. An empty box is still passed to the
                ' writer, so a number cleared in the form is saved as empty rather than skipped.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMIN2, TextBoxNUMIN2.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMIN3, TextBoxNUMIN3.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMIN4, TextBoxNUMIN4.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMIN5, TextBoxNUMIN5.Text)
                'Abilitazione telefoni
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMIN2, encodeCmb(ComboBoxAbilitaNUMIN2))
                ' Enable flags exist only for input numbers 2 to 5. No enable combo or key is
                ' written for number 1.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMIN3, encodeCmb(ComboBoxAbilitaNUMIN3))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMIN4, encodeCmb(ComboBoxAbilitaNUMIN4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMIN5, encodeCmb(ComboBoxAbilitaNUMIN5))
                'NUMERI DI TELEFONO USCITE
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMOUT1, TextBoxNUMOUT1.Text)
                ' Output numbers follow the same layout as the input numbers: five text keys, then
                ' enable flags for numbers 2 to 5 only.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMOUT2, TextBoxNUMOUT2.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMOUT3, TextBoxNUMOUT3.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMOUT4, TextBoxNUMOUT4.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNUMOUT5, TextBoxNUMOUT5.Text)
                'Abilitazione telefoni
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMOUT2, encodeCmb(ComboBoxAbilitaNUMOUT2))
                ' Each output enable flag is encoded from its own combo, in the same order as the
                ' output number keys above.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMOUT3, encodeCmb(ComboBoxAbilitaNUMOUT3))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMOUT4, encodeCmb(ComboBoxAbilitaNUMOUT4))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaNUMOUT5, encodeCmb(ComboBoxAbilitaNUMOUT5))
                'Etichette Stato OUT1  
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelOpen, TextBoxLabelOpen.Text)
                ' The label texts for the open, close, enable and disable states, IN1, COUNT1,
                ' TOT1, OUT1, Vrete and Soglia are saved as typed, one key per text box.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelClose, TextBoxLabelClose.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelEnable, TextBoxLabelEnable.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelDisable, TextBoxLabelDisable.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelIN1, TextBoxLabelIN1.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelCOUNT1, TextBoxLabelCount1.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelTOT1, TextBoxLabelTot1.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelOUT1, TextBoxLabelOUT1.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelVrete, TextBoxLabelVrete.Text)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTextBoxLabelSoglia, TextBoxLabelSoglia.Text)
                'ALARM MAIN    
                'allarme Abilitato Ingresso 1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmEnableIN1, encodeCmb(ComboBoxAlarmEnableIN1))
                'allarme Abilitato Ingresso 1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmEnableIN2, encodeCmb(ComboBoxAlarmEnableIN1R))
                'IN 1 allarme Tipo
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmIN1Type, encodeCmb(ComboBoxAlarmIN1Type))
                ' NumericUpDown.Value is a Decimal. The delay therefore reaches the writer as a
                ' number kept within the control's Minimum and Maximum, not as free text.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDelayIN1, NumericUpDownDelayIN1.Value)
                ' The input 1 controls with an R suffix are stored under the IN2 keys. This holds
                ' here and for the alarm enable, alarm text, SMS check, action check and command.
                ' Whatever loads this file must map the IN2 keys back to these same controls.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDelayIN2, NumericUpDownDelayIN1R.Value)
                'messaggio Allarme Testo IN 1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmTextIN1, TextBoxAlarmTextIN1.Text)
                ' The R alarm text follows the same pairing: its control is IN1R and its key is
                ' IN2.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmTextIN2, TextBoxAlarmTextIN1R.Text)
                'pesatura Di Default dell'IN1 per compatibilità con metodo ST7 Versione 2.3.0                  
                clsINI.INI_SCRIVI(filepath, sezMain, KeyPesaturaAbil1, comboPesatura1.SelectedIndex)
                ' The weighing flag just above is stored as SelectedIndex, the zero-based position
                ' or -1 when nothing is selected, and not through encodeCmb. The pulse weight and
                ' its decimal count are written as two separate numbers. For example, a weight of
                ' 5 with a decimal value of 2 is stored as 5 and 2, and this handler does not
                ' combine them.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyPesoImpulso1, NumericUpDownPesoImpulsoCount1.Value)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDecimalePesoImpulso1, numUpDownDecimal1.Value)
                'allarme Abilitato Vrete
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmEnableVrete, encodeCmb(ComboBoxAlarmEnableVrete))
                ' The Vrete alarm and its R counterpart each have an enable combo, a delay and a
                ' text. Each delay is written right after its own enable flag.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDelayVreteAlarm, NumericUpDownDelayVreteAlarm.Value)
                'allarme Abilitato Vrete
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmEnableVreteR, encodeCmb(ComboBoxAlarmEnableVreteR))
                ' This is the R variant of the Vrete delay, again taken from a spinner and bounded
                ' by that control's range.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDelayVreteAlarmR, NumericUpDownDelayVreteAlarmR.Value)
                'messaggio Allarme Testo  Vrete
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmVreteText, TextBoxAlarmVreteText.Text)
                ' Both Vrete alarm texts close this group, the plain one first and then the R one.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmVreteTextR, TextBoxAlarmVreteTextR.Text)
                'allarme Abilitato Count1      
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmEnableCount1, encodeCmb(ComboBoxAlarmEnableCount1))
                'Valore Soglia  Count1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmvalueCount1, NumericUpDownAlarmvalueCount1.Value)
                'messaggio Allarme Testo  Count1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmTextCount1, TextBoxAlarmTextCount1.Text)
                'allarme Abilitato TOT1      
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmEnableTot1, encodeCmb(ComboBoxAlarmEnableTot1))
                'Valore Soglia  TOT1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmValueTot1, NumericUpDownAlarmValueTot1.Value)
                'messaggio Allarme Testo  TOT1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAlarmTextTot1, TextBoxAlarmTextTot1.Text)
                'tipo Uscite Allarme Sirena
                clsINI.INI_SCRIVI(filepath, sezMain, KeyOutType1, encodeCmb(ComboBoxOutType1))
                'redirezione SMS
                clsINI.INI_SCRIVI(filepath, sezMain, KeyRedirezioneSMS, encodeCmb(ComboBoxRedirezioneSMS))
                'durata della Sirena in secondi
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDurataSquillo, NumericUpDownDurataSquillo.Value)
                'parametri Fast calling
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast0, encodeCmb(ComboBoxFast0))
                ' Fast calling uses sixteen combos, Fast0 through Fast15, each encoded and stored
                ' under its own key. The numbering starts at 0, unlike the phone numbers, which
                ' start at 1.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast1, encodeCmb(ComboBoxFast1))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast2, encodeCmb(ComboBoxFast2))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast3, encodeCmb(ComboBoxFast3))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast4, encodeCmb(ComboBoxFast4))
                ' Fast5 continues the same one-key-per-combo pattern, and none of the sixteen
                ' values depends on another.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast5, encodeCmb(ComboBoxFast5))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast6, encodeCmb(ComboBoxFast6))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast7, encodeCmb(ComboBoxFast7))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast8, encodeCmb(ComboBoxFast8))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast9, encodeCmb(ComboBoxFast9))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast10, encodeCmb(ComboBoxFast10))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast11, encodeCmb(ComboBoxFast11))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast12, encodeCmb(ComboBoxFast12))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast13, encodeCmb(ComboBoxFast13))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast14, encodeCmb(ComboBoxFast14))
                ' Fast15 is the last of the sixteen fast calling keys.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyFast15, encodeCmb(ComboBoxFast15))
                'temporizzazione Al termine
                clsINI.INI_SCRIVI(filepath, sezMain, KeyTemporizzazione1, numUpDownTemporizzazioneOut1.Value)
                'abilitazione Incremento                  
                clsINI.INI_SCRIVI(filepath, sezMain, KeyIncAbil1, ComboBoxAbilitaIncrementoIN1.SelectedIndex)
                'soglia Incremento
                clsINI.INI_SCRIVI(filepath, sezMain, KeyIncVal1, NumericUpDownSoglia1.Value)
                'etichetta incremento                  
                clsINI.INI_SCRIVI(filepath, sezMain, KeyIncLabel1, TextBoxAlarmIncr1.Text)
                'tempo valutazione Incremento
                clsINI.INI_SCRIVI(filepath, sezMain, KeyIncTempo1, ComboBoxTempoIncrementoIN1.SelectedIndex)
                'abilita azioni a costo zero
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComandoCostoZeroEnable, encodeCmb(ComboBoxComandoCostoZeroEnable))
                ' The zero-cost command is saved alongside its enable flag. Nothing here checks
                ' one against the other, so the command is stored even when it is not enabled.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComandoCostoZero, encodeCmb(ComboBoxComandoCostoZero))
                '--------------------------------------------------------------------------------------------
                'durata della Sirena
                clsINI.INI_SCRIVI(filepath, sezMain, KeyDurataSquillo, NumericUpDownDurataSquillo.Value)
                ' The SMS and ring acknowledgement settings for data and voice are four
                ' independent encoded combos.
                clsINI.INI_SCRIVI(filepath, sezMain, KeySmsAckDati, encodeCmb(ComboBoxSmsAckDati))
                clsINI.INI_SCRIVI(filepath, sezMain, KeySmsAckVoce, encodeCmb(ComboBoxSmsAckVoce))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyRingAckDati, encodeCmb(ComboBoxRingAckDati))
                ' This is the last of the four acknowledgement keys. The address book flag that
                ' follows is again a raw SelectedIndex.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyRingAckVoce, encodeCmb(comboBoxRingAckVoce))
                'Abilita funzioni rubrica
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAbilitaRubrica, comboAbilRubrica.SelectedIndex)
                'anno Corrente
                clsINI.INI_SCRIVI(filepath, sezMain, KeyAnno, NumUpDownYear.Value)
                'Mese Corrente
                clsINI.INI_SCRIVI(filepath, sezMain, KeyMese, NumUpDownMonth.Value)
                'Giorno Corrente
                clsINI.INI_SCRIVI(filepath, sezMain, KeyGiorno, NumUpDownDay.Value)
                'Ora Corrente
                clsINI.INI_SCRIVI(filepath, sezMain, KeyOra, NumUpDownHour.Value)
                'Minuto Corrente 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyMinuto, NumUpDownMinute.Value)
                'Secondo Corrente
                clsINI.INI_SCRIVI(filepath, sezMain, KeySecondi, NumUpDownSecond.Value)
                'check invia SMS
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxInviaSMSIN1, CheckBoxInviaSMSIN1.Checked)
                ' The SMS check for the R alarm of input 1 goes to the IN2 key, matching the
                ' pairing described for the delays. Check boxes pass their Boolean Checked state
                ' as it is.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxInviaSMSIN2, CheckBoxInviaSMSIN1R.Checked)
                'check esegui comando
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxEseguiAzioneIN1, CheckBoxEseguiAzioneIN1.Checked)
                ' The action check for the R alarm of input 1 also goes to the IN2 key.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxEseguiAzioneIN2, CheckBoxEseguiAzioneIN1R.Checked)
                'comando I
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoIN1, encodeCmb(ComboBoxComandoIN1))
                ' The command combo for the R alarm of input 1 is encoded and stored under the IN2
                ' command key.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoIN2, encodeCmb(ComboBoxComandoIN1R))
                'abilita checkbox
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxInviaSMSVrete, CheckBoxInviaSMSVrete.Checked)
                ' The Vrete and Vrete R alarms each store an SMS check, an action check and a
                ' blackout command. The checks are Booleans, and the commands go through
                ' encodeCmb.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxEsegueAzioneVRete, CheckBoxEsegueAzioneVRete.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoBlackout, encodeCmb(ComboBoxComandoBlackout))
                ' The R half of the Vrete group repeats the same three keys with the R controls.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxInviaSMSVreteR, CheckBoxInviaSMSVreteR.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxEsegueAzioneVReteR, CheckBoxEsegueAzioneVReteR.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoBlackoutR, encodeCmb(ComboBoxComandoBlackoutR))
                'check Active SMS
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxSMSCount1, CheckBoxSMSCount1.Checked)
                ' Count1 and Tot1 follow the same trio of SMS check, action check and encoded
                ' command. The Count1 action check box is CheckBoxAzioneCount1, while its key is
                ' KeyCheckBoxComandoCount1.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxComandoCount1, CheckBoxAzioneCount1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoCount1, encodeCmb(ComboBoxComandoCount1))
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxSMSTot1, CheckBoxInviaSMSTOT1.Checked)
                ' The Tot1 action check and command complete the trio for Tot1.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxComandoTot1, CheckBoxEseguiAzioneTOT1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoTot1, encodeCmb(ComboBoxComandoTot1))
                'TIMER UTENTI
                'Timer 1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxAbilitaTimer1, encodeCmb(ComboBoxAbilitaTimer1))
                'Timer 2
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxAbilitaTimer2, encodeCmb(ComboBoxAbilitaTimer2))
                'Timer 3
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxAbilitaTimer3, encodeCmb(ComboBoxAbilitaTimer3))
                'Timer 4
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxAbilitaTimer4, encodeCmb(ComboBoxAbilitaTimer4))
                'Timer 1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxTipoTimer1, encodeCmb(ComboBoxTipoTimer1))
                'Timer 2
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxTipoTimer2, encodeCmb(ComboBoxTipoTimer2))
                'Timer 3
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxTipoTimer3, encodeCmb(ComboBoxTipoTimer3))
                'Timer 4
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxTipoTimer4, encodeCmb(ComboBoxTipoTimer4))
                'Timer 1
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoTimer1, encodeCmb(ComboBoxComandoTimer1))
                'Timer 2
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoTimer2, encodeCmb(ComboBoxComandoTimer2))
                'Timer 3
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoTimer3, encodeCmb(ComboBoxComandoTimer3))
                'Timer 4
                clsINI.INI_SCRIVI(filepath, sezMain, KeyComboBoxComandoTimer4, encodeCmb(ComboBoxComandoTimer4))
                'Timer Minuti 1 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownTimerMinuti1, NumericUpDownTimerMinuti1.Value)
                'Timer Minuti 2 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownTimerMinuti2, NumericUpDownTimerMinuti2.Value)
                'Timer Minuti 3 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownTimerMinuti3, NumericUpDownTimerMinuti3.Value)
                'Timer Minuti 4 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownTimerMinuti4, NumericUpDownTimerMinuti4.Value)
                'TIMER SETTIMANALI
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxLunTimer1, CheckBoxLunTimer1.Checked)
                ' The weekly timer day checks are written prefix by prefix, Lun through Dom, and
                ' within each prefix for timers 1 to 4, giving 28 keys. Adding a timer needs one
                ' more key in each of the seven groups.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxLunTimer2, CheckBoxLunTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxLunTimer3, CheckBoxLunTimer3.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxLunTimer4, CheckBoxLunTimer4.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMarTimer1, CheckBoxMarTimer1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMarTimer2, CheckBoxMarTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMarTimer3, CheckBoxMarTimer3.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMarTimer4, CheckBoxMarTimer4.Checked)
                ' The Mer group uses the same four-timer order as the groups before it.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMerTimer1, CheckBoxMerTimer1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMerTimer2, CheckBoxMerTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMerTimer3, CheckBoxMerTimer3.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxMerTimer4, CheckBoxMerTimer4.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxGioTimer1, CheckBoxGioTimer1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxGioTimer2, CheckBoxGioTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxGioTimer3, CheckBoxGioTimer3.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxGioTimer4, CheckBoxGioTimer4.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxVenTimer1, CheckBoxVenTimer1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxVenTimer2, CheckBoxVenTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxVenTimer3, CheckBoxVenTimer3.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxVenTimer4, CheckBoxVenTimer4.Checked)
                ' The Sab group, then Dom, follow the same four-timer order.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxSabTimer1, CheckBoxSabTimer1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxSabTimer2, CheckBoxSabTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxSabTimer3, CheckBoxSabTimer3.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxSabTimer4, CheckBoxSabTimer4.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxDomTimer1, CheckBoxDomTimer1.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxDomTimer2, CheckBoxDomTimer2.Checked)
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxDomTimer3, CheckBoxDomTimer3.Checked)
                ' This is the last of the 28 day checks. After it come the hour and minute
                ' spinners for the weekly timers, then day, hour and minute for the monthly
                ' timers, four timers each.
                clsINI.INI_SCRIVI(filepath, sezMain, KeyCheckBoxDomTimer4, CheckBoxDomTimer4.Checked)
                'Timer 1 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerSettimanale1, NumericUpDownOreTimerSettimanale1.Value)
                'Timer 2 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerSettimanale2, NumericUpDownOreTimerSettimanale2.Value)
                'Timer 3 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerSettimanale3, NumericUpDownOreTimerSettimanale3.Value)
                'Timer 4 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerSettimanale4, NumericUpDownOreTimerSettimanale4.Value)
                'Timer 1 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerSettimanale1, NumericUpDownMinutiTimerSettimanale1.Value)
                'Timer 2 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerSettimanale2, NumericUpDownMinutiTimerSettimanale2.Value)
                'Timer 3 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerSettimanale3, NumericUpDownMinutiTimerSettimanale3.Value)
                'Timer 4
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerSettimanale4, NumericUpDownMinutiTimerSettimanale4.Value)
                'Timer 1 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownGiornoTimerMensile1, NumericUpDownGiornoTimerMensile1.Value)
                'Timer 2 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownGiornoTimerMensile2, NumericUpDownGiornoTimerMensile2.Value)
                'Timer 3 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownGiornoTimerMensile3, NumericUpDownGiornoTimerMensile3.Value)
                'Timer 4
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownGiornoTimerMensile4, NumericUpDownGiornoTimerMensile4.Value)
                'Timer 1 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerMensile1, NumericUpDownOreTimerMensile1.Value)
                'Timer 2 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerMensile2, NumericUpDownOreTimerMensile2.Value)
                'Timer 3 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerMensile3, NumericUpDownOreTimerMensile3.Value)
                'Timer 4 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownOreTimerMensile4, NumericUpDownOreTimerMensile4.Value)
                'Timer 1 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerMensile1, NumericUpDownMinutiTimerMensile1.Value)
                'Timer 2 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerMensile2, NumericUpDownMinutiTimerMensile2.Value)
                'Timer 3 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerMensile3, NumericUpDownMinutiTimerMensile3.Value)
                'Timer 4 
                clsINI.INI_SCRIVI(filepath, sezMain, KeyNumericUpDownMinutiTimerMensile4, NumericUpDownMinutiTimerMensile4.Value)
            End If
        Catch ex As Exception
            ' Any exception ends here, including I/O errors from the delete, the create or any
            ' write. The resource message and the exception go to visualizzaMsgErrore. The handler
            ' then returns without retrying or deleting the partly written file.
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try
    End Sub

End Class

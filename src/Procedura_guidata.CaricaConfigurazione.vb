' Fills the form's controls from the sezMain section of an INI file, one key per control, in a
' single pass. Each value is read through clsINI.INI_LEGGI. Combo boxes hand the text read to
' decodeCmb; every other value is assigned straight to a Text, Value, Checked or SelectedIndex
' property, relying on Visual Basic's implicit conversion from the string read. Text boxes pass an
' empty string as the last argument of INI_LEGGI, while numeric, check-box and index controls pass
' their own current value there. Nothing is checked between reading and assigning, so the file's
' contents must already fit each control's range and item list.
Partial Public Class Procedura_guidata
    Inherits Form

#Region "gestione SAVE/LOAD file INI"

    ''' <summary>
    ''' Carica la Configurazione dal file specificato.
    ''' </summary>
    ''' <param name="f">Stringa che rappresenta il percorso e il nome del file INI.</param>
    Private Sub loadCfgByFile(ByVal f As String)


        ' Steps run in sequence with no recovery. If one conversion or assignment throws, the
        ' controls already filled keep the file's values and all later ones keep what they showed
        ' before, so one bad key leaves a half-loaded form. A missing key keeps what the control
        ' shows, so a file that is not there is an error of its own.
        If Not IO.File.Exists(f) Then Throw New IO.FileNotFoundException(Nothing, f)
        ' Combo boxes never take the raw string. Each one goes to decodeCmb together with the text
        ' read, so how a stored string maps to an item is decided there and not in this method. An
        ' absent key reaches decodeCmb as the empty last argument of INI_LEGGI.
        decodeCmb(ComboBoxTipoSIM, clsINI.INI_LEGGI(f, sezMain, KeyTipoSIM, ""))
        decodeCmb(ComboBoxOperatore, clsINI.INI_LEGGI(f, sezMain, KeyOperatore, ""))
        decodeCmb(ComboBoxPin, clsINI.INI_LEGGI(f, sezMain, KeyPin, ""))
        ' Text boxes take the string as read, with no trimming, format or length check. The Value
        ' and Checked lines pass the control's current value as the last argument of INI_LEGGI,
        ' but here that argument is an empty string, so an absent key gives empty text rather than
        ' the text shown before.
        TextBoxPinCode.Text = clsINI.INI_LEGGI(f, sezMain, KeyPinCode, "")
        TextBoxNRCredito.Text = clsINI.INI_LEGGI(f, sezMain, KeyNRCredito, "")
        decodeCmb(ComboBoxCreditMode, clsINI.INI_LEGGI(f, sezMain, KeyCreditMode, ""))
        TextBoxSMSCreditText.Text = clsINI.INI_LEGGI(f, sezMain, KeySMSCreditText, "")
        TextBoxNRCentroServizi.Text = clsINI.INI_LEGGI(f, sezMain, KeyNRCentroServizi, "")
        decodeCmb(ComboBoxNazioneSim, clsINI.INI_LEGGI(f, sezMain, KeyNazioneSim, ""))

        ' Only inputs 2 to 5 have an enable combo. Input 1 has none, and its number is read below
        ' with no flag beside it.
        decodeCmb(ComboBoxAbilitaNUMIN2, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMIN2, ""))
        decodeCmb(ComboBoxAbilitaNUMIN3, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMIN3, ""))
        decodeCmb(ComboBoxAbilitaNUMIN4, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMIN4, ""))
        decodeCmb(ComboBoxAbilitaNUMIN5, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMIN5, ""))

        ' The five input numbers are copied as plain strings. Whatever the file holds reaches the
        ' text box unchanged, spaces and symbols included.
        TextBoxNUMIN1.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMIN1, "")
        TextBoxNUMIN2.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMIN2, "")
        TextBoxNUMIN3.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMIN3, "")
        TextBoxNUMIN4.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMIN4, "")
        TextBoxNUMIN5.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMIN5, "")


        ' Outputs follow the same layout as the inputs: enable flags for outputs 2 to 5 only, then
        ' the five numbers.
        decodeCmb(ComboBoxAbilitaNUMOUT2, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT2, ""))
        decodeCmb(ComboBoxAbilitaNUMOUT3, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT3, ""))
        decodeCmb(ComboBoxAbilitaNUMOUT4, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT4, ""))
        decodeCmb(ComboBoxAbilitaNUMOUT5, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT5, ""))

        ' Output numbers, like the input numbers, are copied verbatim with an empty string as the
        ' last argument.
        TextBoxNUMOUT1.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMOUT1, "")
        TextBoxNUMOUT2.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMOUT2, "")
        TextBoxNUMOUT3.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMOUT3, "")
        TextBoxNUMOUT4.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMOUT4, "")
        TextBoxNUMOUT5.Text = clsINI.INI_LEGGI(f, sezMain, KeyNUMOUT5, "")

        ' The key constants are the only link between a control and its entry in the file.
        ' Renaming a control leaves loading intact, but changing a constant's value means entries
        ' written under the old value are no longer found. These ten labels are free text read the
        ' same way as the other text boxes.
        TextBoxLabelOpen.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelOpen, "")
        TextBoxLabelClose.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelClose, "")
        TextBoxLabelEnable.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelEnable, "")
        TextBoxLabelDisable.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelDisable, "")
        TextBoxLabelIN1.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelIN1, "")
        TextBoxLabelCount1.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelCOUNT1, "")
        TextBoxLabelTot1.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelTOT1, "")
        TextBoxLabelOUT1.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelOUT1, "")
        TextBoxLabelVrete.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelVrete, "")
        TextBoxLabelSoglia.Text = clsINI.INI_LEGGI(f, sezMain, KeyTextBoxLabelSoglia, "")


        decodeCmb(ComboBoxAbilitaNUMOUT2, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT2, ""))
        decodeCmb(ComboBoxAbilitaNUMOUT3, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT3, ""))
        decodeCmb(ComboBoxAbilitaNUMOUT4, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT4, ""))
        decodeCmb(ComboBoxAbilitaNUMOUT5, clsINI.INI_LEGGI(f, sezMain, KeyAbilitaNUMOUT5, ""))

        ' These three combos hold the alarm setup for input 1 and its R counterpart, each decoded
        ' independently.
        decodeCmb(ComboBoxAlarmEnableIN1, clsINI.INI_LEGGI(f, sezMain, KeyAlarmEnableIN1, ""))
        ' The R controls of input 1 read keys whose names end in IN2. The same pairing holds below
        ' for the R delay, the R alarm text, the R SMS and action check boxes and the R command
        ' combo. The file therefore calls this counterpart IN2 while the form calls it IN1R.
        decodeCmb(ComboBoxAlarmEnableIN1R, clsINI.INI_LEGGI(f, sezMain, KeyAlarmEnableIN2, ""))
        decodeCmb(ComboBoxAlarmIN1Type, clsINI.INI_LEGGI(f, sezMain, KeyAlarmIN1Type, ""))

        ' Value takes a Decimal, so the text read is converted implicitly and must be numeric. The
        ' conversion follows the current culture, so a fraction written with the other decimal
        ' separator is misread or rejected. NumericUpDown does not clamp: a number outside the
        ' control's Minimum to Maximum range throws ArgumentOutOfRangeException, for example 150
        ' into a control whose Maximum is 100. The same holds for every Value line below. A key
        ' missing from the file, as in one of an older version, keeps the value shown, as
        ' decodeCmb does; the same holds for the Checked and SelectedIndex lines.
        NumericUpDownDelayIN1.Value = clsINI.INI_LEGGI(f, sezMain, KeyDelayIN1, NumericUpDownDelayIN1.Value)
        ' The R delay is read on its own key. Nothing compares it with the IN1 delay, so any pair
        ' of values inside each control's range is accepted.
        NumericUpDownDelayIN1R.Value = clsINI.INI_LEGGI(f, sezMain, KeyDelayIN2, NumericUpDownDelayIN1R.Value)

        ' Alarm texts for input 1 and its R counterpart, read with the same IN1/IN2 key pairing as
        ' the combos above.
        TextBoxAlarmTextIN1.Text = clsINI.INI_LEGGI(f, sezMain, KeyAlarmTextIN1, "")
        TextBoxAlarmTextIN1R.Text = clsINI.INI_LEGGI(f, sezMain, KeyAlarmTextIN2, "")

        ' This line does not read the file. Index 0 is set on every load, which discards any
        ' earlier selection. The assignment throws ArgumentOutOfRangeException if the combo has no
        ' items at this point.
        comboPesatura1.SelectedIndex = 0

        ' This value is also fixed rather than read from the file. Zero must lie within the
        ' control's Minimum to Maximum range, or the assignment throws. Of the two lines around
        ' the pulse weight, only the weight itself comes from the file.
        numUpDownDecimal1.Value = 0

        ' The pulse weight is converted to Decimal under the numeric rule stated above and keeps
        ' its current value when the key is absent.
        NumericUpDownPesoImpulsoCount1.Value = clsINI.INI_LEGGI(f, sezMain, KeyPesoImpulso1, NumericUpDownPesoImpulsoCount1.Value)

        ' For the mains alarm, both the normal and the R variant are read as a chain of enable,
        ' delay and text. Each delay keeps its own current value as the last argument of
        ' INI_LEGGI.
        decodeCmb(ComboBoxAlarmEnableVrete, clsINI.INI_LEGGI(f, sezMain, KeyAlarmEnableVrete, ""))
        NumericUpDownDelayVreteAlarm.Value = clsINI.INI_LEGGI(f, sezMain, KeyDelayVreteAlarm, NumericUpDownDelayVreteAlarm.Value)
        decodeCmb(ComboBoxAlarmEnableVreteR, clsINI.INI_LEGGI(f, sezMain, KeyAlarmEnableVreteR, ""))
        NumericUpDownDelayVreteAlarmR.Value = clsINI.INI_LEGGI(f, sezMain, KeyDelayVreteAlarmR, NumericUpDownDelayVreteAlarmR.Value)
        TextBoxAlarmVreteText.Text = clsINI.INI_LEGGI(f, sezMain, KeyAlarmVreteText, "")
        TextBoxAlarmVreteTextR.Text = clsINI.INI_LEGGI(f, sezMain, KeyAlarmVreteTextR, "")

        ' The count alarm is read as an enable combo, a threshold and a text. The threshold must
        ' fit the control's range, like every other Value line.
        decodeCmb(ComboBoxAlarmEnableCount1, clsINI.INI_LEGGI(f, sezMain, KeyAlarmEnableCount1, ""))
        NumericUpDownAlarmvalueCount1.Value = clsINI.INI_LEGGI(f, sezMain, KeyAlarmvalueCount1, NumericUpDownAlarmvalueCount1.Value)
        TextBoxAlarmTextCount1.Text = clsINI.INI_LEGGI(f, sezMain, KeyAlarmTextCount1, "")

        ' The total alarm follows the same order as the count alarm, from its own keys.
        decodeCmb(ComboBoxAlarmEnableTot1, clsINI.INI_LEGGI(f, sezMain, KeyAlarmEnableTot1, ""))
        NumericUpDownAlarmValueTot1.Value = clsINI.INI_LEGGI(f, sezMain, KeyAlarmValueTot1, NumericUpDownAlarmValueTot1.Value)
        TextBoxAlarmTextTot1.Text = clsINI.INI_LEGGI(f, sezMain, KeyAlarmTextTot1, "")

        ' The output type is decoded the same way as the other combo boxes.
        decodeCmb(ComboBoxOutType1, clsINI.INI_LEGGI(f, sezMain, KeyOutType1, ""))

        ' The SMS redirection choice is decoded the same way as the other combo boxes.
        decodeCmb(ComboBoxRedirezioneSMS, clsINI.INI_LEGGI(f, sezMain, KeyRedirezioneSMS, ""))

        '------------------------------------------------------------------------
        decodeCmb(ComboBoxFast0, clsINI.INI_LEGGI(f, sezMain, KeyFast0, ""))
        ' ComboBoxFast0 to ComboBoxFast15 each read their own key. An absent key affects only its
        ' own combo, and a throw in one of them stops the load before the later ones.
        decodeCmb(ComboBoxFast1, clsINI.INI_LEGGI(f, sezMain, KeyFast1, ""))
        decodeCmb(ComboBoxFast2, clsINI.INI_LEGGI(f, sezMain, KeyFast2, ""))
        decodeCmb(ComboBoxFast3, clsINI.INI_LEGGI(f, sezMain, KeyFast3, ""))
        decodeCmb(ComboBoxFast4, clsINI.INI_LEGGI(f, sezMain, KeyFast4, ""))
        decodeCmb(ComboBoxFast5, clsINI.INI_LEGGI(f, sezMain, KeyFast5, ""))
        decodeCmb(ComboBoxFast6, clsINI.INI_LEGGI(f, sezMain, KeyFast6, ""))
        decodeCmb(ComboBoxFast7, clsINI.INI_LEGGI(f, sezMain, KeyFast7, ""))
        decodeCmb(ComboBoxFast8, clsINI.INI_LEGGI(f, sezMain, KeyFast8, ""))
        decodeCmb(ComboBoxFast9, clsINI.INI_LEGGI(f, sezMain, KeyFast9, ""))
        decodeCmb(ComboBoxFast10, clsINI.INI_LEGGI(f, sezMain, KeyFast10, ""))
        decodeCmb(ComboBoxFast11, clsINI.INI_LEGGI(f, sezMain, KeyFast11, ""))
        decodeCmb(ComboBoxFast12, clsINI.INI_LEGGI(f, sezMain, KeyFast12, ""))
        decodeCmb(ComboBoxFast13, clsINI.INI_LEGGI(f, sezMain, KeyFast13, ""))
        decodeCmb(ComboBoxFast14, clsINI.INI_LEGGI(f, sezMain, KeyFast14, ""))
        decodeCmb(ComboBoxFast15, clsINI.INI_LEGGI(f, sezMain, KeyFast15, ""))

        ' The output 1 timing keeps its current value when the key is absent and throws if the
        ' number read lies outside the control's range.
        numUpDownTemporizzazioneOut1.Value = clsINI.INI_LEGGI(f, sezMain, KeyTemporizzazione1, numUpDownTemporizzazioneOut1.Value)

        ' This index is stored as a number and not passed through decodeCmb. The text is converted
        ' to Integer and must be -1 (no selection) or less than Items.Count, for example 0, 1 or 2
        ' for a three-item list; any other number throws ArgumentOutOfRangeException. Text that is
        ' not a number throws InvalidCastException.
        ComboBoxAbilitaIncrementoIN1.SelectedIndex = clsINI.INI_LEGGI(f, sezMain, KeyIncAbil1, ComboBoxAbilitaIncrementoIN1.SelectedIndex)
        ' The threshold sits alongside the enable index read above. Each is converted and
        ' range-checked on its own, so a valid index with an out-of-range threshold still stops
        ' the load here.
        NumericUpDownSoglia1.Value = clsINI.INI_LEGGI(f, sezMain, KeyIncVal1, NumericUpDownSoglia1.Value)
        TextBoxAlarmIncr1.Text = clsINI.INI_LEGGI(f, sezMain, KeyIncLabel1, "")

        ' The increment time uses the same SelectedIndex rule as the increment enable above.
        ComboBoxTempoIncrementoIN1.SelectedIndex = clsINI.INI_LEGGI(f, sezMain, KeyIncTempo1, ComboBoxTempoIncrementoIN1.SelectedIndex)

        ' The zero-cost command has an enable combo and a command combo, both decoded
        ' independently.
        decodeCmb(ComboBoxComandoCostoZeroEnable, clsINI.INI_LEGGI(f, sezMain, KeyComandoCostoZeroEnable, ""))
        decodeCmb(ComboBoxComandoCostoZero, clsINI.INI_LEGGI(f, sezMain, KeyComandoCostoZero, ""))

        ' The four acknowledgement combos cover SMS and ring, each for data and for voice, and
        ' each reads its own key.
        decodeCmb(ComboBoxSmsAckDati, clsINI.INI_LEGGI(f, sezMain, KeySmsAckDati, ""))
        decodeCmb(ComboBoxSmsAckVoce, clsINI.INI_LEGGI(f, sezMain, KeySmsAckVoce, ""))
        decodeCmb(ComboBoxRingAckDati, clsINI.INI_LEGGI(f, sezMain, KeyRingAckDati, ""))
        decodeCmb(comboBoxRingAckVoce, clsINI.INI_LEGGI(f, sezMain, KeyRingAckVoce, ""))

        ' The ring duration follows the Value rule and keeps its current value when the key is
        ' absent.
        NumericUpDownDurataSquillo.Value = clsINI.INI_LEGGI(f, sezMain, KeyDurataSquillo, NumericUpDownDurataSquillo.Value)

        ' The phone-book enable is stored as an index, so it follows the SelectedIndex rule above
        ' and not decodeCmb.
        comboAbilRubrica.SelectedIndex = clsINI.INI_LEGGI(f, sezMain, KeyAbilitaRubrica, comboAbilRubrica.SelectedIndex)

        'Anno
        NumUpDownYear.Value = clsINI.INI_LEGGI(f, sezMain, KeyAnno, NumUpDownYear.Value)
        'Mese
        NumUpDownMonth.Value = clsINI.INI_LEGGI(f, sezMain, KeyMese, NumUpDownMonth.Value)
        'Giorno
        NumUpDownDay.Value = clsINI.INI_LEGGI(f, sezMain, KeyGiorno, NumUpDownDay.Value)
        'Ora
        NumUpDownHour.Value = clsINI.INI_LEGGI(f, sezMain, KeyOra, NumUpDownHour.Value)
        'Minuti
        NumUpDownMinute.Value = clsINI.INI_LEGGI(f, sezMain, KeyMinuto, NumUpDownMinute.Value)
        'Secondi
        NumUpDownSecond.Value = clsINI.INI_LEGGI(f, sezMain, KeySecondi, NumUpDownSecond.Value)


        'INGRESSO 1 / 1R
        '---------------------
        CheckBoxInviaSMSIN1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxInviaSMSIN1, CheckBoxInviaSMSIN1.Checked)
        ' Checked converts the string to Boolean. True or False in any letter case is accepted,
        ' and so is a number, where 0 gives False and any other number gives True; any other text
        ' throws InvalidCastException. The current Checked state is the last argument, so an
        ' absent key leaves the box unchanged.
        CheckBoxInviaSMSIN1R.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxInviaSMSIN2, CheckBoxInviaSMSIN1R.Checked)
        CheckBoxEseguiAzioneIN1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxEseguiAzioneIN1, CheckBoxEseguiAzioneIN1.Checked)
        CheckBoxEseguiAzioneIN1R.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxEseguiAzioneIN2, CheckBoxEseguiAzioneIN1R.Checked)
        decodeCmb(ComboBoxComandoIN1, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoIN1, ""))
        decodeCmb(ComboBoxComandoIN1R, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoIN2, ""))

        'VRETE R
        '--------------------
        CheckBoxInviaSMSVreteR.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxInviaSMSVreteR, CheckBoxInviaSMSVreteR.Checked)
        ' The R mains block pairs an SMS check box and an action check box with a command combo,
        ' all read on their own keys.
        CheckBoxEsegueAzioneVReteR.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxEsegueAzioneVReteR, CheckBoxEsegueAzioneVReteR.Checked)
        decodeCmb(ComboBoxComandoBlackoutR, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoBlackoutR, ""))

        'VRETE
        '-------------------
        CheckBoxInviaSMSVrete.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxInviaSMSVrete, CheckBoxInviaSMSVrete.Checked)
        ' The plain mains block mirrors the R block above with its own keys.
        CheckBoxEsegueAzioneVRete.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxEsegueAzioneVRete, CheckBoxEsegueAzioneVRete.Checked)
        decodeCmb(ComboBoxComandoBlackout, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoBlackout, ""))

        'COUNT
        '------
        CheckBoxSMSCount1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxSMSCount1, CheckBoxSMSCount1.Checked)
        ' The action check box for the count reads a key named ComandoCount1, so the file and the
        ' form use different words for the same setting.
        CheckBoxAzioneCount1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxComandoCount1, CheckBoxAzioneCount1.Checked)
        decodeCmb(ComboBoxComandoCount1, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoCount1, ""))


        'TOT
        '----
        CheckBoxInviaSMSTOT1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxSMSTot1, CheckBoxInviaSMSTOT1.Checked)
        ' The TOT block pairs its action check box with a key named ComandoTot1, in the same way
        ' as the count block.
        CheckBoxEseguiAzioneTOT1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxComandoTot1, CheckBoxEseguiAzioneTOT1.Checked)
        decodeCmb(ComboBoxComandoTot1, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoTot1, ""))

        ' ************************************************************************************************************************
        '      CARICAMENTO DI TUTTI I PARAMETRI E LE RISPETTIVE INFO PER I TIMER
        '*************************************************************************************************************************

        '**PARAMETRI COMUNI A TUTTI I TIMER***

        'ABILITAZIONE del TIMER
        decodeCmb(ComboBoxAbilitaTimer1, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxAbilitaTimer1, ""))
        ' Each of the four timers has its own enable key. Enabling one does not skip loading the
        ' others.
        decodeCmb(ComboBoxAbilitaTimer2, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxAbilitaTimer2, ""))
        decodeCmb(ComboBoxAbilitaTimer3, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxAbilitaTimer3, ""))
        decodeCmb(ComboBoxAbilitaTimer4, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxAbilitaTimer4, ""))

        'TIPO del TIMER: MINUTI; SETTIMANALE; MENSILE
        decodeCmb(ComboBoxTipoTimer1, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxTipoTimer1, ""))
        ' The type chosen here does not limit what is read below. The minute, weekly and monthly
        ' parameters of all four timers are loaded whatever type is selected, so values for
        ' unselected types are restored too.
        decodeCmb(ComboBoxTipoTimer2, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxTipoTimer2, ""))
        decodeCmb(ComboBoxTipoTimer3, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxTipoTimer3, ""))
        decodeCmb(ComboBoxTipoTimer4, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxTipoTimer4, ""))

        'COMANDO DEL TIMER
        decodeCmb(ComboBoxComandoTimer1, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoTimer1, ""))
        ' Each of the four timer commands goes through decodeCmb with its own key.
        decodeCmb(ComboBoxComandoTimer2, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoTimer2, ""))
        decodeCmb(ComboBoxComandoTimer3, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoTimer3, ""))
        decodeCmb(ComboBoxComandoTimer4, clsINI.INI_LEGGI(f, sezMain, KeyComboBoxComandoTimer4, ""))

        '**PARAMETRI CHE ASSUMONO VALORI DIFFERENTI A SECONDA DEL TIPO DI TIMER**

        'TIMERS-PARAMETRI (COMMON) PER **IL TIMER A MINUTI

        'MINUTI del TIMER
        NumericUpDownTimerMinuti1.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownTimerMinuti1, NumericUpDownTimerMinuti1.Value)
        ' The minute interval of each timer follows the Value rule. A missing key keeps the
        ' current value, and a number outside the control's range throws.
        NumericUpDownTimerMinuti2.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownTimerMinuti2, NumericUpDownTimerMinuti2.Value)
        NumericUpDownTimerMinuti3.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownTimerMinuti3, NumericUpDownTimerMinuti3.Value)
        NumericUpDownTimerMinuti4.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownTimerMinuti4, NumericUpDownTimerMinuti4.Value)


        'TIMERS-PARAMETRI (COMMON) PER **IL TIMER SETTIMANALE

        'GIORNI del TIMER SETTIMANALE
        CheckBoxLunTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxLunTimer1, CheckBoxLunTimer1.Checked)
        ' Each day is a separate check box per timer, read with the Boolean rule above, so a timer
        ' can end up with no days ticked, some of them or all seven.
        CheckBoxLunTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxLunTimer2, CheckBoxLunTimer2.Checked)
        CheckBoxLunTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxLunTimer3, CheckBoxLunTimer3.Checked)
        CheckBoxLunTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxLunTimer4, CheckBoxLunTimer4.Checked)

        CheckBoxMarTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMarTimer1, CheckBoxMarTimer1.Checked)
        CheckBoxMarTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMarTimer2, CheckBoxMarTimer2.Checked)
        CheckBoxMarTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMarTimer3, CheckBoxMarTimer3.Checked)
        CheckBoxMarTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMarTimer4, CheckBoxMarTimer4.Checked)

        CheckBoxMerTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMerTimer1, CheckBoxMerTimer1.Checked)
        CheckBoxMerTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMerTimer2, CheckBoxMerTimer2.Checked)
        CheckBoxMerTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMerTimer3, CheckBoxMerTimer3.Checked)
        CheckBoxMerTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxMerTimer4, CheckBoxMerTimer4.Checked)

        CheckBoxGioTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxGioTimer1, CheckBoxGioTimer1.Checked)
        CheckBoxGioTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxGioTimer2, CheckBoxGioTimer2.Checked)
        CheckBoxGioTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxGioTimer3, CheckBoxGioTimer3.Checked)
        CheckBoxGioTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxGioTimer4, CheckBoxGioTimer4.Checked)

        CheckBoxVenTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxVenTimer1, CheckBoxVenTimer1.Checked)
        CheckBoxVenTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxVenTimer2, CheckBoxVenTimer2.Checked)
        CheckBoxVenTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxVenTimer3, CheckBoxVenTimer3.Checked)
        CheckBoxVenTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxVenTimer4, CheckBoxVenTimer4.Checked)

        CheckBoxSabTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxSabTimer1, CheckBoxSabTimer1.Checked)
        CheckBoxSabTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxSabTimer2, CheckBoxSabTimer2.Checked)
        CheckBoxSabTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxSabTimer3, CheckBoxSabTimer3.Checked)
        CheckBoxSabTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxSabTimer4, CheckBoxSabTimer4.Checked)

        CheckBoxDomTimer1.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxDomTimer1, CheckBoxDomTimer1.Checked)
        CheckBoxDomTimer2.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxDomTimer2, CheckBoxDomTimer2.Checked)
        CheckBoxDomTimer3.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxDomTimer3, CheckBoxDomTimer3.Checked)
        CheckBoxDomTimer4.Checked = clsINI.INI_LEGGI(f, sezMain, KeyCheckBoxDomTimer4, CheckBoxDomTimer4.Checked)
        'ORE DEL TIMER SETTIMANALE
        NumericUpDownOreTimerSettimanale1.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerSettimanale1, NumericUpDownOreTimerSettimanale1.Value)
        ' The weekly hour of each timer is read separately from its minute below, and the two are
        ' never combined or checked together.
        NumericUpDownOreTimerSettimanale2.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerSettimanale2, NumericUpDownOreTimerSettimanale2.Value)
        NumericUpDownOreTimerSettimanale3.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerSettimanale3, NumericUpDownOreTimerSettimanale3.Value)
        NumericUpDownOreTimerSettimanale4.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerSettimanale4, NumericUpDownOreTimerSettimanale4.Value)
        'MINUTI DEL TIMER SETTIMANALE
        NumericUpDownMinutiTimerSettimanale1.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerSettimanale1, NumericUpDownMinutiTimerSettimanale1.Value)
        ' The weekly minutes complete the hour above. Each control's own range is the only bound
        ' on the value read.
        NumericUpDownMinutiTimerSettimanale2.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerSettimanale2, NumericUpDownMinutiTimerSettimanale2.Value)
        NumericUpDownMinutiTimerSettimanale3.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerSettimanale3, NumericUpDownMinutiTimerSettimanale3.Value)
        NumericUpDownMinutiTimerSettimanale4.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerSettimanale4, NumericUpDownMinutiTimerSettimanale4.Value)

        'TIMERS-PARAMETRI (COMMON) PER **IL TIMER MENSILE

        'GIORNI DEL TIMER MENSILE
        NumericUpDownGiornoTimerMensile1.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownGiornoTimerMensile1, NumericUpDownGiornoTimerMensile1.Value)
        ' The monthly day is taken as a bare number and is not checked against month length. For
        ' example, 31 passes whenever the control's Maximum allows it.
        NumericUpDownGiornoTimerMensile2.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownGiornoTimerMensile2, NumericUpDownGiornoTimerMensile2.Value)
        NumericUpDownGiornoTimerMensile3.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownGiornoTimerMensile3, NumericUpDownGiornoTimerMensile3.Value)
        NumericUpDownGiornoTimerMensile4.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownGiornoTimerMensile4, NumericUpDownGiornoTimerMensile4.Value)
        'ORE DEL TIMER MENSILE
        NumericUpDownOreTimerMensile1.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerMensile1, NumericUpDownOreTimerMensile1.Value)
        ' The monthly hour of each timer follows the same per-control range rule as the weekly
        ' hour.
        NumericUpDownOreTimerMensile2.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerMensile2, NumericUpDownOreTimerMensile2.Value)
        NumericUpDownOreTimerMensile3.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerMensile3, NumericUpDownOreTimerMensile3.Value)
        NumericUpDownOreTimerMensile4.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownOreTimerMensile4, NumericUpDownOreTimerMensile4.Value)

        'MINUTI DEL TIMER MENSILE
        NumericUpDownMinutiTimerMensile1.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerMensile1, NumericUpDownMinutiTimerMensile1.Value)
        ' The monthly minutes are the last values read. If any earlier line throws, these keep
        ' what they showed before the load began.
        NumericUpDownMinutiTimerMensile2.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerMensile2, NumericUpDownMinutiTimerMensile2.Value)
        NumericUpDownMinutiTimerMensile3.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerMensile3, NumericUpDownMinutiTimerMensile3.Value)
        NumericUpDownMinutiTimerMensile4.Value = clsINI.INI_LEGGI(f, sezMain, KeyNumericUpDownMinutiTimerMensile4, NumericUpDownMinutiTimerMensile4.Value)


    End Sub
#End Region
End Class

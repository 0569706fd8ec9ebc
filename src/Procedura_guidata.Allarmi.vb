' Manages the alarm, counter, total and timer sections of the Procedura_guidata form by switching
' controls' Enabled and Visible states from combo box and check box selections.
' PopolaComboboxComandiVeloci fills every command combo from one shared list of resource strings.
' The layout methods then test SelectedIndex positions in that list, so the list's order and those
' index checks must change together. Each layout method reads the current control state and
' rewrites all of it, so calling it again is harmless, and the non-empty SelectedIndexChanged
' handlers call it when a command choice changes. Small helpers fill the prefix and country
' lookups and force a leading plus on the phone number fields when they lose focus.
Imports SerialBootloader
Imports System.Resources
Imports Controlli

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills codiciInternazionali with dialling prefixes under integer keys 0 through 93 in one
    ''' unbroken run. A key can therefore double as a list position, the same contiguous numbering
    ''' PopolaComboBoxNazioneSim relies on for statoInternazionali. Key 0 holds a bare plus with no
    ''' digits. Values are not unique: "+1" sits under keys 16, 69 and 89, and "+7" under 46 and 72.
    ''' Only the key-to-prefix direction is one-to-one, so a prefix string cannot identify a single
    ''' key.
    ''' </summary>
    Public Sub international_code_Riempi()
        codiciInternazionali.Add(0, "+")
        codiciInternazionali.Add(1, "+93")
        codiciInternazionali.Add(2, "+355")
        codiciInternazionali.Add(3, "+376")
        codiciInternazionali.Add(4, "+54")
        codiciInternazionali.Add(5, "+374")
        codiciInternazionali.Add(6, "+61")
        codiciInternazionali.Add(7, "+43")
        codiciInternazionali.Add(8, "+973")
        codiciInternazionali.Add(9, "+375")
        codiciInternazionali.Add(10, "+32")
        codiciInternazionali.Add(11, "+591")
        codiciInternazionali.Add(12, "+387")
        codiciInternazionali.Add(13, "+55")
        codiciInternazionali.Add(14, "+673")
        codiciInternazionali.Add(15, "+359")
        codiciInternazionali.Add(16, "+1")
        codiciInternazionali.Add(17, "+56")
        codiciInternazionali.Add(18, "+86")
        codiciInternazionali.Add(19, "+57")
        codiciInternazionali.Add(20, "+506")
        codiciInternazionali.Add(21, "+385")
        codiciInternazionali.Add(22, "+53")
        codiciInternazionali.Add(23, "+357")
        codiciInternazionali.Add(24, "+420")
        codiciInternazionali.Add(25, "+45")
        codiciInternazionali.Add(26, "+593")
        codiciInternazionali.Add(27, "+20")
        codiciInternazionali.Add(28, "+372")
        codiciInternazionali.Add(29, "+358")
        codiciInternazionali.Add(30, "+33")
        codiciInternazionali.Add(31, "+995")
        codiciInternazionali.Add(32, "+49")
        codiciInternazionali.Add(33, "+350")
        codiciInternazionali.Add(34, "+30")
        codiciInternazionali.Add(35, "+299")
        codiciInternazionali.Add(36, "+852")
        codiciInternazionali.Add(37, "+36")
        codiciInternazionali.Add(38, "+354")
        codiciInternazionali.Add(39, "+91")
        codiciInternazionali.Add(40, "+62")
        codiciInternazionali.Add(41, "+98")
        codiciInternazionali.Add(42, "+353")
        codiciInternazionali.Add(43, "+972")
        codiciInternazionali.Add(44, "+39")
        codiciInternazionali.Add(45, "+81")
        codiciInternazionali.Add(46, "+7")
        codiciInternazionali.Add(47, "+82")
        codiciInternazionali.Add(48, "+371")
        codiciInternazionali.Add(49, "+423")
        codiciInternazionali.Add(50, "+370")
        codiciInternazionali.Add(51, "+352")
        codiciInternazionali.Add(52, "+853")
        codiciInternazionali.Add(53, "+960")
        codiciInternazionali.Add(54, "+356")
        codiciInternazionali.Add(55, "+52")
        codiciInternazionali.Add(56, "+373")
        codiciInternazionali.Add(57, "+377")
        codiciInternazionali.Add(58, "+382")
        codiciInternazionali.Add(59, "+31")
        codiciInternazionali.Add(60, "+64")
        codiciInternazionali.Add(61, "+47")
        codiciInternazionali.Add(62, "+92")
        codiciInternazionali.Add(63, "+507")
        codiciInternazionali.Add(64, "+595")
        codiciInternazionali.Add(65, "+51")
        codiciInternazionali.Add(66, "+63")
        codiciInternazionali.Add(67, "+48")
        codiciInternazionali.Add(68, "+351")
        codiciInternazionali.Add(69, "+1")
        codiciInternazionali.Add(70, "+974")
        codiciInternazionali.Add(71, "+40")
        codiciInternazionali.Add(72, "+7")
        codiciInternazionali.Add(73, "+378")
        codiciInternazionali.Add(74, "+966")
        codiciInternazionali.Add(75, "+381")
        codiciInternazionali.Add(76, "+65")
        codiciInternazionali.Add(77, "+421")
        codiciInternazionali.Add(78, "+386")
        codiciInternazionali.Add(79, "+34")
        codiciInternazionali.Add(80, "+46")
        codiciInternazionali.Add(81, "+41")
        codiciInternazionali.Add(82, "+886")
        codiciInternazionali.Add(83, "+66")
        codiciInternazionali.Add(84, "+216")
        codiciInternazionali.Add(85, "+90")
        codiciInternazionali.Add(86, "+380")
        codiciInternazionali.Add(87, "+971")
        codiciInternazionali.Add(88, "+44")
        codiciInternazionali.Add(89, "+1")
        codiciInternazionali.Add(90, "+598")
        codiciInternazionali.Add(91, "+998")
        codiciInternazionali.Add(92, "+58")
        codiciInternazionali.Add(93, "+84")

    End Sub

    Private Sub PopolaComboBoxNazioneSim()

        Dim stato As String = ""

        ' Walks keys 0 to Count - 1 in order, so combo item i comes from key i only when the keys
        ' form exactly that contiguous run. A gap in the keys would leave the highest key unread.
        For i = 0 To statoInternazionali.Count - 1
            ' Any exception from the lookup or from Items.Add is caught and dropped, so that key
            ' gets no item and the loop moves on. Every later item then sits one index lower than
            ' its key.
            Try
                statoInternazionali.TryGetValue(i, stato)
                ComboBoxNazioneSim.Items.Add(stato)
            Catch ex As Exception

            End Try
        Next

    End Sub

    ''' <summary>
    ''' Loads the same fixed list of command strings into every command combo on the form: inputs,
    ''' network, counters, totals, temperature, fast slots, zero-cost and timers.
    ''' </summary>
    Private Sub PopolaComboboxComandiVeloci()
        ' The position in this array, not the number in the resource name, becomes each item's
        ' SelectedIndex: position 1 is CmdFast1, 2 is CmdFast3, 3 is CmdFast5 and 4 is CmdFast7.
        ' The layout methods compare SelectedIndex with these positions, so inserting, removing or
        ' reordering an entry near the top changes which command reveals a seconds box. The array
        ' holds 29 entries.
        Dim ComandiVeloci() As String = New String() {
                                                        My.Resources.CmdFast0,
                                                        My.Resources.CmdFast1,
                                                        My.Resources.CmdFast3,
                                                        My.Resources.CmdFast5,
                                                        My.Resources.CmdFast7,
                                                        My.Resources.CmdFast9,
                                                        My.Resources.CmdFast10,
                                                        My.Resources.CmdFast17,
                                                        My.Resources.CmdFast21,
                                                        My.Resources.CmdFast23,
                                                        My.Resources.CmdFast24,
                                                        My.Resources.CmdFast25,
                                                        My.Resources.CmdFast26,
                                                        My.Resources.CmdFast27,
                                                        My.Resources.CmdFast31,
                                                        My.Resources.CmdFast32,
                                                        My.Resources.CmdFast36,
                                                        My.Resources.CmdFast40,
                                                        My.Resources.CmdFast41,
                                                        My.Resources.CmdFast43,
                                                        My.Resources.CmdFast44,
                                                        My.Resources.CmdFast45,
                                                        My.Resources.CmdFast46,
                                                        My.Resources.CmdFast47,
                                                        My.Resources.CmdFast48,
                                                        My.Resources.CmdFast49,
                                                        My.Resources.CmdFast50,
                                                        My.Resources.CmdFast51,
                                                        My.Resources.CmdFast52
                                                }
        ' Every combo is emptied before the refill, so calling this method again leaves each combo
        ' with the 29 entries once rather than two appended copies.
        ComboBoxComandoIN1.Items.Clear()
        ComboBoxComandoIN1R.Items.Clear()
        ComboBoxComandoIN2.Items.Clear()
        ComboBoxComandoIN3.Items.Clear()
        ComboBoxComandoIN4.Items.Clear()
        ComboBoxComandoBlackout.Items.Clear()
        ComboBoxComandoBlackoutR.Items.Clear()

        ComboBoxComandoCount1.Items.Clear()
        ComboBoxComandoCount2.Items.Clear()
        ComboBoxComandoCount3.Items.Clear()
        ComboBoxComandoCount4.Items.Clear()

        ComboBoxComandoTot1.Items.Clear()
        ComboBoxComandoTot2.Items.Clear()
        ComboBoxComandoTot3.Items.Clear()
        ComboBoxComandoTot4.Items.Clear()

        ComboBoxComandoTmax.Items.Clear()
        ComboBoxComandoTmin.Items.Clear()

        ComboBoxFast0.Items.Clear()
        ComboBoxFast1.Items.Clear()
        ComboBoxFast2.Items.Clear()
        ComboBoxFast3.Items.Clear()
        ComboBoxFast4.Items.Clear()
        ComboBoxFast5.Items.Clear()
        ComboBoxFast6.Items.Clear()
        ComboBoxFast7.Items.Clear()
        ComboBoxFast8.Items.Clear()
        ComboBoxFast9.Items.Clear()
        ComboBoxFast10.Items.Clear()
        ComboBoxFast11.Items.Clear()
        ComboBoxFast12.Items.Clear()
        ComboBoxFast13.Items.Clear()
        ComboBoxFast14.Items.Clear()
        ComboBoxFast15.Items.Clear()

        ComboBoxComandoCostoZero.Items.Clear()

        ComboBoxComandoTimer1.Items.Clear()
        ComboBoxComandoTimer2.Items.Clear()
        ComboBoxComandoTimer3.Items.Clear()
        ComboBoxComandoTimer4.Items.Clear()

        ' All combos receive the same array and so share the same index numbering. The layout
        ' methods still test different positions per group: 2 and 4 for the input and Vrete
        ' alarms, 1 and 3 for counters, totals and timers.
        ComboBoxComandoIN1.Items.AddRange(ComandiVeloci)
        ComboBoxComandoIN1R.Items.AddRange(ComandiVeloci)
        ComboBoxComandoIN2.Items.AddRange(ComandiVeloci)
        ComboBoxComandoIN3.Items.AddRange(ComandiVeloci)
        ComboBoxComandoIN4.Items.AddRange(ComandiVeloci)
        ComboBoxComandoBlackout.Items.AddRange(ComandiVeloci)
        ComboBoxComandoBlackoutR.Items.AddRange(ComandiVeloci)

        ComboBoxComandoCount1.Items.AddRange(ComandiVeloci)
        ComboBoxComandoCount2.Items.AddRange(ComandiVeloci)
        ComboBoxComandoCount3.Items.AddRange(ComandiVeloci)
        ComboBoxComandoCount4.Items.AddRange(ComandiVeloci)

        ComboBoxComandoTot1.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTot2.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTot3.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTot4.Items.AddRange(ComandiVeloci)

        ComboBoxComandoTmax.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTmin.Items.AddRange(ComandiVeloci)

        ComboBoxFast0.Items.AddRange(ComandiVeloci)
        ComboBoxFast1.Items.AddRange(ComandiVeloci)
        ComboBoxFast2.Items.AddRange(ComandiVeloci)
        ComboBoxFast3.Items.AddRange(ComandiVeloci)
        ComboBoxFast4.Items.AddRange(ComandiVeloci)
        ComboBoxFast5.Items.AddRange(ComandiVeloci)
        ComboBoxFast6.Items.AddRange(ComandiVeloci)
        ComboBoxFast7.Items.AddRange(ComandiVeloci)
        ComboBoxFast8.Items.AddRange(ComandiVeloci)
        ComboBoxFast9.Items.AddRange(ComandiVeloci)
        ComboBoxFast10.Items.AddRange(ComandiVeloci)
        ComboBoxFast11.Items.AddRange(ComandiVeloci)
        ComboBoxFast12.Items.AddRange(ComandiVeloci)
        ComboBoxFast13.Items.AddRange(ComandiVeloci)
        ComboBoxFast14.Items.AddRange(ComandiVeloci)
        ComboBoxFast15.Items.AddRange(ComandiVeloci)

        ComboBoxComandoCostoZero.Items.AddRange(ComandiVeloci)

        ComboBoxComandoTimer1.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTimer2.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTimer3.Items.AddRange(ComandiVeloci)
        ComboBoxComandoTimer4.Items.AddRange(ComandiVeloci)

    End Sub

    ''' <summary>
    ''' Integer division by 60 that truncates toward zero: an offset of 135 gives 2, and 59 gives 0.
    ''' When offset counts minutes, the result is whole hours.
    ''' </summary>
    Private Function CalcolaOre(ByVal offset As Integer) As Integer
        Return (offset \ 60)
    End Function

    ''' <summary>
    ''' Returns offset unchanged, so 135 yields 135 rather than the 15 left over after whole hours.
    ''' Callers get the total count, not a remainder.
    ''' </summary>
    Private Function CalcolaMinuti(ByVal offset As Integer) As Integer
        Return (offset)
    End Function

    ''' <summary>
    ''' Divides by 1440, which is 24 times 60, so an offset of 2880 gives 2 and 1439 gives 0. With
    ''' minutes as input, the result is whole days, truncated.
    ''' </summary>
    Private Function CalcolaGiorno(ByVal offset As Integer) As Integer
        Return (offset \ 1440)
    End Function


    ''' <summary>
    ''' Recomputes the IN1 alarm controls and their IN1R counterpart from the current selections.
    ''' Index 0 of an enable combo disables its section, and any other index enables it, including
    ''' -1 when nothing is selected. The direct section is gated by a single group box, while the R
    ''' section is gated control by control in the final block.
    ''' </summary>
    Private Sub AlarmIN1()

        If ComboBoxAlarmEnableIN1.SelectedIndex = 0 Then
            DratefenGroupBoxAllarme1.Enabled = False
        Else
            DratefenGroupBoxAllarme1.Enabled = True
        End If

        If CheckBoxInviaSMSIN1.Checked = True Then
            LabelTestoSMS1.Enabled = True
            TextBoxAlarmTextIN1.Enabled = True
        Else
            LabelTestoSMS1.Enabled = False
            TextBoxAlarmTextIN1.Enabled = False
        End If

        ' Enabled here and Visible below are set independently. The seconds box can end up enabled
        ' but hidden when the chosen command is not at a timed position.
        If CheckBoxEseguiAzioneIN1.Checked = True Then
            LabelComandoDaEseguire1.Enabled = True
            ComboBoxComandoIN1.Enabled = True
            TextBoxSecondiIN1.Enabled = True
            LabelSecondiIN1.Enabled = True
        Else
            LabelComandoDaEseguire1.Enabled = False
            ComboBoxComandoIN1.Enabled = False
            TextBoxSecondiIN1.Enabled = False
            LabelSecondiIN1.Enabled = False
        End If

        ' Positions 2 and 4 are CmdFast3 and CmdFast7 in the shared list. On every call the
        ' seconds box receives numUpDownTemporizzazioneOut1's Decimal value converted to text, so
        ' a value of 5 becomes "5" and anything typed in the box is replaced whenever this method
        ' runs.
        If (ComboBoxComandoIN1.SelectedIndex = 4 Or ComboBoxComandoIN1.SelectedIndex = 2) Then
            TextBoxSecondiIN1.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiIN1.Visible = True
            TextBoxSecondiIN1.Visible = True
        Else
            TextBoxSecondiIN1.Visible = False
            LabelSecondiIN1.Visible = False
            TextBoxSecondiIN1.Visible = False
        End If


        ' The R section repeats the pattern above with its own labels, text boxes and combo.
        If CheckBoxInviaSMSIN1R.Checked = True Then
            LabelTestoSMS1R.Enabled = True
            TextBoxAlarmTextIN1R.Enabled = True
        Else
            LabelTestoSMS1R.Enabled = False
            TextBoxAlarmTextIN1R.Enabled = False
        End If

        If CheckBoxEseguiAzioneIN1R.Checked = True Then
            LabelComandoDaEseguire1R.Enabled = True
            ComboBoxComandoIN1R.Enabled = True
            TextBoxSecondiIN1R.Enabled = True
            LabelSecondiIN1R.Enabled = True
        Else
            LabelComandoDaEseguire1R.Enabled = False
            ComboBoxComandoIN1R.Enabled = False
            TextBoxSecondiIN1R.Enabled = False
            LabelSecondiIN1R.Enabled = False
        End If

        ' Uses the same positions, 2 and 4, and the same source, numUpDownTemporizzazioneOut1, as
        ' the direct section. Both seconds boxes therefore show the same number.
        If (ComboBoxComandoIN1R.SelectedIndex = 4 Or ComboBoxComandoIN1R.SelectedIndex = 2) Then
            TextBoxSecondiIN1R.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiIN1R.Visible = True
            TextBoxSecondiIN1R.Visible = True
        Else
            TextBoxSecondiIN1R.Visible = False
            LabelSecondiIN1R.Visible = False
            TextBoxSecondiIN1R.Visible = False
        End If

        ' Runs after the SMS block. When the R enable combo is not at 0, it sets
        ' TextBoxAlarmTextIN1R.Enabled to True even if CheckBoxInviaSMSIN1R is unchecked. When the
        ' combo is at 0, the check boxes are disabled but keep their Checked values.
        If ComboBoxAlarmEnableIN1R.SelectedIndex = 0 Then
            CheckBoxInviaSMSIN1R.Enabled = False
            CheckBoxEseguiAzioneIN1R.Enabled = False
            NumericUpDownDelayIN1R.Enabled = False
            TextBoxAlarmTextIN1R.Enabled = False
        Else
            CheckBoxInviaSMSIN1R.Enabled = True
            CheckBoxEseguiAzioneIN1R.Enabled = True
            NumericUpDownDelayIN1R.Enabled = True
            TextBoxAlarmTextIN1R.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Has an empty body, as do AlarmIN3 and AlarmIN4, so calling any of them changes no control
    ''' state.
    ''' </summary>
    Private Sub AlarmIN2()

    End Sub

    Private Sub AlarmIN3()

    End Sub

    Private Sub AlarmIN4()

    End Sub

    ''' <summary>
    ''' Applies the AlarmIN1 pattern to the Vrete alarm and its R counterpart: a group box gates the
    ''' direct section, and the last block gates the R section control by control.
    ''' </summary>
    Private Sub AlarmVrete()

        If ComboBoxAlarmEnableVrete.SelectedIndex = 0 Then
            DratefenGroupBoxAllarmeVrete.Enabled = False
        Else
            DratefenGroupBoxAllarmeVrete.Enabled = True
        End If

        If CheckBoxInviaSMSVrete.Checked = True Then
            LabelSMSAllarme.Enabled = True
            TextBoxAlarmVreteText.Enabled = True
        Else
            LabelSMSAllarme.Enabled = False
            TextBoxAlarmVreteText.Enabled = False
        End If

        ' Unlike AlarmIN1, this block does not set the seconds text box's Enabled state. Only its
        ' label is toggled, and the box itself is governed by the Visible block below.
        If CheckBoxEsegueAzioneVRete.Checked = True Then
            LabelComandoVrete.Enabled = True
            ComboBoxComandoBlackout.Enabled = True
            LabelSecondiBlackout.Enabled = True
        Else
            LabelComandoVrete.Enabled = False
            ComboBoxComandoBlackout.Enabled = False
            LabelSecondiBlackout.Enabled = False
        End If

        ' Tests positions 2 and 4, the same as the IN1 check, and copies
        ' numUpDownTemporizzazioneOut1 into the seconds box each time.
        If (ComboBoxComandoBlackout.SelectedIndex = 4 Or ComboBoxComandoBlackout.SelectedIndex = 2) Then
            TextBoxSecondiVrete.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiBlackout.Visible = True
            TextBoxSecondiVrete.Visible = True
        Else
            TextBoxSecondiVrete.Visible = False
            LabelSecondiBlackout.Visible = False
            TextBoxSecondiVrete.Visible = False
        End If

        If CheckBoxInviaSMSVreteR.Checked = True Then
            LabelSMSAllarmeR.Enabled = True
            TextBoxAlarmVreteTextR.Enabled = True
        Else
            LabelSMSAllarmeR.Enabled = False
            TextBoxAlarmVreteTextR.Enabled = False
        End If

        If CheckBoxEsegueAzioneVReteR.Checked = True Then
            LabelComandoVreteR.Enabled = True
            ComboBoxComandoBlackoutR.Enabled = True
            LabelSecondiBlackoutR.Enabled = True
        Else
            LabelComandoVreteR.Enabled = False
            ComboBoxComandoBlackoutR.Enabled = False
            LabelSecondiBlackoutR.Enabled = False
        End If

        ' The R command combo is tested at the same positions, and its seconds box is filled from
        ' the same numeric source as the direct section.
        If (ComboBoxComandoBlackoutR.SelectedIndex = 4 Or ComboBoxComandoBlackoutR.SelectedIndex = 2) Then
            TextBoxSecondiVreteR.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiBlackoutR.Visible = True
            TextBoxSecondiVreteR.Visible = True
        Else
            TextBoxSecondiVreteR.Visible = False
            LabelSecondiBlackoutR.Visible = False
            TextBoxSecondiVreteR.Visible = False
        End If

        ' As in AlarmIN1, this final block overrides the SMS text box's Enabled value set earlier
        ' whenever the R enable combo is not at index 0.
        If ComboBoxAlarmEnableVreteR.SelectedIndex = 0 Then
            CheckBoxInviaSMSVreteR.Enabled = False
            CheckBoxEsegueAzioneVReteR.Enabled = False
            NumericUpDownDelayVreteAlarmR.Enabled = False
            TextBoxAlarmVreteTextR.Enabled = False
        Else
            CheckBoxInviaSMSVreteR.Enabled = True
            CheckBoxEsegueAzioneVReteR.Enabled = True
            NumericUpDownDelayVreteAlarmR.Enabled = True
            TextBoxAlarmVreteTextR.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Gates whole sub-group boxes rather than single controls: the enable combo controls the alarm
    ''' box, the SMS check box controls the SMS box, and the action check box controls the command
    ''' box. Counter commands are tested at positions 1 and 3, which are CmdFast1 and CmdFast5, not
    ''' the 2 and 4 used for the input alarms.
    ''' </summary>
    Private Sub alarmcount1()

        If ComboBoxAlarmEnableCount1.SelectedIndex = 0 Then
            DratefenGroupBoxAlarmCount1.Enabled = False
        Else
            DratefenGroupBoxAlarmCount1.Enabled = True
        End If


        If CheckBoxSMSCount1.Checked = True Then
            DratefenGroupBoxSMSCount1.Enabled = True
        Else
            DratefenGroupBoxSMSCount1.Enabled = False
        End If


        If CheckBoxAzioneCount1.Checked = True Then
            DratefenGroupBoxComandoCount1.Enabled = True
        Else
            DratefenGroupBoxComandoCount1.Enabled = False
        End If

        ' Copies numUpDownTemporizzazioneOut1 into the seconds box on every call, replacing any
        ' value typed there.
        If (ComboBoxComandoCount1.SelectedIndex = 3 Or ComboBoxComandoCount1.SelectedIndex = 1) Then
            TextBoxSecondiCount1.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiCount1.Visible = True
            TextBoxSecondiCount1.Visible = True
        Else
            TextBoxSecondiCount1.Visible = False
            LabelSecondiCount1.Visible = False
            TextBoxSecondiCount1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Has an empty body, as do alarmcount3 and alarmcount4.
    ''' </summary>
    Private Sub alarmcount2()

    End Sub

    Private Sub alarmcount3()

    End Sub

    Private Sub alarmcount4()

    End Sub

    ''' <summary>
    ''' Re-runs the whole IN1 layout, so a new command choice shows or hides the seconds box at once
    ''' and refreshes its value.
    ''' </summary>
    Private Sub ComboBoxComandoIN1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoIN1.SelectedIndexChanged
        AlarmIN1()
    End Sub


    ''' <summary>
    ''' The handlers for IN2, IN3 and IN4 have empty bodies, so changing those combos updates no
    ''' layout.
    ''' </summary>
    Private Sub ComboBoxComandoIN2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoIN2.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoIN3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoIN3.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoIN4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoIN4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Re-runs AlarmVrete, which rewrites both the direct and the R sections together.
    ''' </summary>
    Private Sub ComboBoxComandoBlackout_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoBlackout.SelectedIndexChanged
        AlarmVrete()
    End Sub

    ''' <summary>
    ''' Re-runs alarmcount1. The Count2 to Count4 handlers below have empty bodies.
    ''' </summary>
    Private Sub ComboBoxComandoCount1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoCount1.SelectedIndexChanged
        alarmcount1()
    End Sub

    Private Sub ComboBoxComandoCount2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoCount2.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoCount3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoCount3.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoCount4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoCount4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Uses the same structure and index test as alarmcount1 for the first total alarm: positions 1
    ''' and 3 reveal the seconds box.
    ''' </summary>
    Private Sub alarmtot1()

        If ComboBoxAlarmEnableTot1.SelectedIndex = 0 Then
            DratefenGroupBoxAlarmTot1.Enabled = False
        Else
            DratefenGroupBoxAlarmTot1.Enabled = True
        End If


        If CheckBoxInviaSMSTOT1.Checked = True Then
            DratefenGroupBoxSMSTot1.Enabled = True
        Else
            DratefenGroupBoxSMSTot1.Enabled = False
        End If

        If CheckBoxEseguiAzioneTOT1.Checked = True Then
            DratefenGroupBoxComandoTot1.Enabled = True
        Else
            DratefenGroupBoxComandoTot1.Enabled = False
        End If

        ' Refills the seconds box from numUpDownTemporizzazioneOut1 on every call, like the other
        ' timed commands.
        If (ComboBoxComandoTot1.SelectedIndex = 3 Or ComboBoxComandoTot1.SelectedIndex = 1) Then
            TextBoxSecondiTot1.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiTot1.Visible = True
            TextBoxSecondiTot1.Visible = True
        Else
            TextBoxSecondiTot1.Visible = False
            LabelSecondiTot1.Visible = False
            TextBoxSecondiTot1.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Has an empty body, as do alarmtot3 and alarmtot4.
    ''' </summary>
    Private Sub alarmtot2()

    End Sub

    Private Sub alarmtot3()

    End Sub

    Private Sub alarmtot4()

    End Sub

    ''' <summary>
    ''' Re-applies alarmtot1 when the command changes. The Tot2 to Tot4 handlers have empty bodies.
    ''' </summary>
    Private Sub ComboBoxComandoTot1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTot1.SelectedIndexChanged
        alarmtot1()
    End Sub

    Private Sub ComboBoxComandoTot2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTot2.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoTot3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTot3.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoTot4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTot4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' AlarmTmax and AlarmTmin have empty bodies, as do the Tmax and Tmin handlers below.
    ''' </summary>
    Private Sub AlarmTmax()

    End Sub

    Private Sub AlarmTmin()

    End Sub

    Private Sub ComboBoxComandoTmax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTmax.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxComandoTmin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTmin.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Lays out timer 1 in three steps. The enable combo gates the configuration box, the type
    ''' combo picks which one of the minutes, weekly or monthly boxes is enabled, and the command
    ''' combo reveals the seconds box at positions 1 and 3.
    ''' </summary>
    Private Sub alarmtimer1()

        ' Index 0 turns off all four boxes, but any other index re-enables only the configuration
        ' box. The type block below decides the other three.
        If ComboBoxAbilitaTimer1.SelectedIndex = 0 Then
            DratefenGroupBoxCfgTimer1.Enabled = False
            DratefenGroupBoxTimerMinuti1.Enabled = False
            DratefenGroupBoxTimerSettimanale1.Enabled = False
            DratefenGroupBoxTimerMensile1.Enabled = False
        Else
            DratefenGroupBoxCfgTimer1.Enabled = True

        End If

        ' Runs whatever the enable result was, so even with the timer disabled it sets one of the
        ' three type boxes back to True. Index 0 picks minutes, 1 picks weekly, and anything else
        ' picks monthly, including -1 when nothing is selected.
        If ComboBoxTipoTimer1.SelectedIndex = 0 Then
            DratefenGroupBoxTimerMinuti1.Enabled = True
            DratefenGroupBoxTimerSettimanale1.Enabled = False
            DratefenGroupBoxTimerMensile1.Enabled = False
        ElseIf ComboBoxTipoTimer1.SelectedIndex = 1 Then
            DratefenGroupBoxTimerMinuti1.Enabled = False
            DratefenGroupBoxTimerSettimanale1.Enabled = True
            DratefenGroupBoxTimerMensile1.Enabled = False
        Else
            DratefenGroupBoxTimerMinuti1.Enabled = False
            DratefenGroupBoxTimerSettimanale1.Enabled = False
            DratefenGroupBoxTimerMensile1.Enabled = True
        End If

        ' Tests positions 1 and 3, as for counters. The seconds box takes
        ' numUpDownTemporizzazioneOut1, the same source every timer uses.
        If (ComboBoxComandoTimer1.SelectedIndex = 3 Or ComboBoxComandoTimer1.SelectedIndex = 1) Then
            TextBoxSecondiTimer1.Text = numUpDownTemporizzazioneOut1.Value
            LabelSecondiTimer1.Visible = True
            TextBoxSecondiTimer1.Visible = True
        Else
            TextBoxSecondiTimer1.Visible = False
            LabelSecondiTimer1.Visible = False
            TextBoxSecondiTimer1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Repeats alarmtimer1's rules with timer 2's controls. A change to one timer's logic has to be
    ''' repeated in all four methods to keep them consistent.
    ''' </summary>
    Private Sub alarmtimer2()

        If ComboBoxAbilitaTimer2.SelectedIndex = 0 Then
            DratefenGroupBoxCfgTimer2.Enabled = False
            DratefenGroupBoxTimerMinuti2.Enabled = False
            DratefenGroupBoxTimerSettimanale2.Enabled = False
            DratefenGroupBoxTimerMensile2.Enabled = False
        Else
            DratefenGroupBoxCfgTimer2.Enabled = True
        End If

        If ComboBoxTipoTimer2.SelectedIndex = 0 Then
            DratefenGroupBoxTimerMinuti2.Enabled = True
            DratefenGroupBoxTimerSettimanale2.Enabled = False
            DratefenGroupBoxTimerMensile2.Enabled = False
        ElseIf ComboBoxTipoTimer2.SelectedIndex = 1 Then
            DratefenGroupBoxTimerMinuti2.Enabled = False
            DratefenGroupBoxTimerSettimanale2.Enabled = True
            DratefenGroupBoxTimerMensile2.Enabled = False
        Else
            DratefenGroupBoxTimerMinuti2.Enabled = False
            DratefenGroupBoxTimerSettimanale2.Enabled = False
            DratefenGroupBoxTimerMensile2.Enabled = True
        End If

        If (ComboBoxComandoTimer2.SelectedIndex = 3 Or ComboBoxComandoTimer2.SelectedIndex = 1) Then
            TextBoxSecondiTimer2.Text = numUpDownTemporizzazioneOut1.Value
            LabelSeconditimer2.Visible = True
            TextBoxSecondiTimer2.Visible = True
        Else
            TextBoxSecondiTimer2.Visible = False
            LabelSeconditimer2.Visible = False
            TextBoxSecondiTimer2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same three-step rules as alarmtimer1 to timer 3's controls.
    ''' </summary>
    Private Sub alarmtimer3()

        If ComboBoxAbilitaTimer3.SelectedIndex = 0 Then
            DratefenGroupBoxCfgTimer3.Enabled = False
            DratefenGroupBoxTimerMinuti3.Enabled = False
            DratefenGroupBoxTimerSettimanale3.Enabled = False
            DratefenGroupBoxTimerMensile3.Enabled = False
        Else
            DratefenGroupBoxCfgTimer3.Enabled = True
        End If

        If ComboBoxTipoTimer3.SelectedIndex = 0 Then
            DratefenGroupBoxTimerMinuti3.Enabled = True
            DratefenGroupBoxTimerSettimanale3.Enabled = False
            DratefenGroupBoxTimerMensile3.Enabled = False
        ElseIf ComboBoxTipoTimer3.SelectedIndex = 1 Then
            DratefenGroupBoxTimerMinuti3.Enabled = False
            DratefenGroupBoxTimerSettimanale3.Enabled = True
            DratefenGroupBoxTimerMensile3.Enabled = False
        Else
            DratefenGroupBoxTimerMinuti3.Enabled = False
            DratefenGroupBoxTimerSettimanale3.Enabled = False
            DratefenGroupBoxTimerMensile3.Enabled = True
        End If

        If (ComboBoxComandoTimer3.SelectedIndex = 3 Or ComboBoxComandoTimer3.SelectedIndex = 1) Then
            TextBoxSecondiTimer3.Text = numUpDownTemporizzazioneOut1.Value
            LabelSeconditimer3.Visible = True
            TextBoxSecondiTimer3.Visible = True
        Else
            TextBoxSecondiTimer3.Visible = False
            LabelSeconditimer3.Visible = False
            TextBoxSecondiTimer3.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same three-step rules as alarmtimer1 to timer 4's controls.
    ''' </summary>
    Private Sub alarmtimer4()

        If ComboBoxAbilitaTimer4.SelectedIndex = 0 Then
            DratefenGroupBoxCfgTimer4.Enabled = False
            DratefenGroupBoxTimerMinuti4.Enabled = False
            DratefenGroupBoxTimerSettimanale4.Enabled = False
            DratefenGroupBoxTimerMensile4.Enabled = False
        Else
            DratefenGroupBoxCfgTimer4.Enabled = True
        End If

        If ComboBoxTipoTimer4.SelectedIndex = 0 Then
            DratefenGroupBoxTimerMinuti4.Enabled = True
            DratefenGroupBoxTimerSettimanale4.Enabled = False
            DratefenGroupBoxTimerMensile4.Enabled = False
        ElseIf ComboBoxTipoTimer4.SelectedIndex = 1 Then
            DratefenGroupBoxTimerMinuti4.Enabled = False
            DratefenGroupBoxTimerSettimanale4.Enabled = True
            DratefenGroupBoxTimerMensile4.Enabled = False
        Else
            DratefenGroupBoxTimerMinuti4.Enabled = False
            DratefenGroupBoxTimerSettimanale4.Enabled = False
            DratefenGroupBoxTimerMensile4.Enabled = True
        End If

        If (ComboBoxComandoTimer4.SelectedIndex = 3 Or ComboBoxComandoTimer4.SelectedIndex = 1) Then
            TextBoxSecondiTimer4.Text = numUpDownTemporizzazioneOut1.Value
            LabelSeconditimer4.Visible = True
            TextBoxSecondiTimer4.Visible = True
        Else
            TextBoxSecondiTimer4.Visible = False
            LabelSeconditimer4.Visible = False
            TextBoxSecondiTimer4.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Fires only on the command combo. The enable and type combos have no Handles clause pointing
    ''' at this method.
    ''' </summary>
    Private Sub ComboBoxComandoTimer1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTimer1.SelectedIndexChanged
        alarmtimer1()
    End Sub

    Private Sub ComboBoxComandoTimer2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTimer2.SelectedIndexChanged
        alarmtimer2()
    End Sub

    Private Sub ComboBoxComandoTimer3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTimer3.SelectedIndexChanged
        alarmtimer3()
    End Sub

    Private Sub ComboBoxComandoTimer4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComandoTimer4.SelectedIndexChanged
        alarmtimer4()
    End Sub

    'FUNZIONE CHE VERIFICA SE ANTE SEGNO '+' INSERISCE SE NON LO CI SONO
    Private Sub TextBoxNUMIN1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMIN1.Leave
        ' StartsWith checks only the start of the text. Empty text becomes "+", "39..." becomes
        ' "+39...", and text beginning with a space, such as " 39", becomes "+ 39". A second loss
        ' of focus finds the plus already there and changes nothing.
        If (Not TextBoxNUMIN1.Text.StartsWith("+")) Then
            TextBoxNUMIN1.Text = "+" + TextBoxNUMIN1.Text
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule as TextBoxNUMIN1_Leave to the second number field.
    ''' </summary>
    Private Sub TextBoxNUMIN2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMIN2.Leave
        If (Not TextBoxNUMIN2.Text.StartsWith("+")) Then
            TextBoxNUMIN2.Text = "+" + TextBoxNUMIN2.Text
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule to the third number field.
    ''' </summary>
    Private Sub TextBoxNUMIN3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMIN3.Leave
        If (Not TextBoxNUMIN3.Text.StartsWith("+")) Then
            TextBoxNUMIN3.Text = "+" + TextBoxNUMIN3.Text
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule to the fourth number field.
    ''' </summary>
    Private Sub TextBoxNUMIN4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMIN4.Leave
        If (Not TextBoxNUMIN4.Text.StartsWith("+")) Then
            TextBoxNUMIN4.Text = "+" + TextBoxNUMIN4.Text
        End If
    End Sub

    ''' <summary>
    ''' Last of five matching handlers. Any change to the plus rule has to be made in all five.
    ''' </summary>
    Private Sub TextBoxNUMIN5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNUMIN5.Leave
        If (Not TextBoxNUMIN5.Text.StartsWith("+")) Then
            TextBoxNUMIN5.Text = "+" + TextBoxNUMIN5.Text
        End If
    End Sub


End Class

Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NumericUpDownMinutiTimerSettimanale4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownOreTimerSettimanale4 = New System.Windows.Forms.NumericUpDown()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.CheckBoxLunTimer4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDomTimer4 = New System.Windows.Forms.CheckBox()
        Me.Label444 = New System.Windows.Forms.Label()
        Me.CheckBoxSabTimer4 = New System.Windows.Forms.CheckBox()
        Me.Label445 = New System.Windows.Forms.Label()
        Me.CheckBoxVenTimer4 = New System.Windows.Forms.CheckBox()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.CheckBoxGioTimer4 = New System.Windows.Forms.CheckBox()
        Me.Label447 = New System.Windows.Forms.Label()
        Me.CheckBoxMerTimer4 = New System.Windows.Forms.CheckBox()
        Me.Label448 = New System.Windows.Forms.Label()
        Me.CheckBoxMarTimer4 = New System.Windows.Forms.CheckBox()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Label441 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.TabPage44 = New DratefenTabPage()
        Me.TabPage45 = New DratefenTabPage()
        Me.Label560 = New System.Windows.Forms.Label()
        Me.Label559 = New System.Windows.Forms.Label()
        Me.Label558 = New System.Windows.Forms.Label()
        Me.Label557 = New System.Windows.Forms.Label()
        Me.Label556 = New System.Windows.Forms.Label()
        Me.Label555 = New System.Windows.Forms.Label()
        Me.Label554 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.ButtonAvanzata = New System.Windows.Forms.Button()
        Me.ButtonAntifurto = New System.Windows.Forms.Button()
        Me.ButtonBlackout = New System.Windows.Forms.Button()
        Me.ButtonVending = New System.Windows.Forms.Button()
        Me.ButtonTimer = New System.Windows.Forms.Button()
        Me.ButtonCaldaie = New System.Windows.Forms.Button()
        Me.ButtonSolare = New System.Windows.Forms.Button()
        Me.ButtonCancelli = New System.Windows.Forms.Button()
        Me.TabPage46 = New DratefenTabPage()
        Me.Label572 = New System.Windows.Forms.Label()
        Me.Label570 = New System.Windows.Forms.Label()
        Me.Label571 = New System.Windows.Forms.Label()
        Me.Label569 = New System.Windows.Forms.Label()
        Me.Label568 = New System.Windows.Forms.Label()
        Me.Label567 = New System.Windows.Forms.Label()
        Me.Label566 = New System.Windows.Forms.Label()
        Me.Label565 = New System.Windows.Forms.Label()
        Me.Label564 = New System.Windows.Forms.Label()
        Me.Label563 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label562 = New System.Windows.Forms.Label()
        Me.Label561 = New System.Windows.Forms.Label()
        Me.TabPage47 = New DratefenTabPage()
        Me.Label578 = New System.Windows.Forms.Label()
        Me.Label577 = New System.Windows.Forms.Label()
        Me.Label576 = New System.Windows.Forms.Label()
        Me.Label575 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label574 = New System.Windows.Forms.Label()
        Me.TabPage48 = New DratefenTabPage()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxPesatura1 = New DratefenGroupBox()
        Me.NumericUpDownPesoImpulsoCount1 = New System.Windows.Forms.NumericUpDown()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.numUpDownDecimal1 = New System.Windows.Forms.NumericUpDown()
        Me.comboPesatura1 = New System.Windows.Forms.ComboBox()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label454 = New System.Windows.Forms.Label()
        Me.TabPage49 = New DratefenTabPage()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxPesatura2 = New DratefenGroupBox()
        Me.NumericUpDownPesoImpulsoCount2 = New System.Windows.Forms.NumericUpDown()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.numUpDownDecimal2 = New System.Windows.Forms.NumericUpDown()
        Me.comboPesatura2 = New System.Windows.Forms.ComboBox()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label455 = New System.Windows.Forms.Label()
        Me.TabPage50 = New DratefenTabPage()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxPesatura3 = New DratefenGroupBox()
        Me.NumericUpDownPesoImpulsoCount3 = New System.Windows.Forms.NumericUpDown()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Label349 = New System.Windows.Forms.Label()
        Me.numUpDownDecimal3 = New System.Windows.Forms.NumericUpDown()
        Me.comboPesatura3 = New System.Windows.Forms.ComboBox()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.Label456 = New System.Windows.Forms.Label()
        Me.TabPage51 = New DratefenTabPage()
        Me.Label460 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxPesatura4 = New DratefenGroupBox()
        Me.NumericUpDownPesoImpulsoCount4 = New System.Windows.Forms.NumericUpDown()
        Me.Label461 = New System.Windows.Forms.Label()
        Me.Label462 = New System.Windows.Forms.Label()
        Me.numUpDownDecimal4 = New System.Windows.Forms.NumericUpDown()
        Me.comboPesatura4 = New System.Windows.Forms.ComboBox()
        Me.Label465 = New System.Windows.Forms.Label()
        Me.Label457 = New System.Windows.Forms.Label()
        Me.TabPage52 = New DratefenTabPage()
        Me.DratefenGroupBox12 = New DratefenGroupBox()
        Me.ComboBoxRedirezioneSMS = New System.Windows.Forms.ComboBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TabPage13 = New DratefenTabPage()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage14 = New DratefenTabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage15 = New DratefenTabPage()
        Me.GroupBox17 = New DratefenGroupBox()
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New DratefenGroupBox()
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage16 = New DratefenTabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New DratefenGroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage17 = New DratefenTabPage()
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox()
        Me.TrackBar1 = New DratefenTrackBar()
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage18 = New DratefenTabPage()
        Me.GroupBox20 = New DratefenGroupBox()
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.GroupBox21 = New DratefenGroupBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox()
        Me.TabPage19 = New DratefenTabPage()
        Me.GroupBox22 = New DratefenGroupBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox()
        Me.TabPage20 = New DratefenTabPage()
        Me.GroupBox23 = New DratefenGroupBox()
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox24 = New DratefenGroupBox()
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TrackBar2 = New DratefenTrackBar()
        Me.TabPage21 = New DratefenTabPage()
        Me.GroupBox25 = New DratefenGroupBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox26 = New DratefenGroupBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox()
        Me.TabPage22 = New DratefenTabPage()
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New DratefenGroupBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox28 = New DratefenGroupBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox()
        Me.TabPage23 = New DratefenTabPage()
        Me.GroupBox29 = New DratefenGroupBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox30 = New DratefenGroupBox()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox31 = New DratefenGroupBox()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox32 = New DratefenGroupBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox33 = New DratefenGroupBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabPage100.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.DratefenGroupBox11.SuspendLayout()
        Me.DratefenGroupBox4.SuspendLayout()
        CType(Me.PictureBoxLedSMSRINGErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNoGSM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLedRing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLedCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLedRegistrazione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLedSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox3.SuspendLayout()
        Me.DratefenGroupBox1.SuspendLayout()
        Me.DratefenGroupBox16.SuspendLayout()
        Me.DratefenGroupBox15.SuspendLayout()
        Me.DratefenGroupBox14.SuspendLayout()
        Me.gbTestConf1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxIngresso1.SuspendLayout()
        Me.DratefenGroupBoxAltroOperatore.SuspendLayout()
        Me.DratefenGroupBoxTestoSMSCredito.SuspendLayout()
        Me.DratefenGroupBoxPINCode.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.DratefenGroupBox7.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.DratefenGroupBox8.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.DratefenGroupBoxAllarme1.SuspendLayout()
        CType(Me.NumericUpDownDelayIN1R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDelayIN1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.DratefenGroupBoxAllarme2.SuspendLayout()
        CType(Me.NumericUpDownDelayIN2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage200.SuspendLayout()
        Me.DratefenGroupBoxAllarme3.SuspendLayout()
        CType(Me.NumericUpDownDelayIN3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage210.SuspendLayout()
        Me.DratefenGroupBoxAllarme4.SuspendLayout()
        CType(Me.NumericUpDownDelayIN4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage140.SuspendLayout()
        Me.DratefenGroupBoxAllarmeVrete.SuspendLayout()
        CType(Me.NumericUpDownDelayVreteAlarmR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDelayVreteAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage150.SuspendLayout()
        Me.DratefenGroupBoxAlarmCount1.SuspendLayout()
        Me.DratefenGroupBoxComandoCount1.SuspendLayout()
        Me.DratefenGroupBoxSMSCount1.SuspendLayout()
        CType(Me.NumericUpDownAlarmvalueCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        Me.DratefenGroupBoxAlarmCount2.SuspendLayout()
        Me.DratefenGroupBoxComandoCount2.SuspendLayout()
        Me.DratefenGroupBoxSMSCount2.SuspendLayout()
        CType(Me.NumericUpDownAlarmvalueCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        Me.DratefenGroupBoxAlarmCount3.SuspendLayout()
        Me.DratefenGroupBoxComandoCount3.SuspendLayout()
        Me.DratefenGroupBoxSMSCount3.SuspendLayout()
        CType(Me.NumericUpDownAlarmvalueCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage38.SuspendLayout()
        Me.DratefenGroupBoxAlarmCount4.SuspendLayout()
        Me.DratefenGroupBoxComandoCount4.SuspendLayout()
        Me.DratefenGroupBoxSMSCount4.SuspendLayout()
        CType(Me.NumericUpDownAlarmvalueCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage160.SuspendLayout()
        Me.DratefenGroupBoxAlarmTot1.SuspendLayout()
        Me.DratefenGroupBoxComandoTot1.SuspendLayout()
        Me.DratefenGroupBoxSMSTot1.SuspendLayout()
        CType(Me.NumericUpDownAlarmValueTot1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage36.SuspendLayout()
        Me.DratefenGroupBoxAlarmTot2.SuspendLayout()
        Me.DratefenGroupBoxComandoTot2.SuspendLayout()
        Me.DratefenGroupBoxSMSTot2.SuspendLayout()
        CType(Me.NumericUpDownAlarmValueTot2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        Me.DratefenGroupBoxAlarmTot3.SuspendLayout()
        Me.DratefenGroupBoxComandoTot3.SuspendLayout()
        Me.DratefenGroupBoxSMSTot3.SuspendLayout()
        CType(Me.NumericUpDownAlarmValueTot3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage40.SuspendLayout()
        Me.DratefenGroupBoxAlarmTot4.SuspendLayout()
        Me.DratefenGroupBoxComandoTot4.SuspendLayout()
        Me.DratefenGroupBoxSMSTot4.SuspendLayout()
        CType(Me.NumericUpDownAlarmValueTot4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage170.SuspendLayout()
        Me.DratefenGroupBoxAllarmeTempMAX.SuspendLayout()
        CType(Me.NumericUpDownAlarmValueTempMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTempHyst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage39.SuspendLayout()
        Me.DratefenGroupBoxAllarmeTempMIN.SuspendLayout()
        CType(Me.NumericUpDownAlarmValueTempMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage180.SuspendLayout()
        Me.DratefenGroupBox13.SuspendLayout()
        Me.TabPage190.SuspendLayout()
        CType(Me.numUpDownTemporizzazioneOut1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.DratefenGroupBoxAllarmeIncr1.SuspendLayout()
        CType(Me.NumericUpDownSoglia1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.DratefenGroupBoxAllarmeIncr4.SuspendLayout()
        CType(Me.NumericUpDownSoglia4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxAllarmeIncr3.SuspendLayout()
        CType(Me.NumericUpDownSoglia3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage37.SuspendLayout()
        Me.DratefenGroupBox21.SuspendLayout()
        Me.DratefenGroupBox17.SuspendLayout()
        Me.DratefenGroupBoxComandoCostoZero.SuspendLayout()
        Me.DratefenGroupBoxDurataSquillo.SuspendLayout()
        CType(Me.NumericUpDownDurataSquillo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage41.SuspendLayout()
        Me.DratefenGroupBoxRubricaEstesa.SuspendLayout()
        Me.DratefenGroupBox5.SuspendLayout()
        CType(Me.numUpDownIndiceRubricaCancellare, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxAggiungereRubrica.SuspendLayout()
        Me.DratefenGroupBox19.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.DratefenGroupBoxDataOra.SuspendLayout()
        CType(Me.NumUpDownSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDownMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDownHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDownYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDownMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDownDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.DratefenGroupBoxPasswordTascabile.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.DratefenGroupBox18.SuspendLayout()
        CType(Me.numModbusAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.DratefenGroupBoxCfgTimer1.SuspendLayout()
        Me.DratefenGroupBoxTimerMinuti1.SuspendLayout()
        CType(Me.NumericUpDownTimerMinuti1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerMensile1.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerMensile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerMensile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGiornoTimerMensile1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerSettimanale1.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerSettimanale1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerSettimanale1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        Me.DratefenGroupBoxCfgTimer2.SuspendLayout()
        Me.DratefenGroupBoxTimerMinuti2.SuspendLayout()
        CType(Me.NumericUpDownTimerMinuti2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerMensile2.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerMensile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerMensile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGiornoTimerMensile2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerSettimanale2.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerSettimanale2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerSettimanale2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage42.SuspendLayout()
        Me.DratefenGroupBoxCfgTimer3.SuspendLayout()
        Me.DratefenGroupBoxTimerMinuti3.SuspendLayout()
        CType(Me.NumericUpDownTimerMinuti3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerMensile3.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerMensile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerMensile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGiornoTimerMensile3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerSettimanale3.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerSettimanale3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerSettimanale3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage43.SuspendLayout()
        Me.DratefenGroupBoxCfgTimer4.SuspendLayout()
        Me.DratefenGroupBoxTimerMinuti4.SuspendLayout()
        CType(Me.NumericUpDownTimerMinuti4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerMensile4.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerMensile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerMensile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGiornoTimerMensile4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxTimerSettimanale4.SuspendLayout()
        CType(Me.NumericUpDownMinutiTimerSettimanale4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOreTimerSettimanale4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage45.SuspendLayout()
        Me.TabPage46.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage47.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage48.SuspendLayout()
        Me.DratefenGroupBoxPesatura1.SuspendLayout()
        CType(Me.NumericUpDownPesoImpulsoCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDownDecimal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage49.SuspendLayout()
        Me.DratefenGroupBoxPesatura2.SuspendLayout()
        CType(Me.NumericUpDownPesoImpulsoCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDownDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage50.SuspendLayout()
        Me.DratefenGroupBoxPesatura3.SuspendLayout()
        CType(Me.NumericUpDownPesoImpulsoCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDownDecimal3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage51.SuspendLayout()
        Me.DratefenGroupBoxPesatura4.SuspendLayout()
        CType(Me.NumericUpDownPesoImpulsoCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDownDecimal4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage52.SuspendLayout()
        Me.DratefenGroupBox12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAvanti
        '
        Me.btnAvanti.BackColor = System.Drawing.SystemColors.Control
        Me.btnAvanti.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAvanti, "btnAvanti")
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.UseVisualStyleBackColor = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.LinguaToolStripMenuItem1})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'LinguaToolStripMenuItem1
        '
        Me.LinguaToolStripMenuItem1.Name = "LinguaToolStripMenuItem1"
        resources.ApplyResources(Me.LinguaToolStripMenuItem1, "LinguaToolStripMenuItem1")
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        resources.ApplyResources(Me.EsciToolStripMenuItem, "EsciToolStripMenuItem")
        '
        'LinguaToolStripMenuItem
        '
        Me.LinguaToolStripMenuItem.Name = "LinguaToolStripMenuItem"
        resources.ApplyResources(Me.LinguaToolStripMenuItem, "LinguaToolStripMenuItem")
        '
        'InformazioniToolStripMenuItem
        '
        Me.InformazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ControllaAggiornamentoToolStripMenuItem})
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        resources.ApplyResources(Me.InformazioniToolStripMenuItem, "InformazioniToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ControllaAggiornamentoToolStripMenuItem
        '
        Me.ControllaAggiornamentoToolStripMenuItem.Name = "ControllaAggiornamentoToolStripMenuItem"
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem, "ControllaAggiornamentoToolStripMenuItem")
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        '
        'txtStato
        '
        Me.txtStato.BackColor = System.Drawing.SystemColors.Control
        Me.txtStato.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtStato, "txtStato")
        Me.txtStato.Name = "txtStato"
        Me.txtStato.ReadOnly = True
        '
        'ButtonHome
        '
        Me.ButtonHome.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ButtonHome, "ButtonHome")
        Me.ButtonHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 3000
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown16.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Name = "Label49"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown17.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Name = "Label50"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown18.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Name = "Label51"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown19.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Name = "Label52"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown23, "NumericUpDown23")
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3")})
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        '
        'TextBox18
        '
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown24, "NumericUpDown24")
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'TextBox19
        '
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown25, "NumericUpDown25")
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown26, "NumericUpDown26")
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox21
        '
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Name = "Label131"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown27, "NumericUpDown27")
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Name = "Label149"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown28, "NumericUpDown28")
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1")})
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Name = "Label150"
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.Name = "Label200"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3")})
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.Name = "Label201"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Name = "Label202"
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Name = "Label203"
        '
        'TextBox22
        '
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown29, "NumericUpDown29")
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Name = "Label204"
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Name = "Label205"
        '
        'TextBox23
        '
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown30, "NumericUpDown30")
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.White
        Me.Label206.Name = "Label206"
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown31, "NumericUpDown31")
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Name = "Label207"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown32, "NumericUpDown32")
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Name = "Label208"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3")})
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Value = 35
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Name = "Label97"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'Timer6
        '
        Me.Timer6.Interval = 500
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.NumericUpDown22, "NumericUpDown22")
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        '
        'btnIndietro2
        '
        Me.btnIndietro2.BackColor = System.Drawing.SystemColors.Control
        Me.btnIndietro2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnIndietro2, "btnIndietro2")
        Me.btnIndietro2.Name = "btnIndietro2"
        Me.btnIndietro2.UseVisualStyleBackColor = False
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabPage0)
        Me.Tab.Controls.Add(Me.TabPage1)
        Me.Tab.Controls.Add(Me.TabPage100)
        Me.Tab.Controls.Add(Me.TabPage6)
        Me.Tab.Controls.Add(Me.TabPage29)
        Me.Tab.Controls.Add(Me.TabPage30)
        Me.Tab.Controls.Add(Me.TabPage7)
        Me.Tab.Controls.Add(Me.TabPage8)
        Me.Tab.Controls.Add(Me.TabPage9)
        Me.Tab.Controls.Add(Me.TabPage10)
        Me.Tab.Controls.Add(Me.TabPage2)
        Me.Tab.Controls.Add(Me.TabPage3)
        Me.Tab.Controls.Add(Me.TabPage4)
        Me.Tab.Controls.Add(Me.TabPage11)
        Me.Tab.Controls.Add(Me.TabPage12)
        Me.Tab.Controls.Add(Me.TabPage200)
        Me.Tab.Controls.Add(Me.TabPage210)
        Me.Tab.Controls.Add(Me.TabPage140)
        Me.Tab.Controls.Add(Me.TabPage150)
        Me.Tab.Controls.Add(Me.TabPage35)
        Me.Tab.Controls.Add(Me.TabPage24)
        Me.Tab.Controls.Add(Me.TabPage38)
        Me.Tab.Controls.Add(Me.TabPage160)
        Me.Tab.Controls.Add(Me.TabPage36)
        Me.Tab.Controls.Add(Me.TabPage25)
        Me.Tab.Controls.Add(Me.TabPage40)
        Me.Tab.Controls.Add(Me.TabPage170)
        Me.Tab.Controls.Add(Me.TabPage39)
        Me.Tab.Controls.Add(Me.TabPage180)
        Me.Tab.Controls.Add(Me.TabPage190)
        Me.Tab.Controls.Add(Me.TabPage31)
        Me.Tab.Controls.Add(Me.TabPage32)
        Me.Tab.Controls.Add(Me.TabPage37)
        Me.Tab.Controls.Add(Me.TabPage41)
        Me.Tab.Controls.Add(Me.TabPage33)
        Me.Tab.Controls.Add(Me.TabPage5)
        Me.Tab.Controls.Add(Me.TabPage28)
        Me.Tab.Controls.Add(Me.TabPage26)
        Me.Tab.Controls.Add(Me.TabPage27)
        Me.Tab.Controls.Add(Me.TabPage34)
        Me.Tab.Controls.Add(Me.TabPage42)
        Me.Tab.Controls.Add(Me.TabPage43)
        Me.Tab.Controls.Add(Me.TabPage44)
        Me.Tab.Controls.Add(Me.TabPage45)
        Me.Tab.Controls.Add(Me.TabPage46)
        Me.Tab.Controls.Add(Me.TabPage47)
        Me.Tab.Controls.Add(Me.TabPage48)
        Me.Tab.Controls.Add(Me.TabPage49)
        Me.Tab.Controls.Add(Me.TabPage50)
        Me.Tab.Controls.Add(Me.TabPage51)
        Me.Tab.Controls.Add(Me.TabPage52)
        resources.ApplyResources(Me.Tab, "Tab")
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        '
        'TabPage0
        '
        Me.TabPage0.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage0, "TabPage0")
        Me.TabPage0.Controls.Add(Me.Label579)
        Me.TabPage0.Controls.Add(Me.PictureBox2)
        Me.TabPage0.Controls.Add(Me.Label331)
        Me.TabPage0.Controls.Add(Me.Label330)
        Me.TabPage0.Controls.Add(Me.Label124)
        Me.TabPage0.Controls.Add(Me.Label_version)
    End Sub

End Class

Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinguaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllaAggiornamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtStato = New System.Windows.Forms.TextBox
        Me.ButtonHome = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown
        Me.Label206 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown
        Me.Label208 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label108 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnIndietro2 = New System.Windows.Forms.Button
        Me.Tab = New EasyMyALARM.DratefenTabControl
        Me.TabPage0 = New EasyMyALARM.DratefenTabPage
        Me.Label579 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label_version = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.TabPage1 = New EasyMyALARM.DratefenTabPage
        Me.Label322 = New System.Windows.Forms.Label
        Me.btnBootLoader = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnOffline = New System.Windows.Forms.Button
        Me.btnRicercaAut = New System.Windows.Forms.Button
        Me.TabPage100 = New EasyMyALARM.DratefenTabPage
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.btnStopRicAut = New System.Windows.Forms.Button
        Me.pBarRicercaAut = New System.Windows.Forms.ProgressBar
        Me.TabPage6 = New EasyMyALARM.DratefenTabPage
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnTestCfg = New System.Windows.Forms.Button
        Me.btnModCfg = New System.Windows.Forms.Button
        Me.btnNuovaCfg = New System.Windows.Forms.Button
        Me.TabPage29 = New EasyMyALARM.DratefenTabPage
        Me.TabPage30 = New EasyMyALARM.DratefenTabPage
        Me.TabPage7 = New EasyMyALARM.DratefenTabPage
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.pBar2 = New System.Windows.Forms.ProgressBar
        Me.btnLoadStrum = New System.Windows.Forms.Button
        Me.btnLoadFile = New System.Windows.Forms.Button
        Me.TabPage8 = New EasyMyALARM.DratefenTabPage
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pBar3 = New System.Windows.Forms.ProgressBar
        Me.btnSendStrum = New System.Windows.Forms.Button
        Me.btnChangeCfg = New System.Windows.Forms.Button
        Me.TabPage9 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBox11 = New EasyMyALARM.DratefenGroupBox
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.txtOraTest = New System.Windows.Forms.TextBox
        Me.txtDataTest = New System.Windows.Forms.TextBox
        Me.btnSetPcTime = New System.Windows.Forms.Button
        Me.DratefenGroupBox4 = New EasyMyALARM.DratefenGroupBox
        Me.Label320 = New System.Windows.Forms.Label
        Me.PictureBoxLedSMSRINGErr = New System.Windows.Forms.PictureBox
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.PictureBoxNoGSM = New System.Windows.Forms.PictureBox
        Me.PictureBoxSim = New System.Windows.Forms.PictureBox
        Me.PictureBoxLedRing = New System.Windows.Forms.PictureBox
        Me.PictureBoxLedCredit = New System.Windows.Forms.PictureBox
        Me.PictureBoxLedRegistrazione = New System.Windows.Forms.PictureBox
        Me.PictureBoxLedSMS = New System.Windows.Forms.PictureBox
        Me.DratefenGroupBox3 = New EasyMyALARM.DratefenGroupBox
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.DratefenGroupBox1 = New EasyMyALARM.DratefenGroupBox
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.ProgressBarSignal = New System.Windows.Forms.ProgressBar
        Me.DratefenGroupBox16 = New EasyMyALARM.DratefenGroupBox
        Me.ButtonOpenCloseOUT1 = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBoxOUT1 = New System.Windows.Forms.TextBox
        Me.DratefenGroupBox15 = New EasyMyALARM.DratefenGroupBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBoxTot1 = New System.Windows.Forms.TextBox
        Me.DratefenGroupBox14 = New EasyMyALARM.DratefenGroupBox
        Me.ButtonResetCount1 = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBoxCount1 = New System.Windows.Forms.TextBox
        Me.gbTestConf1 = New EasyMyALARM.DratefenGroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxIN1 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.pBarReading = New System.Windows.Forms.ProgressBar
        Me.TabPage10 = New EasyMyALARM.DratefenTabPage
        Me.TextBoxLabelSoglia = New System.Windows.Forms.TextBox
        Me.LabelSoglia = New System.Windows.Forms.Label
        Me.TextBoxLabelVrete = New System.Windows.Forms.TextBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.TextBoxLabelTot1 = New System.Windows.Forms.TextBox
        Me.Label196 = New System.Windows.Forms.Label
        Me.TextBoxLabelCount1 = New System.Windows.Forms.TextBox
        Me.TextBoxLabelOUT1 = New System.Windows.Forms.TextBox
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.TextBoxLabelIN1 = New System.Windows.Forms.TextBox
        Me.Label219 = New System.Windows.Forms.Label
        Me.TextBoxLabelDisable = New System.Windows.Forms.TextBox
        Me.TextBoxLabelEnable = New System.Windows.Forms.TextBox
        Me.TextBoxLabelOpen = New System.Windows.Forms.TextBox
        Me.TextBoxLabelClose = New System.Windows.Forms.TextBox
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.TabPage2 = New EasyMyALARM.DratefenTabPage
        Me.ComboBoxTipoSIM = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBoxIngresso1 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxOperatore = New System.Windows.Forms.ComboBox
        Me.TextBoxNRCentroServizi = New System.Windows.Forms.TextBox
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxAltroOperatore = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxTestoSMSCredito = New EasyMyALARM.DratefenGroupBox
        Me.TextBoxSMSCreditText = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.ComboBoxCreditMode = New System.Windows.Forms.ComboBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBoxNRCredito = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxPINCode = New EasyMyALARM.DratefenGroupBox
        Me.TextBoxPinCode = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.ComboBoxPin = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage3 = New EasyMyALARM.DratefenTabPage
        Me.TextBoxCodiceInternazionale = New System.Windows.Forms.TextBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBoxNazioneSim = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.DratefenGroupBox7 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxAbilitaNUMIN5 = New System.Windows.Forms.ComboBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaNUMIN4 = New System.Windows.Forms.ComboBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaNUMIN3 = New System.Windows.Forms.ComboBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaNUMIN2 = New System.Windows.Forms.ComboBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.TextBoxNUMIN1 = New System.Windows.Forms.TextBox
        Me.TextBoxNUMIN5 = New System.Windows.Forms.TextBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.TextBoxNUMIN4 = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.TextBoxNUMIN3 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.TextBoxNUMIN2 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage4 = New EasyMyALARM.DratefenTabPage
        Me.Label154 = New System.Windows.Forms.Label
        Me.DratefenGroupBox8 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxAbilitaNUMOUT5 = New System.Windows.Forms.ComboBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaNUMOUT4 = New System.Windows.Forms.ComboBox
        Me.TextBoxNUMOUT1 = New System.Windows.Forms.TextBox
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaNUMOUT3 = New System.Windows.Forms.ComboBox
        Me.Label190 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaNUMOUT2 = New System.Windows.Forms.ComboBox
        Me.Label191 = New System.Windows.Forms.Label
        Me.TextBoxNUMOUT5 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBoxNUMOUT4 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBoxNUMOUT3 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBoxNUMOUT2 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.TabPage11 = New EasyMyALARM.DratefenTabPage
        Me.Label73 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableIN1 = New System.Windows.Forms.ComboBox
        Me.Label476 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxAllarme1 = New EasyMyALARM.DratefenGroupBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneIN1R = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSIN1R = New System.Windows.Forms.CheckBox
        Me.LabelTestoSMS1R = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextIN1R = New System.Windows.Forms.TextBox
        Me.LabelSecondiIN1R = New System.Windows.Forms.Label
        Me.LabelComandoDaEseguire1R = New System.Windows.Forms.Label
        Me.TextBoxSecondiIN1R = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoIN1R = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableIN1R = New System.Windows.Forms.ComboBox
        Me.NumericUpDownDelayIN1R = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelSecondiIN1 = New System.Windows.Forms.Label
        Me.LabelComandoDaEseguire1 = New System.Windows.Forms.Label
        Me.TextBoxSecondiIN1 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoIN1 = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneIN1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSIN1 = New System.Windows.Forms.CheckBox
        Me.LabelTestoSMS1 = New System.Windows.Forms.Label
        Me.Label473 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextIN1 = New System.Windows.Forms.TextBox
        Me.ComboBoxAlarmIN1Type = New System.Windows.Forms.ComboBox
        Me.NumericUpDownDelayIN1 = New System.Windows.Forms.NumericUpDown
        Me.Label474 = New System.Windows.Forms.Label
        Me.Label475 = New System.Windows.Forms.Label
        Me.TabPage12 = New EasyMyALARM.DratefenTabPage
        Me.Label91 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableIN2 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxAllarme2 = New EasyMyALARM.DratefenGroupBox
        Me.LabelSecondiIN2 = New System.Windows.Forms.Label
        Me.LabelComandoDaEseguire2 = New System.Windows.Forms.Label
        Me.TextBoxSecondiIN2 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoIN2 = New System.Windows.Forms.ComboBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneIN2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSIN2 = New System.Windows.Forms.CheckBox
        Me.LabelTestoSMS2 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextIN2 = New System.Windows.Forms.TextBox
        Me.ComboBoxAlarmIN2Type = New System.Windows.Forms.ComboBox
        Me.NumericUpDownDelayIN2 = New System.Windows.Forms.NumericUpDown
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.TabPage200 = New EasyMyALARM.DratefenTabPage
        Me.Label262 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableIN3 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxAllarme3 = New EasyMyALARM.DratefenGroupBox
        Me.LabelSecondiIN3 = New System.Windows.Forms.Label
        Me.LabelComandoDaEseguire3 = New System.Windows.Forms.Label
        Me.TextBoxSecondiIN3 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoIN3 = New System.Windows.Forms.ComboBox
        Me.Label477 = New System.Windows.Forms.Label
        Me.Label478 = New System.Windows.Forms.Label
        Me.Label479 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneIN3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSIN3 = New System.Windows.Forms.CheckBox
        Me.LabelTestoSMS3 = New System.Windows.Forms.Label
        Me.Label481 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextIN3 = New System.Windows.Forms.TextBox
        Me.ComboBoxAlarmIN3Type = New System.Windows.Forms.ComboBox
        Me.NumericUpDownDelayIN3 = New System.Windows.Forms.NumericUpDown
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.Label484 = New System.Windows.Forms.Label
        Me.TabPage210 = New EasyMyALARM.DratefenTabPage
        Me.Label265 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableIN4 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxAllarme4 = New EasyMyALARM.DratefenGroupBox
        Me.LabelSecondiIN4 = New System.Windows.Forms.Label
        Me.LabelComandoDaEseguire4 = New System.Windows.Forms.Label
        Me.TextBoxSecondiIN4 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoIN4 = New System.Windows.Forms.ComboBox
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneIN4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSIN4 = New System.Windows.Forms.CheckBox
        Me.LabelTestoSMS4 = New System.Windows.Forms.Label
        Me.Label485 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextIN4 = New System.Windows.Forms.TextBox
        Me.ComboBoxAlarmIN4Type = New System.Windows.Forms.ComboBox
        Me.NumericUpDownDelayIN4 = New System.Windows.Forms.NumericUpDown
        Me.Label486 = New System.Windows.Forms.Label
        Me.Label487 = New System.Windows.Forms.Label
        Me.Label488 = New System.Windows.Forms.Label
        Me.TabPage140 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAllarmeVrete = New EasyMyALARM.DratefenGroupBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.CheckBoxEsegueAzioneVReteR = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSVreteR = New System.Windows.Forms.CheckBox
        Me.LabelSMSAllarmeR = New System.Windows.Forms.Label
        Me.TextBoxAlarmVreteTextR = New System.Windows.Forms.TextBox
        Me.LabelSecondiBlackoutR = New System.Windows.Forms.Label
        Me.LabelComandoVreteR = New System.Windows.Forms.Label
        Me.TextBoxSecondiVreteR = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoBlackoutR = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableVreteR = New System.Windows.Forms.ComboBox
        Me.NumericUpDownDelayVreteAlarmR = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.LabelSecondiBlackout = New System.Windows.Forms.Label
        Me.LabelComandoVrete = New System.Windows.Forms.Label
        Me.TextBoxSecondiVrete = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoBlackout = New System.Windows.Forms.ComboBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label489 = New System.Windows.Forms.Label
        Me.Label490 = New System.Windows.Forms.Label
        Me.CheckBoxEsegueAzioneVRete = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSVrete = New System.Windows.Forms.CheckBox
        Me.LabelSMSAllarme = New System.Windows.Forms.Label
        Me.TextBoxAlarmVreteText = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.NumericUpDownDelayVreteAlarm = New System.Windows.Forms.NumericUpDown
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableVrete = New System.Windows.Forms.ComboBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.TabPage150 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmCount1 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoCount1 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoCount1 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiCount1 = New System.Windows.Forms.TextBox
        Me.LabelSecondiCount1 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSCount1 = New EasyMyALARM.DratefenGroupBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextCount1 = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label480 = New System.Windows.Forms.Label
        Me.CheckBoxAzioneCount1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSMSCount1 = New System.Windows.Forms.CheckBox
        Me.NumericUpDownAlarmvalueCount1 = New System.Windows.Forms.NumericUpDown
        Me.Label491 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableCount1 = New System.Windows.Forms.ComboBox
        Me.Label494 = New System.Windows.Forms.Label
        Me.Label495 = New System.Windows.Forms.Label
        Me.TabPage35 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmCount2 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoCount2 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoCount2 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiCount2 = New System.Windows.Forms.TextBox
        Me.LabelSecondiCount2 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSCount2 = New EasyMyALARM.DratefenGroupBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextCount2 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.CheckBoxAzioneCount2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSMSCount2 = New System.Windows.Forms.CheckBox
        Me.NumericUpDownAlarmvalueCount2 = New System.Windows.Forms.NumericUpDown
        Me.Label129 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableCount2 = New System.Windows.Forms.ComboBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.TabPage24 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmCount3 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoCount3 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoCount3 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiCount3 = New System.Windows.Forms.TextBox
        Me.LabelSecondiCount3 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSCount3 = New EasyMyALARM.DratefenGroupBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextCount3 = New System.Windows.Forms.TextBox
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.CheckBoxAzioneCount3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSMSCount3 = New System.Windows.Forms.CheckBox
        Me.NumericUpDownAlarmvalueCount3 = New System.Windows.Forms.NumericUpDown
        Me.Label263 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableCount3 = New System.Windows.Forms.ComboBox
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.TabPage38 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmCount4 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoCount4 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoCount4 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiCount4 = New System.Windows.Forms.TextBox
        Me.LabelSecondiCount4 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSCount4 = New EasyMyALARM.DratefenGroupBox
        Me.Label272 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextCount4 = New System.Windows.Forms.TextBox
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.CheckBoxAzioneCount4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxSMSCount4 = New System.Windows.Forms.CheckBox
        Me.NumericUpDownAlarmvalueCount4 = New System.Windows.Forms.NumericUpDown
        Me.Label276 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableCount4 = New System.Windows.Forms.ComboBox
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.TabPage160 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmTot1 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoTot1 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoTot1 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiTot1 = New System.Windows.Forms.TextBox
        Me.LabelSecondiTot1 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSTot1 = New EasyMyALARM.DratefenGroupBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextTot1 = New System.Windows.Forms.TextBox
        Me.NumericUpDownAlarmValueTot1 = New System.Windows.Forms.NumericUpDown
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label511 = New System.Windows.Forms.Label
        Me.Label512 = New System.Windows.Forms.Label
        Me.Label513 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneTOT1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSTOT1 = New System.Windows.Forms.CheckBox
        Me.ComboBoxAlarmEnableTot1 = New System.Windows.Forms.ComboBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.TabPage36 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmTot2 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoTot2 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoTot2 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiTot2 = New System.Windows.Forms.TextBox
        Me.LabelSecondiTot2 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSTot2 = New EasyMyALARM.DratefenGroupBox
        Me.Label267 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextTot2 = New System.Windows.Forms.TextBox
        Me.NumericUpDownAlarmValueTot2 = New System.Windows.Forms.NumericUpDown
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneTOT2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSTOT2 = New System.Windows.Forms.CheckBox
        Me.ComboBoxAlarmEnableTot2 = New System.Windows.Forms.ComboBox
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.TabPage25 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmTot3 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoTot3 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoTot3 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiTot3 = New System.Windows.Forms.TextBox
        Me.LabelSecondiTot3 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSTot3 = New EasyMyALARM.DratefenGroupBox
        Me.Label299 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextTot3 = New System.Windows.Forms.TextBox
        Me.NumericUpDownAlarmValueTot3 = New System.Windows.Forms.NumericUpDown
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneTOT3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSTOT3 = New System.Windows.Forms.CheckBox
        Me.ComboBoxAlarmEnableTot3 = New System.Windows.Forms.ComboBox
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.TabPage40 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAlarmTot4 = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBoxComandoTot4 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxComandoTot4 = New System.Windows.Forms.ComboBox
        Me.TextBoxSecondiTot4 = New System.Windows.Forms.TextBox
        Me.LabelSecondiTot4 = New System.Windows.Forms.Label
        Me.Label497 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxSMSTot4 = New EasyMyALARM.DratefenGroupBox
        Me.Label498 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextTot4 = New System.Windows.Forms.TextBox
        Me.NumericUpDownAlarmValueTot4 = New System.Windows.Forms.NumericUpDown
        Me.Label499 = New System.Windows.Forms.Label
        Me.Label500 = New System.Windows.Forms.Label
        Me.Label501 = New System.Windows.Forms.Label
        Me.Label502 = New System.Windows.Forms.Label
        Me.CheckBoxEseguiAzioneTOT4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSTOT4 = New System.Windows.Forms.CheckBox
        Me.ComboBoxAlarmEnableTot4 = New System.Windows.Forms.ComboBox
        Me.Label503 = New System.Windows.Forms.Label
        Me.Label504 = New System.Windows.Forms.Label
        Me.TabPage170 = New EasyMyALARM.DratefenTabPage
        Me.Label160 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableTempMAX = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxAllarmeTempMAX = New EasyMyALARM.DratefenGroupBox
        Me.LabelSecondiTmax = New System.Windows.Forms.Label
        Me.LabelComandoTmax = New System.Windows.Forms.Label
        Me.TextBoxSecondiTmax = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoTmax = New System.Windows.Forms.ComboBox
        Me.Label528 = New System.Windows.Forms.Label
        Me.Label529 = New System.Windows.Forms.Label
        Me.Label530 = New System.Windows.Forms.Label
        Me.CheckBoxAzioneTmax = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSTmax = New System.Windows.Forms.CheckBox
        Me.LabelTestoSMSTmax = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextTmax = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.NumericUpDownAlarmValueTempMax = New System.Windows.Forms.NumericUpDown
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.NumericUpDownTempHyst = New System.Windows.Forms.NumericUpDown
        Me.Label173 = New System.Windows.Forms.Label
        Me.TabPage39 = New EasyMyALARM.DratefenTabPage
        Me.Label82 = New System.Windows.Forms.Label
        Me.ComboBoxAlarmEnableTempMIN = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxAllarmeTempMIN = New EasyMyALARM.DratefenGroupBox
        Me.LabelSecondiTmin = New System.Windows.Forms.Label
        Me.LabelComandoTmin = New System.Windows.Forms.Label
        Me.TextBoxSecondiTmin = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoTmin = New System.Windows.Forms.ComboBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.CheckBoxAzioneTmin = New System.Windows.Forms.CheckBox
        Me.CheckBoxInviaSMSTmin = New System.Windows.Forms.CheckBox
        Me.Label310 = New System.Windows.Forms.Label
        Me.TextBoxAlarmTextTmin = New System.Windows.Forms.TextBox
        Me.Label312 = New System.Windows.Forms.Label
        Me.NumericUpDownAlarmValueTempMin = New System.Windows.Forms.NumericUpDown
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.NumericUpDownTempHyst2 = New System.Windows.Forms.TextBox
        Me.Label535 = New System.Windows.Forms.Label
        Me.Label536 = New System.Windows.Forms.Label
        Me.Label537 = New System.Windows.Forms.Label
        Me.TabPage180 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBox13 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxOutType1 = New System.Windows.Forms.ComboBox
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.TabPage190 = New EasyMyALARM.DratefenTabPage
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.numUpDownTemporizzazioneOut1 = New System.Windows.Forms.NumericUpDown
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.ComboBoxFast12 = New System.Windows.Forms.ComboBox
        Me.Label218 = New System.Windows.Forms.Label
        Me.ComboBoxFast15 = New System.Windows.Forms.ComboBox
        Me.Label220 = New System.Windows.Forms.Label
        Me.ComboBoxFast14 = New System.Windows.Forms.ComboBox
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.ComboBoxFast13 = New System.Windows.Forms.ComboBox
        Me.Label225 = New System.Windows.Forms.Label
        Me.ComboBoxFast8 = New System.Windows.Forms.ComboBox
        Me.Label227 = New System.Windows.Forms.Label
        Me.ComboBoxFast11 = New System.Windows.Forms.ComboBox
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.ComboBoxFast10 = New System.Windows.Forms.ComboBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.ComboBoxFast9 = New System.Windows.Forms.ComboBox
        Me.Label192 = New System.Windows.Forms.Label
        Me.ComboBoxFast4 = New System.Windows.Forms.ComboBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.ComboBoxFast7 = New System.Windows.Forms.ComboBox
        Me.Label210 = New System.Windows.Forms.Label
        Me.ComboBoxFast6 = New System.Windows.Forms.ComboBox
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.ComboBoxFast5 = New System.Windows.Forms.ComboBox
        Me.Label243 = New System.Windows.Forms.Label
        Me.ComboBoxFast0 = New System.Windows.Forms.ComboBox
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.ComboBoxFast3 = New System.Windows.Forms.ComboBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.ComboBoxFast2 = New System.Windows.Forms.ComboBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.ComboBoxFast1 = New System.Windows.Forms.ComboBox
        Me.TabPage31 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAllarmeIncr1 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTempoIncrementoIN1 = New System.Windows.Forms.ComboBox
        Me.Label340 = New System.Windows.Forms.Label
        Me.TextBoxAlarmIncr1 = New System.Windows.Forms.TextBox
        Me.NumericUpDownSoglia1 = New System.Windows.Forms.NumericUpDown
        Me.Label341 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaIncrementoIN1 = New System.Windows.Forms.ComboBox
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.TabPage32 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxAllarmeIncr4 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTempoIncrementoIN4 = New System.Windows.Forms.ComboBox
        Me.Label336 = New System.Windows.Forms.Label
        Me.TextBoxAlarmIncr4 = New System.Windows.Forms.TextBox
        Me.NumericUpDownSoglia4 = New System.Windows.Forms.NumericUpDown
        Me.Label337 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaIncrementoIN4 = New System.Windows.Forms.ComboBox
        Me.Label339 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxAllarmeIncr3 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTempoIncrementoIN3 = New System.Windows.Forms.ComboBox
        Me.Label344 = New System.Windows.Forms.Label
        Me.TextBoxAlarmIncr3 = New System.Windows.Forms.TextBox
        Me.NumericUpDownSoglia3 = New System.Windows.Forms.NumericUpDown
        Me.Label346 = New System.Windows.Forms.Label
        Me.ComboBoxAbilitaIncrementoIN3 = New System.Windows.Forms.ComboBox
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.TabPage37 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBox21 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxRingAckDati = New System.Windows.Forms.ComboBox
        Me.Label374 = New System.Windows.Forms.Label
        Me.comboBoxRingAckVoce = New System.Windows.Forms.ComboBox
        Me.Label380 = New System.Windows.Forms.Label
        Me.DratefenGroupBox17 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxSmsAckDati = New System.Windows.Forms.ComboBox
        Me.Label375 = New System.Windows.Forms.Label
        Me.ComboBoxSmsAckVoce = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxComandoCostoZero = New EasyMyALARM.DratefenGroupBox
        Me.txtSecondiSquillo = New System.Windows.Forms.TextBox
        Me.LabelSecondiComandoCostoZero = New System.Windows.Forms.Label
        Me.ComboBoxComandoCostoZero = New System.Windows.Forms.ComboBox
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.ComboBoxComandoCostoZeroEnable = New System.Windows.Forms.ComboBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxDurataSquillo = New EasyMyALARM.DratefenGroupBox
        Me.Label305 = New System.Windows.Forms.Label
        Me.NumericUpDownDurataSquillo = New System.Windows.Forms.NumericUpDown
        Me.Label174 = New System.Windows.Forms.Label
        Me.TabPage41 = New EasyMyALARM.DratefenTabPage
        Me.Label240 = New System.Windows.Forms.Label
        Me.comboAbilRubrica = New System.Windows.Forms.ComboBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxRubricaEstesa = New EasyMyALARM.DratefenGroupBox
        Me.DratefenGroupBox5 = New EasyMyALARM.DratefenGroupBox
        Me.btnCancellaRubrica = New System.Windows.Forms.Button
        Me.numUpDownIndiceRubricaCancellare = New System.Windows.Forms.NumericUpDown
        Me.Label245 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxAggiungereRubrica = New EasyMyALARM.DratefenGroupBox
        Me.txtCodiceInternazionaleRubrica = New System.Windows.Forms.TextBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.txtNumeroAggiungereRubrica = New System.Windows.Forms.TextBox
        Me.Label365 = New System.Windows.Forms.Label
        Me.ComboBoxPaeseRubrica = New System.Windows.Forms.ComboBox
        Me.btnAggiungiRubrica = New System.Windows.Forms.Button
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.btnCancellaTuttaRubrica = New System.Windows.Forms.Button
        Me.DratefenGroupBox19 = New EasyMyALARM.DratefenGroupBox
        Me.btnEsportaRubrica2 = New System.Windows.Forms.Button
        Me.btnImportaRubrica2 = New System.Windows.Forms.Button
        Me.btnEsportaRubrica = New System.Windows.Forms.Button
        Me.btnImportaRubrica = New System.Windows.Forms.Button
        Me.txtContenutoRubrica = New System.Windows.Forms.TextBox
        Me.btnLeggiTuttaRubrica = New System.Windows.Forms.Button
        Me.TabPage33 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBoxDataOra = New EasyMyALARM.DratefenGroupBox
        Me.ButtonAggiornaDataOra = New System.Windows.Forms.Button
        Me.NumUpDownSecond = New System.Windows.Forms.NumericUpDown
        Me.Label362 = New System.Windows.Forms.Label
        Me.NumUpDownMinute = New System.Windows.Forms.NumericUpDown
        Me.NumUpDownHour = New System.Windows.Forms.NumericUpDown
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.NumUpDownYear = New System.Windows.Forms.NumericUpDown
        Me.NumUpDownMonth = New System.Windows.Forms.NumericUpDown
        Me.NumUpDownDay = New System.Windows.Forms.NumericUpDown
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.TabPage5 = New EasyMyALARM.DratefenTabPage
        Me.pBar33 = New System.Windows.Forms.ProgressBar
        Me.pBar1 = New System.Windows.Forms.ProgressBar
        Me.Btn_InviaCfg = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.ButtonTornaMenuCfg = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.btnSaveCfgFile = New System.Windows.Forms.Button
        Me.TabPage28 = New EasyMyALARM.DratefenTabPage
        Me.Label256 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxPasswordTascabile = New EasyMyALARM.DratefenGroupBox
        Me.TextBoxPasswordTascabile = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.ButtonViewTascabile = New System.Windows.Forms.Button
        Me.Label254 = New System.Windows.Forms.Label
        Me.ComboBoxPrintPassword = New System.Windows.Forms.ComboBox
        Me.TabPage26 = New EasyMyALARM.DratefenTabPage
        Me.DratefenGroupBox18 = New EasyMyALARM.DratefenGroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.cmbModbusParity = New System.Windows.Forms.ComboBox
        Me.cmbModbusBaud = New System.Windows.Forms.ComboBox
        Me.numModbusAddr = New System.Windows.Forms.NumericUpDown
        Me.cmbModbusCom = New System.Windows.Forms.ComboBox
        Me.Label280 = New System.Windows.Forms.Label
        Me.TabPage27 = New EasyMyALARM.DratefenTabPage
        Me.ComboBoxAbilitaTimer1 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxCfgTimer1 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTipoTimer1 = New System.Windows.Forms.ComboBox
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.TextBoxSecondiTimer1 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoTimer1 = New System.Windows.Forms.ComboBox
        Me.LabelSecondiTimer1 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMinuti1 = New EasyMyALARM.DratefenGroupBox
        Me.NumericUpDownTimerMinuti1 = New System.Windows.Forms.NumericUpDown
        Me.Label390 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMensile1 = New EasyMyALARM.DratefenGroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerMensile1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerMensile1 = New System.Windows.Forms.NumericUpDown
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.NumericUpDownGiornoTimerMensile1 = New System.Windows.Forms.NumericUpDown
        Me.Label391 = New System.Windows.Forms.Label
        Me.Label392 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerSettimanale1 = New EasyMyALARM.DratefenGroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerSettimanale1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerSettimanale1 = New System.Windows.Forms.NumericUpDown
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.CheckBoxLunTimer1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDomTimer1 = New System.Windows.Forms.CheckBox
        Me.Label370 = New System.Windows.Forms.Label
        Me.CheckBoxSabTimer1 = New System.Windows.Forms.CheckBox
        Me.Label371 = New System.Windows.Forms.Label
        Me.CheckBoxVenTimer1 = New System.Windows.Forms.CheckBox
        Me.Label373 = New System.Windows.Forms.Label
        Me.CheckBoxGioTimer1 = New System.Windows.Forms.CheckBox
        Me.Label381 = New System.Windows.Forms.Label
        Me.CheckBoxMerTimer1 = New System.Windows.Forms.CheckBox
        Me.Label379 = New System.Windows.Forms.Label
        Me.CheckBoxMarTimer1 = New System.Windows.Forms.CheckBox
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.TabPage34 = New EasyMyALARM.DratefenTabPage
        Me.ComboBoxAbilitaTimer2 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxCfgTimer2 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTipoTimer2 = New System.Windows.Forms.ComboBox
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.TextBoxSecondiTimer2 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoTimer2 = New System.Windows.Forms.ComboBox
        Me.LabelSeconditimer2 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMinuti2 = New EasyMyALARM.DratefenGroupBox
        Me.NumericUpDownTimerMinuti2 = New System.Windows.Forms.NumericUpDown
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label394 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMensile2 = New EasyMyALARM.DratefenGroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerMensile2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerMensile2 = New System.Windows.Forms.NumericUpDown
        Me.Label395 = New System.Windows.Forms.Label
        Me.Label396 = New System.Windows.Forms.Label
        Me.NumericUpDownGiornoTimerMensile2 = New System.Windows.Forms.NumericUpDown
        Me.Label397 = New System.Windows.Forms.Label
        Me.Label398 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerSettimanale2 = New EasyMyALARM.DratefenGroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerSettimanale2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerSettimanale2 = New System.Windows.Forms.NumericUpDown
        Me.Label400 = New System.Windows.Forms.Label
        Me.Label401 = New System.Windows.Forms.Label
        Me.CheckBoxLunTimer2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDomTimer2 = New System.Windows.Forms.CheckBox
        Me.Label402 = New System.Windows.Forms.Label
        Me.CheckBoxSabTimer2 = New System.Windows.Forms.CheckBox
        Me.Label403 = New System.Windows.Forms.Label
        Me.CheckBoxVenTimer2 = New System.Windows.Forms.CheckBox
        Me.Label404 = New System.Windows.Forms.Label
        Me.CheckBoxGioTimer2 = New System.Windows.Forms.CheckBox
        Me.Label405 = New System.Windows.Forms.Label
        Me.CheckBoxMerTimer2 = New System.Windows.Forms.CheckBox
        Me.Label406 = New System.Windows.Forms.Label
        Me.CheckBoxMarTimer2 = New System.Windows.Forms.CheckBox
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label399 = New System.Windows.Forms.Label
        Me.Label409 = New System.Windows.Forms.Label
        Me.Label410 = New System.Windows.Forms.Label
        Me.TabPage42 = New EasyMyALARM.DratefenTabPage
        Me.ComboBoxAbilitaTimer3 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxCfgTimer3 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTipoTimer3 = New System.Windows.Forms.ComboBox
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label412 = New System.Windows.Forms.Label
        Me.TextBoxSecondiTimer3 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoTimer3 = New System.Windows.Forms.ComboBox
        Me.LabelSeconditimer3 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMinuti3 = New EasyMyALARM.DratefenGroupBox
        Me.NumericUpDownTimerMinuti3 = New System.Windows.Forms.NumericUpDown
        Me.Label414 = New System.Windows.Forms.Label
        Me.Label415 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMensile3 = New EasyMyALARM.DratefenGroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerMensile3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerMensile3 = New System.Windows.Forms.NumericUpDown
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.NumericUpDownGiornoTimerMensile3 = New System.Windows.Forms.NumericUpDown
        Me.Label418 = New System.Windows.Forms.Label
        Me.Label419 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerSettimanale3 = New EasyMyALARM.DratefenGroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerSettimanale3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerSettimanale3 = New System.Windows.Forms.NumericUpDown
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.CheckBoxLunTimer3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDomTimer3 = New System.Windows.Forms.CheckBox
        Me.Label423 = New System.Windows.Forms.Label
        Me.CheckBoxSabTimer3 = New System.Windows.Forms.CheckBox
        Me.Label424 = New System.Windows.Forms.Label
        Me.CheckBoxVenTimer3 = New System.Windows.Forms.CheckBox
        Me.Label425 = New System.Windows.Forms.Label
        Me.CheckBoxGioTimer3 = New System.Windows.Forms.CheckBox
        Me.Label426 = New System.Windows.Forms.Label
        Me.CheckBoxMerTimer3 = New System.Windows.Forms.CheckBox
        Me.Label427 = New System.Windows.Forms.Label
        Me.CheckBoxMarTimer3 = New System.Windows.Forms.CheckBox
        Me.Label428 = New System.Windows.Forms.Label
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label420 = New System.Windows.Forms.Label
        Me.Label430 = New System.Windows.Forms.Label
        Me.Label431 = New System.Windows.Forms.Label
        Me.TabPage43 = New EasyMyALARM.DratefenTabPage
        Me.ComboBoxAbilitaTimer4 = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxCfgTimer4 = New EasyMyALARM.DratefenGroupBox
        Me.ComboBoxTipoTimer4 = New System.Windows.Forms.ComboBox
        Me.Label432 = New System.Windows.Forms.Label
        Me.Label433 = New System.Windows.Forms.Label
        Me.TextBoxSecondiTimer4 = New System.Windows.Forms.TextBox
        Me.ComboBoxComandoTimer4 = New System.Windows.Forms.ComboBox
        Me.LabelSeconditimer4 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMinuti4 = New EasyMyALARM.DratefenGroupBox
        Me.NumericUpDownTimerMinuti4 = New System.Windows.Forms.NumericUpDown
        Me.Label435 = New System.Windows.Forms.Label
        Me.Label436 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerMensile4 = New EasyMyALARM.DratefenGroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.NumericUpDownMinutiTimerMensile4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownOreTimerMensile4 = New System.Windows.Forms.NumericUpDown
        Me.Label437 = New System.Windows.Forms.Label
        Me.Label438 = New System.Windows.Forms.Label
        Me.NumericUpDownGiornoTimerMensile4 = New System.Windows.Forms.NumericUpDown
        Me.Label439 = New System.Windows.Forms.Label
        Me.Label440 = New System.Windows.Forms.Label
        Me.DratefenGroupBoxTimerSettimanale4 = New EasyMyALARM.DratefenGroupBox
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
    End Sub

    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox38 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox39 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox40 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox41 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox42 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox43 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox44 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox45 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox46 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox47 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox48 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox49 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox50 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox51 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox52 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox53 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox54 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox55 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox56 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox57 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox58 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox59 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox60 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox61 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox62 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox63 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox64 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox65 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox66 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox67 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox68 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox69 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox70 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox71 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox72 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox73 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox74 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtStato As System.Windows.Forms.TextBox
    Friend WithEvents LinguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonHome As System.Windows.Forms.Button
    Friend WithEvents ControllaAggiornamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage13 As EasyMyALARM.DratefenTabPage
    Friend WithEvents TabPage14 As EasyMyALARM.DratefenTabPage
    Friend WithEvents TabPage15 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox17 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox18 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TabPage16 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox19 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TabPage17 As EasyMyALARM.DratefenTabPage
    Friend WithEvents TrackBar1 As EasyMyALARM.DratefenTrackBar
    Friend WithEvents TabPage18 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox20 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox21 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TabPage19 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox22 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TabPage20 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox23 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox24 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TrackBar2 As EasyMyALARM.DratefenTrackBar
    Friend WithEvents TabPage21 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox25 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox26 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TabPage22 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox27 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox28 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents TabPage23 As EasyMyALARM.DratefenTabPage
    Friend WithEvents GroupBox29 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox30 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox31 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox32 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents GroupBox33 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinguaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFast1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage180 As DratefenTabPage
    Friend WithEvents DratefenGroupBox13 As DratefenGroupBox
    Friend WithEvents ComboBoxOutType1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents TabPage170 As DratefenTabPage
    Friend WithEvents TabPage160 As DratefenTabPage
    Friend WithEvents TabPage150 As DratefenTabPage
    Friend WithEvents TabPage140 As DratefenTabPage
    Friend WithEvents DratefenGroupBoxAllarmeVrete As DratefenGroupBox
    Friend WithEvents LabelSMSAllarme As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmVreteText As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDelayVreteAlarm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableVrete As System.Windows.Forms.ComboBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents TabPage0 As DratefenTabPage
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label_version As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As DratefenTabPage
    Friend WithEvents TabPage11 As DratefenTabPage
    Friend WithEvents TabPage10 As DratefenTabPage
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As DratefenTabPage
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBarSignal As System.Windows.Forms.ProgressBar
    Friend WithEvents DratefenGroupBox16 As DratefenGroupBox
    Friend WithEvents ButtonOpenCloseOUT1 As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOUT1 As System.Windows.Forms.TextBox
    Friend WithEvents DratefenGroupBox15 As DratefenGroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTot1 As System.Windows.Forms.TextBox
    Friend WithEvents DratefenGroupBox14 As DratefenGroupBox
    Friend WithEvents ButtonResetCount1 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCount1 As System.Windows.Forms.TextBox
    Friend WithEvents gbTestConf1 As DratefenGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents pBarReading As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage8 As DratefenTabPage
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnSendStrum As System.Windows.Forms.Button
    Friend WithEvents btnChangeCfg As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As DratefenTabPage
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents pBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnLoadStrum As System.Windows.Forms.Button
    Friend WithEvents btnLoadFile As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As DratefenTabPage
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnTestCfg As System.Windows.Forms.Button
    Friend WithEvents btnModCfg As System.Windows.Forms.Button
    Friend WithEvents btnNuovaCfg As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As DratefenTabPage
    Friend WithEvents pBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Btn_InviaCfg As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ButtonTornaMenuCfg As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCfgFile As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As DratefenTabPage
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox8 As DratefenGroupBox
    Friend WithEvents ComboBoxAbilitaNUMOUT5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaNUMOUT4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaNUMOUT3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaNUMOUT2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMOUT5 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMOUT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMOUT3 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMOUT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMOUT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As DratefenTabPage
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox7 As DratefenGroupBox
    Friend WithEvents ComboBoxAbilitaNUMIN5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaNUMIN4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaNUMIN3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaNUMIN2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMIN5 As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMIN4 As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMIN3 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMIN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNUMIN1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As DratefenTabPage
    Friend WithEvents ComboBoxTipoSIM As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxIngresso1 As DratefenGroupBox
    Friend WithEvents DratefenGroupBoxAltroOperatore As DratefenGroupBox
    Friend WithEvents TextBoxNRCentroServizi As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCreditMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSMSCreditText As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNRCredito As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxPINCode As DratefenGroupBox
    Friend WithEvents TextBoxPinCode As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPin As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOperatore As System.Windows.Forms.ComboBox
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents TabPage100 As DratefenTabPage
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents btnStopRicAut As System.Windows.Forms.Button
    Friend WithEvents pBarRicercaAut As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage1 As DratefenTabPage
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnOffline As System.Windows.Forms.Button
    Friend WithEvents btnRicercaAut As System.Windows.Forms.Button
    Friend WithEvents Tab As DratefenTabControl
    Friend WithEvents DratefenGroupBox18 As DratefenGroupBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents cmbModbusParity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbModbusBaud As System.Windows.Forms.ComboBox
    Friend WithEvents numModbusAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbModbusCom As System.Windows.Forms.ComboBox
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents TabPage210 As DratefenTabPage
    Friend WithEvents TabPage200 As DratefenTabPage
    Friend WithEvents TabPage190 As DratefenTabPage
    Friend WithEvents TabPage24 As DratefenTabPage
    Friend WithEvents TabPage25 As DratefenTabPage
    Friend WithEvents TabPage26 As DratefenTabPage
    Friend WithEvents DratefenGroupBoxTestoSMSCredito As DratefenGroupBox
    Friend WithEvents TextBoxLabelClose As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLabelIN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLabelDisable As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLabelEnable As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLabelOpen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLabelCount1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLabelOUT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLabelTot1 As System.Windows.Forms.TextBox
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNazioneSim As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxCodiceInternazionale As System.Windows.Forms.TextBox
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox1 As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBox3 As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox4 As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPasswordTascabile As System.Windows.Forms.TextBox
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPrintPassword As System.Windows.Forms.ComboBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxPasswordTascabile As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents ButtonViewTascabile As System.Windows.Forms.Button
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents TabPage27 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents TabPage28 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents PictureBoxLedSMS As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxNoGSM As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSim As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLedRing As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLedCredit As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLedRegistrazione As System.Windows.Forms.PictureBox
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLedSMSRINGErr As System.Windows.Forms.PictureBox
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents btnBootLoader As System.Windows.Forms.Button
    Friend WithEvents TabPage29 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents TabPage30 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents TabPage31 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents TabPage32 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents TabPage33 As Global.EasyMyALARM.DratefenTabPage
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLabelVrete As System.Windows.Forms.TextBox
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLabelSoglia As System.Windows.Forms.TextBox
    Friend WithEvents LabelSoglia As System.Windows.Forms.Label
    Friend WithEvents TabPage34 As DratefenTabPage
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents btnSetPcTime As System.Windows.Forms.Button
    Friend WithEvents DratefenGroupBox11 As DratefenGroupBox
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents txtOraTest As System.Windows.Forms.TextBox
    Friend WithEvents txtDataTest As System.Windows.Forms.TextBox
    Friend WithEvents TabPage35 As DratefenTabPage
    Friend WithEvents TabPage36 As DratefenTabPage
    Friend WithEvents TabPage37 As DratefenTabPage
    Friend WithEvents TabPage38 As DratefenTabPage
    Friend WithEvents TabPage39 As DratefenTabPage
    Friend WithEvents TabPage40 As DratefenTabPage
    Friend WithEvents TabPage41 As DratefenTabPage
    Friend WithEvents TabPage42 As DratefenTabPage
    Friend WithEvents TabPage43 As DratefenTabPage
    Friend WithEvents TabPage44 As DratefenTabPage
    Friend WithEvents TabPage45 As DratefenTabPage
    Friend WithEvents TabPage46 As DratefenTabPage
    Friend WithEvents TabPage47 As DratefenTabPage
    Friend WithEvents TabPage48 As DratefenTabPage
    Friend WithEvents TabPage49 As DratefenTabPage
    Friend WithEvents TabPage50 As DratefenTabPage
    Friend WithEvents TabPage51 As DratefenTabPage
    Friend WithEvents TabPage52 As DratefenTabPage
    Friend WithEvents DratefenGroupBoxComandoCostoZero As DratefenGroupBox
    Friend WithEvents ComboBoxComandoCostoZero As System.Windows.Forms.ComboBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxComandoCostoZeroEnable As System.Windows.Forms.ComboBox
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox17 As DratefenGroupBox
    Friend WithEvents ComboBoxSmsAckVoce As System.Windows.Forms.ComboBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents comboAbilRubrica As System.Windows.Forms.ComboBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents numUpDownTemporizzazioneOut1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxRubricaEstesa As DratefenGroupBox
    Friend WithEvents DratefenGroupBoxAggiungereRubrica As DratefenGroupBox
    Friend WithEvents txtCodiceInternazionaleRubrica As System.Windows.Forms.TextBox
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroAggiungereRubrica As System.Windows.Forms.TextBox
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPaeseRubrica As System.Windows.Forms.ComboBox
    Friend WithEvents btnAggiungiRubrica As System.Windows.Forms.Button
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCancellaTuttaRubrica As System.Windows.Forms.Button
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents btnLeggiTuttaRubrica As System.Windows.Forms.Button
    Friend WithEvents btnCancellaRubrica As System.Windows.Forms.Button
    Friend WithEvents DratefenGroupBox19 As DratefenGroupBox
    Friend WithEvents txtContenutoRubrica As System.Windows.Forms.TextBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxDataOra As DratefenGroupBox
    Friend WithEvents ButtonAggiornaDataOra As System.Windows.Forms.Button
    Friend WithEvents NumUpDownSecond As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents NumUpDownMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumUpDownHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents NumUpDownYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumUpDownMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumUpDownDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents txtSecondiSquillo As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiComandoCostoZero As System.Windows.Forms.Label
    Friend WithEvents numUpDownIndiceRubricaCancellare As System.Windows.Forms.NumericUpDown
    Friend WithEvents DratefenGroupBox21 As DratefenGroupBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents comboBoxRingAckVoce As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRingAckDati As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSmsAckDati As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSecondiBlackout As System.Windows.Forms.Label
    Friend WithEvents LabelComandoVrete As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiVrete As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoBlackout As System.Windows.Forms.ComboBox
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTempHyst As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTempHyst2 As System.Windows.Forms.TextBox
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Label536 As System.Windows.Forms.Label
    Friend WithEvents Label537 As System.Windows.Forms.Label
    Friend WithEvents ButtonAvanzata As System.Windows.Forms.Button
    Friend WithEvents ButtonAntifurto As System.Windows.Forms.Button
    Friend WithEvents ButtonBlackout As System.Windows.Forms.Button
    Friend WithEvents ButtonVending As System.Windows.Forms.Button
    Friend WithEvents ButtonTimer As System.Windows.Forms.Button
    Friend WithEvents ButtonCaldaie As System.Windows.Forms.Button
    Friend WithEvents ButtonSolare As System.Windows.Forms.Button
    Friend WithEvents ButtonCancelli As System.Windows.Forms.Button
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableIN1 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxAllarme1 As DratefenGroupBox
    Friend WithEvents LabelSecondiIN1 As System.Windows.Forms.Label
    Friend WithEvents LabelComandoDaEseguire1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiIN1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoIN1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneIN1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSIN1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTestoSMS1 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextIN1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAlarmIN1Type As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDelayIN1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableIN2 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxAllarme2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents LabelSecondiIN2 As System.Windows.Forms.Label
    Friend WithEvents LabelComandoDaEseguire2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiIN2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoIN2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneIN2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSIN2 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTestoSMS2 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextIN2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAlarmIN2Type As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDelayIN2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableIN3 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxAllarme3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents LabelSecondiIN3 As System.Windows.Forms.Label
    Friend WithEvents LabelComandoDaEseguire3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiIN3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoIN3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneIN3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSIN3 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTestoSMS3 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextIN3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAlarmIN3Type As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDelayIN3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableIN4 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxAllarme4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents LabelSecondiIN4 As System.Windows.Forms.Label
    Friend WithEvents LabelComandoDaEseguire4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiIN4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoIN4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneIN4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSIN4 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTestoSMS4 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextIN4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAlarmIN4Type As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDelayIN4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmCount2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoCount2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoCount2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiCount2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiCount2 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSCount2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextCount2 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAzioneCount2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSMSCount2 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownAlarmvalueCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableCount2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmCount3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoCount3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoCount3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiCount3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiCount3 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSCount3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextCount3 As System.Windows.Forms.TextBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAzioneCount3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSMSCount3 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownAlarmvalueCount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableCount3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmCount4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoCount4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoCount4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiCount4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiCount4 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSCount4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextCount4 As System.Windows.Forms.TextBox
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAzioneCount4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSMSCount4 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownAlarmvalueCount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableCount4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmCount1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoCount1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoCount1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiCount1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiCount1 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSCount1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextCount1 As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAzioneCount1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSMSCount1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownAlarmvalueCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableCount1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmTot1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoTot1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoTot1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiTot1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiTot1 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSTot1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextTot1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownAlarmValueTot1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneTOT1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSTOT1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxAlarmEnableTot1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmTot2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoTot2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoTot2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiTot2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiTot2 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSTot2 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextTot2 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownAlarmValueTot2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneTOT2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSTOT2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxAlarmEnableTot2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmTot3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoTot3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoTot3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiTot3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiTot3 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSTot3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextTot3 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownAlarmValueTot3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneTOT3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSTOT3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxAlarmEnableTot3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAlarmTot4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxComandoTot4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxComandoTot4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSecondiTot4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiTot4 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxSMSTot4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextTot4 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownAlarmValueTot4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneTOT4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSTOT4 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxAlarmEnableTot4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableTempMAX As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxAllarmeTempMAX As EasyMyALARM.DratefenGroupBox
    Friend WithEvents LabelSecondiTmax As System.Windows.Forms.Label
    Friend WithEvents LabelComandoTmax As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiTmax As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoTmax As System.Windows.Forms.ComboBox
    Friend WithEvents Label528 As System.Windows.Forms.Label
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAzioneTmax As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSTmax As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTestoSMSTmax As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextTmax As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAlarmValueTempMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableTempMIN As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxAllarmeTempMIN As EasyMyALARM.DratefenGroupBox
    Friend WithEvents LabelSecondiTmin As System.Windows.Forms.Label
    Friend WithEvents LabelComandoTmin As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiTmin As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoTmin As System.Windows.Forms.ComboBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxInviaSMSTmin As System.Windows.Forms.CheckBox
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextTmin As System.Windows.Forms.TextBox
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAlarmValueTempMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAzioneTmin As System.Windows.Forms.CheckBox
    Friend WithEvents DratefenGroupBox12 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRedirezioneSMS As System.Windows.Forms.ComboBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAllarmeIncr1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxTempoIncrementoIN1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmIncr1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownSoglia1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaIncrementoIN1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAllarmeIncr4 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxTempoIncrementoIN4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmIncr4 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownSoglia4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaIncrementoIN4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxAllarmeIncr3 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxTempoIncrementoIN3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmIncr3 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownSoglia3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaIncrementoIN3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label348 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox5 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxAbilitaTimer1 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxCfgTimer1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents ComboBoxTipoTimer1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiTimer1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoTimer1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSecondiTimer1 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMinuti1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents NumericUpDownTimerMinuti1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMensile1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents NumericUpDownMinutiTimerMensile1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerMensile1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents Label352 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGiornoTimerMensile1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerSettimanale1 As EasyMyALARM.DratefenGroupBox
    Friend WithEvents Label350 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMinutiTimerSettimanale1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerSettimanale1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLunTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDomTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSabTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVenTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGioTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMerTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMarTimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaTimer2 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxCfgTimer2 As Controlli.DratefenGroupBox
    Friend WithEvents ComboBoxTipoTimer2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiTimer2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoTimer2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeconditimer2 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMinuti2 As Controlli.DratefenGroupBox
    Friend WithEvents NumericUpDownTimerMinuti2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMensile2 As Controlli.DratefenGroupBox
    Friend WithEvents NumericUpDownMinutiTimerMensile2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerMensile2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGiornoTimerMensile2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerSettimanale2 As Controlli.DratefenGroupBox
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMinutiTimerSettimanale2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerSettimanale2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLunTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDomTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSabTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVenTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGioTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMerTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMarTimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaTimer3 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxCfgTimer3 As Controlli.DratefenGroupBox
    Friend WithEvents ComboBoxTipoTimer3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiTimer3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoTimer3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeconditimer3 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMinuti3 As Controlli.DratefenGroupBox
    Friend WithEvents NumericUpDownTimerMinuti3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMensile3 As Controlli.DratefenGroupBox
    Friend WithEvents NumericUpDownMinutiTimerMensile3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerMensile3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGiornoTimerMensile3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerSettimanale3 As Controlli.DratefenGroupBox
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMinutiTimerSettimanale3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerSettimanale3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLunTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDomTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSabTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVenTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGioTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMerTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMarTimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAbilitaTimer4 As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxCfgTimer4 As DratefenGroupBox
    Friend WithEvents ComboBoxTipoTimer4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiTimer4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoTimer4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeconditimer4 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMinuti4 As DratefenGroupBox
    Friend WithEvents NumericUpDownTimerMinuti4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerMensile4 As DratefenGroupBox
    Friend WithEvents NumericUpDownMinutiTimerMensile4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerMensile4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGiornoTimerMensile4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxTimerSettimanale4 As DratefenGroupBox
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMinutiTimerSettimanale4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOreTimerSettimanale4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLunTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDomTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSabTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVenTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGioTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMerTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMarTimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxPesatura1 As EasyMyAlarm.DratefenGroupBox
    Friend WithEvents NumericUpDownPesoImpulsoCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents numUpDownDecimal1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents comboPesatura1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxPesatura2 As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents NumericUpDownPesoImpulsoCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents numUpDownDecimal2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents comboPesatura2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxPesatura3 As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents NumericUpDownPesoImpulsoCount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Label349 As System.Windows.Forms.Label
    Friend WithEvents numUpDownDecimal3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents comboPesatura3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxPesatura4 As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents NumericUpDownPesoImpulsoCount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents numUpDownDecimal4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents comboPesatura4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDurataSquillo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBoxDurataSquillo As Global.EasyMyALARM.DratefenGroupBox
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnEsportaRubrica As System.Windows.Forms.Button
    Friend WithEvents btnImportaRubrica As System.Windows.Forms.Button
    Friend WithEvents btnEsportaRubrica2 As System.Windows.Forms.Button
    Friend WithEvents btnImportaRubrica2 As System.Windows.Forms.Button
    Friend WithEvents LabelTestoSMS1R As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmTextIN1R As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiIN1R As System.Windows.Forms.Label
    Friend WithEvents LabelComandoDaEseguire1R As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiIN1R As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoIN1R As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableIN1R As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDelayIN1R As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelSMSAllarmeR As System.Windows.Forms.Label
    Friend WithEvents TextBoxAlarmVreteTextR As System.Windows.Forms.TextBox
    Friend WithEvents LabelSecondiBlackoutR As System.Windows.Forms.Label
    Friend WithEvents LabelComandoVreteR As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecondiVreteR As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxComandoBlackoutR As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAlarmEnableVreteR As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDelayVreteAlarmR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEseguiAzioneIN1R As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSIN1R As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEsegueAzioneVRete As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEsegueAzioneVReteR As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSVrete As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInviaSMSVreteR As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents pBar33 As System.Windows.Forms.ProgressBar
End Class

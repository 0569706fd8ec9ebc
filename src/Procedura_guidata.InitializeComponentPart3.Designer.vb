Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.TabPage0.Controls.Add(Me.Label123)
        Me.TabPage0.Name = "TabPage0"
        '
        'Label579
        '
        resources.ApplyResources(Me.Label579, "Label579")
        Me.Label579.ForeColor = System.Drawing.Color.Black
        Me.Label579.Name = "Label579"
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Label331
        '
        resources.ApplyResources(Me.Label331, "Label331")
        Me.Label331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label331.Name = "Label331"
        '
        'Label330
        '
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label330.Name = "Label330"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Name = "Label124"
        '
        'Label_version
        '
        resources.ApplyResources(Me.Label_version, "Label_version")
        Me.Label_version.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_version.Name = "Label_version"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Name = "Label123"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.Label322)
        Me.TabPage1.Controls.Add(Me.btnBootLoader)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.Label104)
        Me.TabPage1.Controls.Add(Me.Label102)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.btnOffline)
        Me.TabPage1.Controls.Add(Me.btnRicercaAut)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Name = "TabPage1"
        '
        'Label322
        '
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        Me.Label322.ForeColor = System.Drawing.Color.Black
        Me.Label322.Name = "Label322"
        '
        'btnBootLoader
        '
        Me.btnBootLoader.BackColor = System.Drawing.Color.Transparent
        Me.btnBootLoader.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.upd_fw4545
        resources.ApplyResources(Me.btnBootLoader, "btnBootLoader")
        Me.btnBootLoader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBootLoader.Name = "btnBootLoader"
        Me.btnBootLoader.UseVisualStyleBackColor = False
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Name = "Label53"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Name = "Label104"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Name = "Label102"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'btnOffline
        '
        Me.btnOffline.BackColor = System.Drawing.Color.Transparent
        Me.btnOffline.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.noconnetti454
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.UseVisualStyleBackColor = False
        '
        'btnRicercaAut
        '
        Me.btnRicercaAut.BackColor = System.Drawing.Color.Transparent
        Me.btnRicercaAut.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.connetti4545auto
        resources.ApplyResources(Me.btnRicercaAut, "btnRicercaAut")
        Me.btnRicercaAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaAut.Name = "btnRicercaAut"
        Me.btnRicercaAut.UseVisualStyleBackColor = False
        '
        'TabPage100
        '
        Me.TabPage100.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage100, "TabPage100")
        Me.TabPage100.Controls.Add(Me.Label107)
        Me.TabPage100.Controls.Add(Me.Label106)
        Me.TabPage100.Controls.Add(Me.btnStopRicAut)
        Me.TabPage100.Controls.Add(Me.pBarRicercaAut)
        Me.TabPage100.ForeColor = System.Drawing.Color.Black
        Me.TabPage100.Name = "TabPage100"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Name = "Label107"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Name = "Label106"
        '
        'btnStopRicAut
        '
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
        Me.btnStopRicAut.Name = "btnStopRicAut"
        Me.btnStopRicAut.UseVisualStyleBackColor = False
        '
        'pBarRicercaAut
        '
        Me.pBarRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarRicercaAut, "pBarRicercaAut")
        Me.pBarRicercaAut.Name = "pBarRicercaAut"
        Me.pBarRicercaAut.Value = 50
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Controls.Add(Me.Label125)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.btnTestCfg)
        Me.TabPage6.Controls.Add(Me.btnModCfg)
        Me.TabPage6.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage6.ForeColor = System.Drawing.Color.Black
        Me.TabPage6.Name = "TabPage6"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Name = "Label36"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'btnTestCfg
        '
        Me.btnTestCfg.BackColor = System.Drawing.SystemColors.Control
        Me.btnTestCfg.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.test_cfg4545
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        '
        'btnModCfg
        '
        Me.btnModCfg.BackColor = System.Drawing.SystemColors.Control
        Me.btnModCfg.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.leggi4545
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.BackColor = System.Drawing.SystemColors.Control
        Me.btnNuovaCfg.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.Nuovo4545
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Controls.Add(Me.Label100)
        Me.TabPage7.Controls.Add(Me.Label35)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.pBar2)
        Me.TabPage7.Controls.Add(Me.btnLoadStrum)
        Me.TabPage7.Controls.Add(Me.btnLoadFile)
        Me.TabPage7.ForeColor = System.Drawing.Color.Black
        Me.TabPage7.Name = "TabPage7"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Name = "Label34"
        '
        'pBar2
        '
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        '
        'btnLoadStrum
        '
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.leggi4545
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.apri4545
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Controls.Add(Me.Label101)
        Me.TabPage8.Controls.Add(Me.Label37)
        Me.TabPage8.Controls.Add(Me.Label5)
        Me.TabPage8.Controls.Add(Me.pBar3)
        Me.TabPage8.Controls.Add(Me.btnSendStrum)
        Me.TabPage8.Controls.Add(Me.btnChangeCfg)
        Me.TabPage8.ForeColor = System.Drawing.Color.Black
        Me.TabPage8.Name = "TabPage8"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'pBar3
        '
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        '
        'btnSendStrum
        '
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendStrum.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.leggi4545
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnChangeCfg.BackgroundImage = Global.EasyMyALARM.My.Resources.Resources.edit_cfg
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox11)
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox16)
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox15)
        Me.TabPage9.Controls.Add(Me.DratefenGroupBox14)
        Me.TabPage9.Controls.Add(Me.gbTestConf1)
        Me.TabPage9.Controls.Add(Me.Label113)
        Me.TabPage9.Controls.Add(Me.pBarReading)
        Me.TabPage9.ForeColor = System.Drawing.Color.Black
        Me.TabPage9.Name = "TabPage9"
        '
        'DratefenGroupBox11
        '
        Me.DratefenGroupBox11.Controls.Add(Me.Label224)
        Me.DratefenGroupBox11.Controls.Add(Me.Label222)
        Me.DratefenGroupBox11.Controls.Add(Me.txtOraTest)
        Me.DratefenGroupBox11.Controls.Add(Me.txtDataTest)
        Me.DratefenGroupBox11.Controls.Add(Me.btnSetPcTime)
        Me.DratefenGroupBox11.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox11, "DratefenGroupBox11")
        Me.DratefenGroupBox11.Name = "DratefenGroupBox11"
        Me.DratefenGroupBox11.TabStop = False
        '
        'Label224
        '
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Name = "Label224"
        '
        'Label222
        '
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.Name = "Label222"
        '
        'txtOraTest
        '
        resources.ApplyResources(Me.txtOraTest, "txtOraTest")
        Me.txtOraTest.Name = "txtOraTest"
        Me.txtOraTest.ReadOnly = True
        '
        'txtDataTest
        '
        resources.ApplyResources(Me.txtDataTest, "txtDataTest")
        Me.txtDataTest.Name = "txtDataTest"
        Me.txtDataTest.ReadOnly = True
        '
        'btnSetPcTime
        '
        Me.btnSetPcTime.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnSetPcTime, "btnSetPcTime")
        Me.btnSetPcTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetPcTime.ForeColor = System.Drawing.Color.Black
        Me.btnSetPcTime.Name = "btnSetPcTime"
        Me.btnSetPcTime.UseVisualStyleBackColor = False
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.Controls.Add(Me.Label320)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxLedSMSRINGErr)
        Me.DratefenGroupBox4.Controls.Add(Me.Label319)
        Me.DratefenGroupBox4.Controls.Add(Me.Label318)
        Me.DratefenGroupBox4.Controls.Add(Me.Label317)
        Me.DratefenGroupBox4.Controls.Add(Me.Label316)
        Me.DratefenGroupBox4.Controls.Add(Me.Label252)
        Me.DratefenGroupBox4.Controls.Add(Me.Label216)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxNoGSM)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxSim)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxLedRing)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxLedCredit)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxLedRegistrazione)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxLedSMS)
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'Label320
        '
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.ForeColor = System.Drawing.Color.Black
        Me.Label320.Name = "Label320"
        '
        'PictureBoxLedSMSRINGErr
        '
        resources.ApplyResources(Me.PictureBoxLedSMSRINGErr, "PictureBoxLedSMSRINGErr")
        Me.PictureBoxLedSMSRINGErr.Name = "PictureBoxLedSMSRINGErr"
        Me.PictureBoxLedSMSRINGErr.TabStop = False
        '
        'Label319
        '
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.ForeColor = System.Drawing.Color.Black
        Me.Label319.Name = "Label319"
        '
        'Label318
        '
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.ForeColor = System.Drawing.Color.Black
        Me.Label318.Name = "Label318"
        '
        'Label317
        '
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.ForeColor = System.Drawing.Color.Black
        Me.Label317.Name = "Label317"
        '
        'Label316
        '
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.ForeColor = System.Drawing.Color.Black
        Me.Label316.Name = "Label316"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.ForeColor = System.Drawing.Color.Black
        Me.Label252.Name = "Label252"
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Name = "Label216"
        '
        'PictureBoxNoGSM
        '
        resources.ApplyResources(Me.PictureBoxNoGSM, "PictureBoxNoGSM")
        Me.PictureBoxNoGSM.Name = "PictureBoxNoGSM"
        Me.PictureBoxNoGSM.TabStop = False
        '
        'PictureBoxSim
        '
        resources.ApplyResources(Me.PictureBoxSim, "PictureBoxSim")
        Me.PictureBoxSim.Name = "PictureBoxSim"
        Me.PictureBoxSim.TabStop = False
        '
        'PictureBoxLedRing
        '
        resources.ApplyResources(Me.PictureBoxLedRing, "PictureBoxLedRing")
        Me.PictureBoxLedRing.Name = "PictureBoxLedRing"
        Me.PictureBoxLedRing.TabStop = False
        '
        'PictureBoxLedCredit
        '
        resources.ApplyResources(Me.PictureBoxLedCredit, "PictureBoxLedCredit")
        Me.PictureBoxLedCredit.Name = "PictureBoxLedCredit"
        Me.PictureBoxLedCredit.TabStop = False
        '
        'PictureBoxLedRegistrazione
        '
        resources.ApplyResources(Me.PictureBoxLedRegistrazione, "PictureBoxLedRegistrazione")
        Me.PictureBoxLedRegistrazione.Name = "PictureBoxLedRegistrazione"
        Me.PictureBoxLedRegistrazione.TabStop = False
        '
        'PictureBoxLedSMS
        '
        resources.ApplyResources(Me.PictureBoxLedSMS, "PictureBoxLedSMS")
        Me.PictureBoxLedSMS.Name = "PictureBoxLedSMS"
        Me.PictureBoxLedSMS.TabStop = False
        '
        'DratefenGroupBox3
        '
        Me.DratefenGroupBox3.Controls.Add(Me.TextBoxPassword)
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        '
        'TextBoxPassword
        '
        resources.ApplyResources(Me.TextBoxPassword, "TextBoxPassword")
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.ReadOnly = True
        '
        'DratefenGroupBox1
        '
        Me.DratefenGroupBox1.Controls.Add(Me.Label251)
        Me.DratefenGroupBox1.Controls.Add(Me.Label250)
        Me.DratefenGroupBox1.Controls.Add(Me.ProgressBarSignal)
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        '
        'Label251
        '
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.ForeColor = System.Drawing.Color.Black
        Me.Label251.Name = "Label251"
        '
        'Label250
        '
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.ForeColor = System.Drawing.Color.Black
        Me.Label250.Name = "Label250"
        '
        'ProgressBarSignal
        '
        Me.ProgressBarSignal.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.ProgressBarSignal, "ProgressBarSignal")
        Me.ProgressBarSignal.Maximum = 7
        Me.ProgressBarSignal.Name = "ProgressBarSignal"
        Me.ProgressBarSignal.Value = 7
        '
        'DratefenGroupBox16
        '
        Me.DratefenGroupBox16.Controls.Add(Me.ButtonOpenCloseOUT1)
        Me.DratefenGroupBox16.Controls.Add(Me.Label80)
        Me.DratefenGroupBox16.Controls.Add(Me.TextBoxOUT1)
        resources.ApplyResources(Me.DratefenGroupBox16, "DratefenGroupBox16")
        Me.DratefenGroupBox16.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox16.Name = "DratefenGroupBox16"
        Me.DratefenGroupBox16.TabStop = False
        '
        'ButtonOpenCloseOUT1
        '
        Me.ButtonOpenCloseOUT1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ButtonOpenCloseOUT1, "ButtonOpenCloseOUT1")
        Me.ButtonOpenCloseOUT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOpenCloseOUT1.ForeColor = System.Drawing.Color.Black
        Me.ButtonOpenCloseOUT1.Name = "ButtonOpenCloseOUT1"
        Me.ButtonOpenCloseOUT1.UseVisualStyleBackColor = False
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Name = "Label80"
        '
        'TextBoxOUT1
        '
        resources.ApplyResources(Me.TextBoxOUT1, "TextBoxOUT1")
        Me.TextBoxOUT1.Name = "TextBoxOUT1"
        Me.TextBoxOUT1.ReadOnly = True
        '
        'DratefenGroupBox15
        '
        Me.DratefenGroupBox15.Controls.Add(Me.Button16)
        Me.DratefenGroupBox15.Controls.Add(Me.Label65)
        Me.DratefenGroupBox15.Controls.Add(Me.TextBoxTot1)
        Me.DratefenGroupBox15.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox15, "DratefenGroupBox15")
        Me.DratefenGroupBox15.Name = "DratefenGroupBox15"
        Me.DratefenGroupBox15.TabStop = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Name = "Label65"
        '
        'TextBoxTot1
        '
        resources.ApplyResources(Me.TextBoxTot1, "TextBoxTot1")
        Me.TextBoxTot1.Name = "TextBoxTot1"
        Me.TextBoxTot1.ReadOnly = True
        '
        'DratefenGroupBox14
        '
        Me.DratefenGroupBox14.Controls.Add(Me.ButtonResetCount1)
        Me.DratefenGroupBox14.Controls.Add(Me.Label48)
        Me.DratefenGroupBox14.Controls.Add(Me.TextBoxCount1)
        resources.ApplyResources(Me.DratefenGroupBox14, "DratefenGroupBox14")
        Me.DratefenGroupBox14.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox14.Name = "DratefenGroupBox14"
        Me.DratefenGroupBox14.TabStop = False
        '
        'ButtonResetCount1
        '
        Me.ButtonResetCount1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ButtonResetCount1, "ButtonResetCount1")
        Me.ButtonResetCount1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonResetCount1.ForeColor = System.Drawing.Color.Black
        Me.ButtonResetCount1.Name = "ButtonResetCount1"
        Me.ButtonResetCount1.UseVisualStyleBackColor = False
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Name = "Label48"
        '
        'TextBoxCount1
        '
        resources.ApplyResources(Me.TextBoxCount1, "TextBoxCount1")
        Me.TextBoxCount1.Name = "TextBoxCount1"
        Me.TextBoxCount1.ReadOnly = True
        '
        'gbTestConf1
        '
        Me.gbTestConf1.Controls.Add(Me.Label3)
        Me.gbTestConf1.Controls.Add(Me.TextBoxIN1)
        resources.ApplyResources(Me.gbTestConf1, "gbTestConf1")
        Me.gbTestConf1.ForeColor = System.Drawing.Color.Black
        Me.gbTestConf1.Name = "gbTestConf1"
        Me.gbTestConf1.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'TextBoxIN1
        '
        resources.ApplyResources(Me.TextBoxIN1, "TextBoxIN1")
        Me.TextBoxIN1.Name = "TextBoxIN1"
        Me.TextBoxIN1.ReadOnly = True
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Name = "Label113"
        '
        'pBarReading
        '
        Me.pBarReading.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 50
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Controls.Add(Me.TextBoxLabelSoglia)
        Me.TabPage10.Controls.Add(Me.LabelSoglia)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelVrete)
        Me.TabPage10.Controls.Add(Me.Label308)
        Me.TabPage10.Controls.Add(Me.Label214)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelTot1)
        Me.TabPage10.Controls.Add(Me.Label196)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelCount1)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelOUT1)
        Me.TabPage10.Controls.Add(Me.Label288)
        Me.TabPage10.Controls.Add(Me.Label298)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelIN1)
        Me.TabPage10.Controls.Add(Me.Label219)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelDisable)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelEnable)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelOpen)
        Me.TabPage10.Controls.Add(Me.TextBoxLabelClose)
        Me.TabPage10.Controls.Add(Me.Label283)
        Me.TabPage10.Controls.Add(Me.Label284)
        Me.TabPage10.Controls.Add(Me.Label282)
        Me.TabPage10.Controls.Add(Me.Label281)
        Me.TabPage10.Controls.Add(Me.Label116)
        Me.TabPage10.Name = "TabPage10"
        '
        'TextBoxLabelSoglia
        '
        resources.ApplyResources(Me.TextBoxLabelSoglia, "TextBoxLabelSoglia")
        Me.TextBoxLabelSoglia.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelSoglia.Name = "TextBoxLabelSoglia"
        '
        'LabelSoglia
        '
        resources.ApplyResources(Me.LabelSoglia, "LabelSoglia")
        Me.LabelSoglia.ForeColor = System.Drawing.Color.Black
        Me.LabelSoglia.Name = "LabelSoglia"
        '
        'TextBoxLabelVrete
        '
        resources.ApplyResources(Me.TextBoxLabelVrete, "TextBoxLabelVrete")
        Me.TextBoxLabelVrete.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelVrete.Name = "TextBoxLabelVrete"
        '
        'Label308
        '
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.ForeColor = System.Drawing.Color.Black
        Me.Label308.Name = "Label308"
        '
        'Label214
        '
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.Name = "Label214"
        '
        'TextBoxLabelTot1
        '
        resources.ApplyResources(Me.TextBoxLabelTot1, "TextBoxLabelTot1")
        Me.TextBoxLabelTot1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelTot1.Name = "TextBoxLabelTot1"
        '
        'Label196
        '
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Name = "Label196"
        '
        'TextBoxLabelCount1
        '
        resources.ApplyResources(Me.TextBoxLabelCount1, "TextBoxLabelCount1")
        Me.TextBoxLabelCount1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelCount1.Name = "TextBoxLabelCount1"
        '
        'TextBoxLabelOUT1
        '
        resources.ApplyResources(Me.TextBoxLabelOUT1, "TextBoxLabelOUT1")
        Me.TextBoxLabelOUT1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelOUT1.Name = "TextBoxLabelOUT1"
        '
        'Label288
        '
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Name = "Label288"
        '
        'Label298
        '
        resources.ApplyResources(Me.Label298, "Label298")
        Me.Label298.ForeColor = System.Drawing.Color.Black
        Me.Label298.Name = "Label298"
        '
        'TextBoxLabelIN1
        '
        resources.ApplyResources(Me.TextBoxLabelIN1, "TextBoxLabelIN1")
        Me.TextBoxLabelIN1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelIN1.Name = "TextBoxLabelIN1"
        '
        'Label219
        '
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Name = "Label219"
        '
        'TextBoxLabelDisable
        '
        resources.ApplyResources(Me.TextBoxLabelDisable, "TextBoxLabelDisable")
        Me.TextBoxLabelDisable.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelDisable.Name = "TextBoxLabelDisable"
        '
        'TextBoxLabelEnable
        '
        resources.ApplyResources(Me.TextBoxLabelEnable, "TextBoxLabelEnable")
        Me.TextBoxLabelEnable.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelEnable.Name = "TextBoxLabelEnable"
        '
        'TextBoxLabelOpen
        '
        resources.ApplyResources(Me.TextBoxLabelOpen, "TextBoxLabelOpen")
        Me.TextBoxLabelOpen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelOpen.Name = "TextBoxLabelOpen"
        '
        'TextBoxLabelClose
        '
        resources.ApplyResources(Me.TextBoxLabelClose, "TextBoxLabelClose")
        Me.TextBoxLabelClose.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLabelClose.Name = "TextBoxLabelClose"
        '
        'Label283
        '
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.ForeColor = System.Drawing.Color.Black
        Me.Label283.Name = "Label283"
        '
        'Label284
        '
        resources.ApplyResources(Me.Label284, "Label284")
        Me.Label284.ForeColor = System.Drawing.Color.Black
        Me.Label284.Name = "Label284"
        '
        'Label282
        '
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.ForeColor = System.Drawing.Color.Black
        Me.Label282.Name = "Label282"
        '
        'Label281
        '
        resources.ApplyResources(Me.Label281, "Label281")
        Me.Label281.ForeColor = System.Drawing.Color.Black
        Me.Label281.Name = "Label281"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Name = "Label116"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.ComboBoxTipoSIM)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.GroupBoxIngresso1)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Name = "TabPage2"
        '
        'ComboBoxTipoSIM
        '
        Me.ComboBoxTipoSIM.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoSIM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoSIM, "ComboBoxTipoSIM")
        Me.ComboBoxTipoSIM.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoSIM.FormattingEnabled = True
        Me.ComboBoxTipoSIM.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoSIM.Items"), resources.GetString("ComboBoxTipoSIM.Items1")})
        Me.ComboBoxTipoSIM.Name = "ComboBoxTipoSIM"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Name = "Label67"
        '
        'GroupBoxIngresso1
        '
        Me.GroupBoxIngresso1.Controls.Add(Me.ComboBoxOperatore)
        Me.GroupBoxIngresso1.Controls.Add(Me.TextBoxNRCentroServizi)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label198)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label89)
        Me.GroupBoxIngresso1.Controls.Add(Me.DratefenGroupBoxAltroOperatore)
        Me.GroupBoxIngresso1.Controls.Add(Me.DratefenGroupBoxPINCode)
        Me.GroupBoxIngresso1.Controls.Add(Me.ComboBoxPin)
        Me.GroupBoxIngresso1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBoxIngresso1, "GroupBoxIngresso1")
        Me.GroupBoxIngresso1.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxIngresso1.Name = "GroupBoxIngresso1"
        Me.GroupBoxIngresso1.TabStop = False
        '
        'ComboBoxOperatore
        '
        Me.ComboBoxOperatore.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxOperatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxOperatore, "ComboBoxOperatore")
        Me.ComboBoxOperatore.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxOperatore.FormattingEnabled = True
        Me.ComboBoxOperatore.Items.AddRange(New Object() {resources.GetString("ComboBoxOperatore.Items"), resources.GetString("ComboBoxOperatore.Items1"), resources.GetString("ComboBoxOperatore.Items2"), resources.GetString("ComboBoxOperatore.Items3")})
        Me.ComboBoxOperatore.Name = "ComboBoxOperatore"
        '
        'TextBoxNRCentroServizi
        '
        resources.ApplyResources(Me.TextBoxNRCentroServizi, "TextBoxNRCentroServizi")
        Me.TextBoxNRCentroServizi.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNRCentroServizi.Name = "TextBoxNRCentroServizi"
        '
        'Label198
        '
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Name = "Label198"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Name = "Label89"
        '
        'DratefenGroupBoxAltroOperatore
        '
        Me.DratefenGroupBoxAltroOperatore.Controls.Add(Me.DratefenGroupBoxTestoSMSCredito)
        Me.DratefenGroupBoxAltroOperatore.Controls.Add(Me.ComboBoxCreditMode)
        Me.DratefenGroupBoxAltroOperatore.Controls.Add(Me.Label99)
        Me.DratefenGroupBoxAltroOperatore.Controls.Add(Me.Label59)
        Me.DratefenGroupBoxAltroOperatore.Controls.Add(Me.TextBoxNRCredito)
        Me.DratefenGroupBoxAltroOperatore.Controls.Add(Me.Label63)
        resources.ApplyResources(Me.DratefenGroupBoxAltroOperatore, "DratefenGroupBoxAltroOperatore")
        Me.DratefenGroupBoxAltroOperatore.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxAltroOperatore.Name = "DratefenGroupBoxAltroOperatore"
        Me.DratefenGroupBoxAltroOperatore.TabStop = False
        '
        'DratefenGroupBoxTestoSMSCredito
        '
        Me.DratefenGroupBoxTestoSMSCredito.Controls.Add(Me.TextBoxSMSCreditText)
        Me.DratefenGroupBoxTestoSMSCredito.Controls.Add(Me.Label85)
        Me.DratefenGroupBoxTestoSMSCredito.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxTestoSMSCredito, "DratefenGroupBoxTestoSMSCredito")
        Me.DratefenGroupBoxTestoSMSCredito.Name = "DratefenGroupBoxTestoSMSCredito"
        Me.DratefenGroupBoxTestoSMSCredito.TabStop = False
        '
        'TextBoxSMSCreditText
        '
        resources.ApplyResources(Me.TextBoxSMSCreditText, "TextBoxSMSCreditText")
        Me.TextBoxSMSCreditText.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSMSCreditText.Name = "TextBoxSMSCreditText"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Name = "Label85"
        '
        'ComboBoxCreditMode
        '
        Me.ComboBoxCreditMode.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCreditMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCreditMode, "ComboBoxCreditMode")
        Me.ComboBoxCreditMode.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCreditMode.FormattingEnabled = True
        Me.ComboBoxCreditMode.Items.AddRange(New Object() {resources.GetString("ComboBoxCreditMode.Items"), resources.GetString("ComboBoxCreditMode.Items1")})
        Me.ComboBoxCreditMode.Name = "ComboBoxCreditMode"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Name = "Label99"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        '
        'TextBoxNRCredito
        '
        resources.ApplyResources(Me.TextBoxNRCredito, "TextBoxNRCredito")
        Me.TextBoxNRCredito.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNRCredito.Name = "TextBoxNRCredito"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Name = "Label63"
        '
        'DratefenGroupBoxPINCode
        '
        Me.DratefenGroupBoxPINCode.Controls.Add(Me.TextBoxPinCode)
        Me.DratefenGroupBoxPINCode.Controls.Add(Me.Label56)
        resources.ApplyResources(Me.DratefenGroupBoxPINCode, "DratefenGroupBoxPINCode")
        Me.DratefenGroupBoxPINCode.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxPINCode.Name = "DratefenGroupBoxPINCode"
        Me.DratefenGroupBoxPINCode.TabStop = False
        '
        'TextBoxPinCode
        '
        resources.ApplyResources(Me.TextBoxPinCode, "TextBoxPinCode")
        Me.TextBoxPinCode.ForeColor = System.Drawing.Color.Black
        Me.TextBoxPinCode.Name = "TextBoxPinCode"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Name = "Label56"
        '
        'ComboBoxPin
        '
        Me.ComboBoxPin.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPin, "ComboBoxPin")
        Me.ComboBoxPin.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPin.FormattingEnabled = True
        Me.ComboBoxPin.Items.AddRange(New Object() {resources.GetString("ComboBoxPin.Items"), resources.GetString("ComboBoxPin.Items1")})
        Me.ComboBoxPin.Name = "ComboBoxPin"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.TextBoxCodiceInternazionale)
        Me.TabPage3.Controls.Add(Me.Label314)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.ComboBoxNazioneSim)
        Me.TabPage3.Controls.Add(Me.Label86)
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox7)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.ForeColor = System.Drawing.Color.Transparent
        Me.TabPage3.Name = "TabPage3"
        '
        'TextBoxCodiceInternazionale
        '
        Me.TextBoxCodiceInternazionale.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TextBoxCodiceInternazionale, "TextBoxCodiceInternazionale")
        Me.TextBoxCodiceInternazionale.ForeColor = System.Drawing.Color.Black
        Me.TextBoxCodiceInternazionale.Name = "TextBoxCodiceInternazionale"
        Me.TextBoxCodiceInternazionale.ReadOnly = True
        '
        'Label314
        '
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.ForeColor = System.Drawing.Color.Black
        Me.Label314.Name = "Label314"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'ComboBoxNazioneSim
        '
        Me.ComboBoxNazioneSim.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNazioneSim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxNazioneSim, "ComboBoxNazioneSim")
        Me.ComboBoxNazioneSim.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNazioneSim.FormattingEnabled = True
        Me.ComboBoxNazioneSim.Name = "ComboBoxNazioneSim"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Name = "Label86"
        '
        'DratefenGroupBox7
        '
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxAbilitaNUMIN5)
        Me.DratefenGroupBox7.Controls.Add(Me.Label167)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxAbilitaNUMIN4)
        Me.DratefenGroupBox7.Controls.Add(Me.Label164)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxAbilitaNUMIN3)
        Me.DratefenGroupBox7.Controls.Add(Me.Label165)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxAbilitaNUMIN2)
        Me.DratefenGroupBox7.Controls.Add(Me.Label105)
        Me.DratefenGroupBox7.Controls.Add(Me.Label163)
        Me.DratefenGroupBox7.Controls.Add(Me.TextBoxNUMIN1)
        Me.DratefenGroupBox7.Controls.Add(Me.TextBoxNUMIN5)
        Me.DratefenGroupBox7.Controls.Add(Me.Label152)
        Me.DratefenGroupBox7.Controls.Add(Me.TextBoxNUMIN4)
        Me.DratefenGroupBox7.Controls.Add(Me.Label153)
        Me.DratefenGroupBox7.Controls.Add(Me.TextBoxNUMIN3)
        Me.DratefenGroupBox7.Controls.Add(Me.Label137)
        Me.DratefenGroupBox7.Controls.Add(Me.TextBoxNUMIN2)
        Me.DratefenGroupBox7.Controls.Add(Me.Label136)
        Me.DratefenGroupBox7.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox7, "DratefenGroupBox7")
        Me.DratefenGroupBox7.Name = "DratefenGroupBox7"
        Me.DratefenGroupBox7.TabStop = False
        '
        'ComboBoxAbilitaNUMIN5
        '
        Me.ComboBoxAbilitaNUMIN5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMIN5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMIN5, "ComboBoxAbilitaNUMIN5")
        Me.ComboBoxAbilitaNUMIN5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMIN5.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMIN5.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMIN5.Items"), resources.GetString("ComboBoxAbilitaNUMIN5.Items1")})
        Me.ComboBoxAbilitaNUMIN5.Name = "ComboBoxAbilitaNUMIN5"
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Name = "Label167"
        '
        'ComboBoxAbilitaNUMIN4
        '
        Me.ComboBoxAbilitaNUMIN4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMIN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMIN4, "ComboBoxAbilitaNUMIN4")
        Me.ComboBoxAbilitaNUMIN4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMIN4.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMIN4.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMIN4.Items"), resources.GetString("ComboBoxAbilitaNUMIN4.Items1")})
        Me.ComboBoxAbilitaNUMIN4.Name = "ComboBoxAbilitaNUMIN4"
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Name = "Label164"
        '
        'ComboBoxAbilitaNUMIN3
        '
        Me.ComboBoxAbilitaNUMIN3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMIN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMIN3, "ComboBoxAbilitaNUMIN3")
        Me.ComboBoxAbilitaNUMIN3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMIN3.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMIN3.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMIN3.Items"), resources.GetString("ComboBoxAbilitaNUMIN3.Items1")})
        Me.ComboBoxAbilitaNUMIN3.Name = "ComboBoxAbilitaNUMIN3"
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Name = "Label165"
        '
        'ComboBoxAbilitaNUMIN2
        '
        Me.ComboBoxAbilitaNUMIN2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMIN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMIN2, "ComboBoxAbilitaNUMIN2")
        Me.ComboBoxAbilitaNUMIN2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMIN2.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMIN2.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMIN2.Items"), resources.GetString("ComboBoxAbilitaNUMIN2.Items1")})
        Me.ComboBoxAbilitaNUMIN2.Name = "ComboBoxAbilitaNUMIN2"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Name = "Label105"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Name = "Label163"
        '
        'TextBoxNUMIN1
        '
        resources.ApplyResources(Me.TextBoxNUMIN1, "TextBoxNUMIN1")
        Me.TextBoxNUMIN1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMIN1.Name = "TextBoxNUMIN1"
        '
        'TextBoxNUMIN5
        '
        resources.ApplyResources(Me.TextBoxNUMIN5, "TextBoxNUMIN5")
        Me.TextBoxNUMIN5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMIN5.Name = "TextBoxNUMIN5"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Name = "Label152"
        '
        'TextBoxNUMIN4
        '
        resources.ApplyResources(Me.TextBoxNUMIN4, "TextBoxNUMIN4")
        Me.TextBoxNUMIN4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMIN4.Name = "TextBoxNUMIN4"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        '
        'TextBoxNUMIN3
        '
        resources.ApplyResources(Me.TextBoxNUMIN3, "TextBoxNUMIN3")
        Me.TextBoxNUMIN3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMIN3.Name = "TextBoxNUMIN3"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Name = "Label137"
        '
        'TextBoxNUMIN2
        '
        resources.ApplyResources(Me.TextBoxNUMIN2, "TextBoxNUMIN2")
        Me.TextBoxNUMIN2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMIN2.Name = "TextBoxNUMIN2"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Name = "Label136"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.Label154)
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox8)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Name = "Label154"
        '
        'DratefenGroupBox8
        '
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxAbilitaNUMOUT5)
        Me.DratefenGroupBox8.Controls.Add(Me.Label155)
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxAbilitaNUMOUT4)
        Me.DratefenGroupBox8.Controls.Add(Me.TextBoxNUMOUT1)
        Me.DratefenGroupBox8.Controls.Add(Me.Label188)
        Me.DratefenGroupBox8.Controls.Add(Me.Label74)
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxAbilitaNUMOUT3)
        Me.DratefenGroupBox8.Controls.Add(Me.Label190)
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxAbilitaNUMOUT2)
        Me.DratefenGroupBox8.Controls.Add(Me.Label191)
        Me.DratefenGroupBox8.Controls.Add(Me.TextBoxNUMOUT5)
        Me.DratefenGroupBox8.Controls.Add(Me.Label64)
        Me.DratefenGroupBox8.Controls.Add(Me.TextBoxNUMOUT4)
        Me.DratefenGroupBox8.Controls.Add(Me.Label70)
        Me.DratefenGroupBox8.Controls.Add(Me.TextBoxNUMOUT3)
        Me.DratefenGroupBox8.Controls.Add(Me.Label71)
        Me.DratefenGroupBox8.Controls.Add(Me.TextBoxNUMOUT2)
        Me.DratefenGroupBox8.Controls.Add(Me.Label72)
        Me.DratefenGroupBox8.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox8, "DratefenGroupBox8")
        Me.DratefenGroupBox8.Name = "DratefenGroupBox8"
        Me.DratefenGroupBox8.TabStop = False
        '
        'ComboBoxAbilitaNUMOUT5
        '
        Me.ComboBoxAbilitaNUMOUT5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMOUT5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMOUT5, "ComboBoxAbilitaNUMOUT5")
        Me.ComboBoxAbilitaNUMOUT5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMOUT5.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMOUT5.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMOUT5.Items"), resources.GetString("ComboBoxAbilitaNUMOUT5.Items1")})
        Me.ComboBoxAbilitaNUMOUT5.Name = "ComboBoxAbilitaNUMOUT5"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Name = "Label155"
        '
        'ComboBoxAbilitaNUMOUT4
        '
        Me.ComboBoxAbilitaNUMOUT4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMOUT4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMOUT4, "ComboBoxAbilitaNUMOUT4")
        Me.ComboBoxAbilitaNUMOUT4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMOUT4.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMOUT4.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMOUT4.Items"), resources.GetString("ComboBoxAbilitaNUMOUT4.Items1")})
        Me.ComboBoxAbilitaNUMOUT4.Name = "ComboBoxAbilitaNUMOUT4"
        '
        'TextBoxNUMOUT1
        '
        resources.ApplyResources(Me.TextBoxNUMOUT1, "TextBoxNUMOUT1")
        Me.TextBoxNUMOUT1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMOUT1.Name = "TextBoxNUMOUT1"
        '
        'Label188
        '
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Name = "Label188"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Name = "Label74"
        '
        'ComboBoxAbilitaNUMOUT3
        '
        Me.ComboBoxAbilitaNUMOUT3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMOUT3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMOUT3, "ComboBoxAbilitaNUMOUT3")
        Me.ComboBoxAbilitaNUMOUT3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMOUT3.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMOUT3.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMOUT3.Items"), resources.GetString("ComboBoxAbilitaNUMOUT3.Items1")})
        Me.ComboBoxAbilitaNUMOUT3.Name = "ComboBoxAbilitaNUMOUT3"
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Name = "Label190"
        '
        'ComboBoxAbilitaNUMOUT2
        '
        Me.ComboBoxAbilitaNUMOUT2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaNUMOUT2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaNUMOUT2, "ComboBoxAbilitaNUMOUT2")
        Me.ComboBoxAbilitaNUMOUT2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaNUMOUT2.FormattingEnabled = True
        Me.ComboBoxAbilitaNUMOUT2.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaNUMOUT2.Items"), resources.GetString("ComboBoxAbilitaNUMOUT2.Items1")})
        Me.ComboBoxAbilitaNUMOUT2.Name = "ComboBoxAbilitaNUMOUT2"
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Name = "Label191"
        '
        'TextBoxNUMOUT5
        '
        resources.ApplyResources(Me.TextBoxNUMOUT5, "TextBoxNUMOUT5")
        Me.TextBoxNUMOUT5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMOUT5.Name = "TextBoxNUMOUT5"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Name = "Label64"
        '
        'TextBoxNUMOUT4
        '
        resources.ApplyResources(Me.TextBoxNUMOUT4, "TextBoxNUMOUT4")
        Me.TextBoxNUMOUT4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMOUT4.Name = "TextBoxNUMOUT4"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Name = "Label70"
        '
        'TextBoxNUMOUT3
        '
        resources.ApplyResources(Me.TextBoxNUMOUT3, "TextBoxNUMOUT3")
        Me.TextBoxNUMOUT3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMOUT3.Name = "TextBoxNUMOUT3"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Name = "Label71"
        '
        'TextBoxNUMOUT2
        '
        resources.ApplyResources(Me.TextBoxNUMOUT2, "TextBoxNUMOUT2")
        Me.TextBoxNUMOUT2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxNUMOUT2.Name = "TextBoxNUMOUT2"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Name = "Label77"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Controls.Add(Me.Label73)
        Me.TabPage11.Controls.Add(Me.ComboBoxAlarmEnableIN1)
        Me.TabPage11.Controls.Add(Me.Label476)
        Me.TabPage11.Controls.Add(Me.DratefenGroupBoxAllarme1)
        Me.TabPage11.Name = "TabPage11"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Name = "Label73"
        '
        'ComboBoxAlarmEnableIN1
        '
        Me.ComboBoxAlarmEnableIN1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableIN1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableIN1, "ComboBoxAlarmEnableIN1")
        Me.ComboBoxAlarmEnableIN1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableIN1.FormattingEnabled = True
        Me.ComboBoxAlarmEnableIN1.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableIN1.Items"), resources.GetString("ComboBoxAlarmEnableIN1.Items1")})
        Me.ComboBoxAlarmEnableIN1.Name = "ComboBoxAlarmEnableIN1"
        '
        'Label476
        '
        resources.ApplyResources(Me.Label476, "Label476")
        Me.Label476.ForeColor = System.Drawing.Color.Black
        Me.Label476.Name = "Label476"
        '
        'DratefenGroupBoxAllarme1
        '
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label148)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label169)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.CheckBoxEseguiAzioneIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.CheckBoxInviaSMSIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.LabelTestoSMS1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.TextBoxAlarmTextIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.LabelSecondiIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.LabelComandoDaEseguire1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.TextBoxSecondiIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.ComboBoxComandoIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label2)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.ComboBoxAlarmEnableIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.NumericUpDownDelayIN1R)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label4)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label11)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.LabelSecondiIN1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.LabelComandoDaEseguire1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.TextBoxSecondiIN1)
    End Sub

End Class

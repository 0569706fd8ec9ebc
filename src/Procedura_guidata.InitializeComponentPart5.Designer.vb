Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        resources.ApplyResources(Me.Label494, "Label494")
        Me.Label494.ForeColor = System.Drawing.Color.Black
        Me.Label494.Name = "Label494"
        resources.ApplyResources(Me.Label495, "Label495")
        Me.Label495.ForeColor = System.Drawing.Color.Black
        Me.Label495.Name = "Label495"
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Controls.Add(Me.DratefenGroupBoxAlarmCount2)
        Me.TabPage35.Controls.Add(Me.ComboBoxAlarmEnableCount2)
        Me.TabPage35.Controls.Add(Me.Label133)
        Me.TabPage35.Controls.Add(Me.Label141)
        Me.TabPage35.Name = "TabPage35"
        '
        'DratefenGroupBoxAlarmCount2
        '
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.DratefenGroupBoxComandoCount2)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.DratefenGroupBoxSMSCount2)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.Label120)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.Label121)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.Label122)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.CheckBoxAzioneCount2)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.CheckBoxSMSCount2)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.NumericUpDownAlarmvalueCount2)
        Me.DratefenGroupBoxAlarmCount2.Controls.Add(Me.Label129)
        Me.DratefenGroupBoxAlarmCount2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAlarmCount2, "DratefenGroupBoxAlarmCount2")
        Me.DratefenGroupBoxAlarmCount2.Name = "DratefenGroupBoxAlarmCount2"
        Me.DratefenGroupBoxAlarmCount2.TabStop = False
        '
        'DratefenGroupBoxComandoCount2
        '
        Me.DratefenGroupBoxComandoCount2.Controls.Add(Me.ComboBoxComandoCount2)
        Me.DratefenGroupBoxComandoCount2.Controls.Add(Me.TextBoxSecondiCount2)
        Me.DratefenGroupBoxComandoCount2.Controls.Add(Me.LabelSecondiCount2)
        Me.DratefenGroupBoxComandoCount2.Controls.Add(Me.Label90)
        Me.DratefenGroupBoxComandoCount2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxComandoCount2, "DratefenGroupBoxComandoCount2")
        Me.DratefenGroupBoxComandoCount2.Name = "DratefenGroupBoxComandoCount2"
        Me.DratefenGroupBoxComandoCount2.TabStop = False
        '
        'ComboBoxComandoCount2
        '
        Me.ComboBoxComandoCount2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoCount2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoCount2, "ComboBoxComandoCount2")
        Me.ComboBoxComandoCount2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoCount2.FormattingEnabled = True
        Me.ComboBoxComandoCount2.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoCount2.Items"), resources.GetString("ComboBoxComandoCount2.Items1"), resources.GetString("ComboBoxComandoCount2.Items2"), resources.GetString("ComboBoxComandoCount2.Items3"), resources.GetString("ComboBoxComandoCount2.Items4"), resources.GetString("ComboBoxComandoCount2.Items5"), resources.GetString("ComboBoxComandoCount2.Items6"), resources.GetString("ComboBoxComandoCount2.Items7"), resources.GetString("ComboBoxComandoCount2.Items8"), resources.GetString("ComboBoxComandoCount2.Items9"), resources.GetString("ComboBoxComandoCount2.Items10"), resources.GetString("ComboBoxComandoCount2.Items11"), resources.GetString("ComboBoxComandoCount2.Items12"), resources.GetString("ComboBoxComandoCount2.Items13"), resources.GetString("ComboBoxComandoCount2.Items14"), resources.GetString("ComboBoxComandoCount2.Items15"), resources.GetString("ComboBoxComandoCount2.Items16"), resources.GetString("ComboBoxComandoCount2.Items17"), resources.GetString("ComboBoxComandoCount2.Items18"), resources.GetString("ComboBoxComandoCount2.Items19"), resources.GetString("ComboBoxComandoCount2.Items20"), resources.GetString("ComboBoxComandoCount2.Items21"), resources.GetString("ComboBoxComandoCount2.Items22"), resources.GetString("ComboBoxComandoCount2.Items23"), resources.GetString("ComboBoxComandoCount2.Items24"), resources.GetString("ComboBoxComandoCount2.Items25"), resources.GetString("ComboBoxComandoCount2.Items26"), resources.GetString("ComboBoxComandoCount2.Items27"), resources.GetString("ComboBoxComandoCount2.Items28"), resources.GetString("ComboBoxComandoCount2.Items29"), resources.GetString("ComboBoxComandoCount2.Items30"), resources.GetString("ComboBoxComandoCount2.Items31"), resources.GetString("ComboBoxComandoCount2.Items32"), resources.GetString("ComboBoxComandoCount2.Items33"), resources.GetString("ComboBoxComandoCount2.Items34"), resources.GetString("ComboBoxComandoCount2.Items35"), resources.GetString("ComboBoxComandoCount2.Items36"), resources.GetString("ComboBoxComandoCount2.Items37"), resources.GetString("ComboBoxComandoCount2.Items38")})
        Me.ComboBoxComandoCount2.Name = "ComboBoxComandoCount2"
        '
        'TextBoxSecondiCount2
        '
        Me.TextBoxSecondiCount2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiCount2, "TextBoxSecondiCount2")
        Me.TextBoxSecondiCount2.Name = "TextBoxSecondiCount2"
        Me.TextBoxSecondiCount2.ReadOnly = True
        '
        'LabelSecondiCount2
        '
        resources.ApplyResources(Me.LabelSecondiCount2, "LabelSecondiCount2")
        Me.LabelSecondiCount2.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiCount2.Name = "LabelSecondiCount2"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        '
        'DratefenGroupBoxSMSCount2
        '
        Me.DratefenGroupBoxSMSCount2.Controls.Add(Me.Label110)
        Me.DratefenGroupBoxSMSCount2.Controls.Add(Me.TextBoxAlarmTextCount2)
        Me.DratefenGroupBoxSMSCount2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSMSCount2, "DratefenGroupBoxSMSCount2")
        Me.DratefenGroupBoxSMSCount2.Name = "DratefenGroupBoxSMSCount2"
        Me.DratefenGroupBoxSMSCount2.TabStop = False
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        '
        'TextBoxAlarmTextCount2
        '
        resources.ApplyResources(Me.TextBoxAlarmTextCount2, "TextBoxAlarmTextCount2")
        Me.TextBoxAlarmTextCount2.Name = "TextBoxAlarmTextCount2"
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Name = "Label122"
        '
        'CheckBoxAzioneCount2
        '
        resources.ApplyResources(Me.CheckBoxAzioneCount2, "CheckBoxAzioneCount2")
        Me.CheckBoxAzioneCount2.Name = "CheckBoxAzioneCount2"
        Me.CheckBoxAzioneCount2.UseVisualStyleBackColor = True
        '
        'CheckBoxSMSCount2
        '
        resources.ApplyResources(Me.CheckBoxSMSCount2, "CheckBoxSMSCount2")
        Me.CheckBoxSMSCount2.Name = "CheckBoxSMSCount2"
        Me.CheckBoxSMSCount2.UseVisualStyleBackColor = True
        '
        'NumericUpDownAlarmvalueCount2
        '
        Me.NumericUpDownAlarmvalueCount2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownAlarmvalueCount2, "NumericUpDownAlarmvalueCount2")
        Me.NumericUpDownAlarmvalueCount2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmvalueCount2.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmvalueCount2.Name = "NumericUpDownAlarmvalueCount2"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Name = "Label129"
        '
        'ComboBoxAlarmEnableCount2
        '
        Me.ComboBoxAlarmEnableCount2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableCount2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableCount2, "ComboBoxAlarmEnableCount2")
        Me.ComboBoxAlarmEnableCount2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableCount2.FormattingEnabled = True
        Me.ComboBoxAlarmEnableCount2.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableCount2.Items"), resources.GetString("ComboBoxAlarmEnableCount2.Items1")})
        Me.ComboBoxAlarmEnableCount2.Name = "ComboBoxAlarmEnableCount2"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Name = "Label141"
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.Controls.Add(Me.DratefenGroupBoxAlarmCount3)
        Me.TabPage24.Controls.Add(Me.ComboBoxAlarmEnableCount3)
        Me.TabPage24.Controls.Add(Me.Label264)
        Me.TabPage24.Controls.Add(Me.Label266)
        Me.TabPage24.Name = "TabPage24"
        '
        'DratefenGroupBoxAlarmCount3
        '
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.DratefenGroupBoxComandoCount3)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.DratefenGroupBoxSMSCount3)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.Label185)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.Label239)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.Label257)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.CheckBoxAzioneCount3)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.CheckBoxSMSCount3)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.NumericUpDownAlarmvalueCount3)
        Me.DratefenGroupBoxAlarmCount3.Controls.Add(Me.Label263)
        Me.DratefenGroupBoxAlarmCount3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAlarmCount3, "DratefenGroupBoxAlarmCount3")
        Me.DratefenGroupBoxAlarmCount3.Name = "DratefenGroupBoxAlarmCount3"
        Me.DratefenGroupBoxAlarmCount3.TabStop = False
        '
        'DratefenGroupBoxComandoCount3
        '
        Me.DratefenGroupBoxComandoCount3.Controls.Add(Me.ComboBoxComandoCount3)
        Me.DratefenGroupBoxComandoCount3.Controls.Add(Me.TextBoxSecondiCount3)
        Me.DratefenGroupBoxComandoCount3.Controls.Add(Me.LabelSecondiCount3)
        Me.DratefenGroupBoxComandoCount3.Controls.Add(Me.Label144)
        Me.DratefenGroupBoxComandoCount3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxComandoCount3, "DratefenGroupBoxComandoCount3")
        Me.DratefenGroupBoxComandoCount3.Name = "DratefenGroupBoxComandoCount3"
        Me.DratefenGroupBoxComandoCount3.TabStop = False
        '
        'ComboBoxComandoCount3
        '
        Me.ComboBoxComandoCount3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoCount3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoCount3, "ComboBoxComandoCount3")
        Me.ComboBoxComandoCount3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoCount3.FormattingEnabled = True
        Me.ComboBoxComandoCount3.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoCount3.Items"), resources.GetString("ComboBoxComandoCount3.Items1"), resources.GetString("ComboBoxComandoCount3.Items2"), resources.GetString("ComboBoxComandoCount3.Items3"), resources.GetString("ComboBoxComandoCount3.Items4"), resources.GetString("ComboBoxComandoCount3.Items5"), resources.GetString("ComboBoxComandoCount3.Items6"), resources.GetString("ComboBoxComandoCount3.Items7"), resources.GetString("ComboBoxComandoCount3.Items8"), resources.GetString("ComboBoxComandoCount3.Items9"), resources.GetString("ComboBoxComandoCount3.Items10"), resources.GetString("ComboBoxComandoCount3.Items11"), resources.GetString("ComboBoxComandoCount3.Items12"), resources.GetString("ComboBoxComandoCount3.Items13"), resources.GetString("ComboBoxComandoCount3.Items14"), resources.GetString("ComboBoxComandoCount3.Items15"), resources.GetString("ComboBoxComandoCount3.Items16"), resources.GetString("ComboBoxComandoCount3.Items17"), resources.GetString("ComboBoxComandoCount3.Items18"), resources.GetString("ComboBoxComandoCount3.Items19"), resources.GetString("ComboBoxComandoCount3.Items20"), resources.GetString("ComboBoxComandoCount3.Items21"), resources.GetString("ComboBoxComandoCount3.Items22"), resources.GetString("ComboBoxComandoCount3.Items23"), resources.GetString("ComboBoxComandoCount3.Items24"), resources.GetString("ComboBoxComandoCount3.Items25"), resources.GetString("ComboBoxComandoCount3.Items26"), resources.GetString("ComboBoxComandoCount3.Items27"), resources.GetString("ComboBoxComandoCount3.Items28"), resources.GetString("ComboBoxComandoCount3.Items29"), resources.GetString("ComboBoxComandoCount3.Items30"), resources.GetString("ComboBoxComandoCount3.Items31"), resources.GetString("ComboBoxComandoCount3.Items32"), resources.GetString("ComboBoxComandoCount3.Items33"), resources.GetString("ComboBoxComandoCount3.Items34"), resources.GetString("ComboBoxComandoCount3.Items35"), resources.GetString("ComboBoxComandoCount3.Items36"), resources.GetString("ComboBoxComandoCount3.Items37"), resources.GetString("ComboBoxComandoCount3.Items38")})
        Me.ComboBoxComandoCount3.Name = "ComboBoxComandoCount3"
        '
        'TextBoxSecondiCount3
        '
        Me.TextBoxSecondiCount3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiCount3, "TextBoxSecondiCount3")
        Me.TextBoxSecondiCount3.Name = "TextBoxSecondiCount3"
        Me.TextBoxSecondiCount3.ReadOnly = True
        '
        'LabelSecondiCount3
        '
        resources.ApplyResources(Me.LabelSecondiCount3, "LabelSecondiCount3")
        Me.LabelSecondiCount3.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiCount3.Name = "LabelSecondiCount3"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        '
        'DratefenGroupBoxSMSCount3
        '
        Me.DratefenGroupBoxSMSCount3.Controls.Add(Me.Label168)
        Me.DratefenGroupBoxSMSCount3.Controls.Add(Me.TextBoxAlarmTextCount3)
        Me.DratefenGroupBoxSMSCount3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSMSCount3, "DratefenGroupBoxSMSCount3")
        Me.DratefenGroupBoxSMSCount3.Name = "DratefenGroupBoxSMSCount3"
        Me.DratefenGroupBoxSMSCount3.TabStop = False
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
        '
        'TextBoxAlarmTextCount3
        '
        resources.ApplyResources(Me.TextBoxAlarmTextCount3, "TextBoxAlarmTextCount3")
        Me.TextBoxAlarmTextCount3.Name = "TextBoxAlarmTextCount3"
        '
        'Label185
        '
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Name = "Label185"
        '
        'Label239
        '
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.ForeColor = System.Drawing.Color.White
        Me.Label239.Name = "Label239"
        '
        'Label257
        '
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.ForeColor = System.Drawing.Color.White
        Me.Label257.Name = "Label257"
        '
        'CheckBoxAzioneCount3
        '
        resources.ApplyResources(Me.CheckBoxAzioneCount3, "CheckBoxAzioneCount3")
        Me.CheckBoxAzioneCount3.Name = "CheckBoxAzioneCount3"
        Me.CheckBoxAzioneCount3.UseVisualStyleBackColor = True
        '
        'CheckBoxSMSCount3
        '
        resources.ApplyResources(Me.CheckBoxSMSCount3, "CheckBoxSMSCount3")
        Me.CheckBoxSMSCount3.Name = "CheckBoxSMSCount3"
        Me.CheckBoxSMSCount3.UseVisualStyleBackColor = True
        '
        'NumericUpDownAlarmvalueCount3
        '
        Me.NumericUpDownAlarmvalueCount3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownAlarmvalueCount3, "NumericUpDownAlarmvalueCount3")
        Me.NumericUpDownAlarmvalueCount3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmvalueCount3.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmvalueCount3.Name = "NumericUpDownAlarmvalueCount3"
        '
        'Label263
        '
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.ForeColor = System.Drawing.Color.White
        Me.Label263.Name = "Label263"
        '
        'ComboBoxAlarmEnableCount3
        '
        Me.ComboBoxAlarmEnableCount3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableCount3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableCount3, "ComboBoxAlarmEnableCount3")
        Me.ComboBoxAlarmEnableCount3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableCount3.FormattingEnabled = True
        Me.ComboBoxAlarmEnableCount3.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableCount3.Items"), resources.GetString("ComboBoxAlarmEnableCount3.Items1")})
        Me.ComboBoxAlarmEnableCount3.Name = "ComboBoxAlarmEnableCount3"
        '
        'Label264
        '
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.ForeColor = System.Drawing.Color.White
        Me.Label264.Name = "Label264"
        '
        'Label266
        '
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.ForeColor = System.Drawing.Color.White
        Me.Label266.Name = "Label266"
        '
        'TabPage38
        '
        Me.TabPage38.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage38, "TabPage38")
        Me.TabPage38.Controls.Add(Me.DratefenGroupBoxAlarmCount4)
        Me.TabPage38.Controls.Add(Me.ComboBoxAlarmEnableCount4)
        Me.TabPage38.Controls.Add(Me.Label277)
        Me.TabPage38.Controls.Add(Me.Label278)
        Me.TabPage38.Name = "TabPage38"
        '
        'DratefenGroupBoxAlarmCount4
        '
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.DratefenGroupBoxComandoCount4)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.DratefenGroupBoxSMSCount4)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.Label273)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.Label274)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.Label275)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.CheckBoxAzioneCount4)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.CheckBoxSMSCount4)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.NumericUpDownAlarmvalueCount4)
        Me.DratefenGroupBoxAlarmCount4.Controls.Add(Me.Label276)
        Me.DratefenGroupBoxAlarmCount4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAlarmCount4, "DratefenGroupBoxAlarmCount4")
        Me.DratefenGroupBoxAlarmCount4.Name = "DratefenGroupBoxAlarmCount4"
        Me.DratefenGroupBoxAlarmCount4.TabStop = False
        '
        'DratefenGroupBoxComandoCount4
        '
        Me.DratefenGroupBoxComandoCount4.Controls.Add(Me.ComboBoxComandoCount4)
        Me.DratefenGroupBoxComandoCount4.Controls.Add(Me.TextBoxSecondiCount4)
        Me.DratefenGroupBoxComandoCount4.Controls.Add(Me.LabelSecondiCount4)
        Me.DratefenGroupBoxComandoCount4.Controls.Add(Me.Label268)
        Me.DratefenGroupBoxComandoCount4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxComandoCount4, "DratefenGroupBoxComandoCount4")
        Me.DratefenGroupBoxComandoCount4.Name = "DratefenGroupBoxComandoCount4"
        Me.DratefenGroupBoxComandoCount4.TabStop = False
        '
        'ComboBoxComandoCount4
        '
        Me.ComboBoxComandoCount4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoCount4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoCount4, "ComboBoxComandoCount4")
        Me.ComboBoxComandoCount4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoCount4.FormattingEnabled = True
        Me.ComboBoxComandoCount4.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoCount4.Items"), resources.GetString("ComboBoxComandoCount4.Items1"), resources.GetString("ComboBoxComandoCount4.Items2"), resources.GetString("ComboBoxComandoCount4.Items3"), resources.GetString("ComboBoxComandoCount4.Items4"), resources.GetString("ComboBoxComandoCount4.Items5"), resources.GetString("ComboBoxComandoCount4.Items6"), resources.GetString("ComboBoxComandoCount4.Items7"), resources.GetString("ComboBoxComandoCount4.Items8"), resources.GetString("ComboBoxComandoCount4.Items9"), resources.GetString("ComboBoxComandoCount4.Items10"), resources.GetString("ComboBoxComandoCount4.Items11"), resources.GetString("ComboBoxComandoCount4.Items12"), resources.GetString("ComboBoxComandoCount4.Items13"), resources.GetString("ComboBoxComandoCount4.Items14"), resources.GetString("ComboBoxComandoCount4.Items15"), resources.GetString("ComboBoxComandoCount4.Items16"), resources.GetString("ComboBoxComandoCount4.Items17"), resources.GetString("ComboBoxComandoCount4.Items18"), resources.GetString("ComboBoxComandoCount4.Items19"), resources.GetString("ComboBoxComandoCount4.Items20"), resources.GetString("ComboBoxComandoCount4.Items21"), resources.GetString("ComboBoxComandoCount4.Items22"), resources.GetString("ComboBoxComandoCount4.Items23"), resources.GetString("ComboBoxComandoCount4.Items24"), resources.GetString("ComboBoxComandoCount4.Items25"), resources.GetString("ComboBoxComandoCount4.Items26"), resources.GetString("ComboBoxComandoCount4.Items27"), resources.GetString("ComboBoxComandoCount4.Items28"), resources.GetString("ComboBoxComandoCount4.Items29"), resources.GetString("ComboBoxComandoCount4.Items30"), resources.GetString("ComboBoxComandoCount4.Items31"), resources.GetString("ComboBoxComandoCount4.Items32"), resources.GetString("ComboBoxComandoCount4.Items33"), resources.GetString("ComboBoxComandoCount4.Items34"), resources.GetString("ComboBoxComandoCount4.Items35"), resources.GetString("ComboBoxComandoCount4.Items36"), resources.GetString("ComboBoxComandoCount4.Items37"), resources.GetString("ComboBoxComandoCount4.Items38")})
        Me.ComboBoxComandoCount4.Name = "ComboBoxComandoCount4"
        '
        'TextBoxSecondiCount4
        '
        Me.TextBoxSecondiCount4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiCount4, "TextBoxSecondiCount4")
        Me.TextBoxSecondiCount4.Name = "TextBoxSecondiCount4"
        Me.TextBoxSecondiCount4.ReadOnly = True
        '
        'LabelSecondiCount4
        '
        resources.ApplyResources(Me.LabelSecondiCount4, "LabelSecondiCount4")
        Me.LabelSecondiCount4.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiCount4.Name = "LabelSecondiCount4"
        '
        'Label268
        '
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.ForeColor = System.Drawing.Color.White
        Me.Label268.Name = "Label268"
        '
        'DratefenGroupBoxSMSCount4
        '
        Me.DratefenGroupBoxSMSCount4.Controls.Add(Me.Label272)
        Me.DratefenGroupBoxSMSCount4.Controls.Add(Me.TextBoxAlarmTextCount4)
        Me.DratefenGroupBoxSMSCount4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSMSCount4, "DratefenGroupBoxSMSCount4")
        Me.DratefenGroupBoxSMSCount4.Name = "DratefenGroupBoxSMSCount4"
        Me.DratefenGroupBoxSMSCount4.TabStop = False
        '
        'Label272
        '
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.ForeColor = System.Drawing.Color.White
        Me.Label272.Name = "Label272"
        '
        'TextBoxAlarmTextCount4
        '
        resources.ApplyResources(Me.TextBoxAlarmTextCount4, "TextBoxAlarmTextCount4")
        Me.TextBoxAlarmTextCount4.Name = "TextBoxAlarmTextCount4"
        '
        'Label273
        '
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.ForeColor = System.Drawing.Color.White
        Me.Label273.Name = "Label273"
        '
        'Label274
        '
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.ForeColor = System.Drawing.Color.White
        Me.Label274.Name = "Label274"
        '
        'Label275
        '
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.ForeColor = System.Drawing.Color.White
        Me.Label275.Name = "Label275"
        '
        'CheckBoxAzioneCount4
        '
        resources.ApplyResources(Me.CheckBoxAzioneCount4, "CheckBoxAzioneCount4")
        Me.CheckBoxAzioneCount4.Name = "CheckBoxAzioneCount4"
        Me.CheckBoxAzioneCount4.UseVisualStyleBackColor = True
        '
        'CheckBoxSMSCount4
        '
        resources.ApplyResources(Me.CheckBoxSMSCount4, "CheckBoxSMSCount4")
        Me.CheckBoxSMSCount4.Name = "CheckBoxSMSCount4"
        Me.CheckBoxSMSCount4.UseVisualStyleBackColor = True
        '
        'NumericUpDownAlarmvalueCount4
        '
        Me.NumericUpDownAlarmvalueCount4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownAlarmvalueCount4, "NumericUpDownAlarmvalueCount4")
        Me.NumericUpDownAlarmvalueCount4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmvalueCount4.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmvalueCount4.Name = "NumericUpDownAlarmvalueCount4"
        '
        'Label276
        '
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.ForeColor = System.Drawing.Color.White
        Me.Label276.Name = "Label276"
        '
        'ComboBoxAlarmEnableCount4
        '
        Me.ComboBoxAlarmEnableCount4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableCount4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableCount4, "ComboBoxAlarmEnableCount4")
        Me.ComboBoxAlarmEnableCount4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableCount4.FormattingEnabled = True
        Me.ComboBoxAlarmEnableCount4.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableCount4.Items"), resources.GetString("ComboBoxAlarmEnableCount4.Items1")})
        Me.ComboBoxAlarmEnableCount4.Name = "ComboBoxAlarmEnableCount4"
        '
        'Label277
        '
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.ForeColor = System.Drawing.Color.White
        Me.Label277.Name = "Label277"
        '
        'Label278
        '
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.ForeColor = System.Drawing.Color.White
        Me.Label278.Name = "Label278"
        '
        'TabPage160
        '
        Me.TabPage160.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage160, "TabPage160")
        Me.TabPage160.Controls.Add(Me.DratefenGroupBoxAlarmTot1)
        Me.TabPage160.Controls.Add(Me.ComboBoxAlarmEnableTot1)
        Me.TabPage160.Controls.Add(Me.Label158)
        Me.TabPage160.Controls.Add(Me.Label159)
        Me.TabPage160.Name = "TabPage160"
        '
        'DratefenGroupBoxAlarmTot1
        '
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.DratefenGroupBoxComandoTot1)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.DratefenGroupBoxSMSTot1)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.NumericUpDownAlarmValueTot1)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.Label157)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.Label511)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.Label512)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.Label513)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.CheckBoxEseguiAzioneTOT1)
        Me.DratefenGroupBoxAlarmTot1.Controls.Add(Me.CheckBoxInviaSMSTOT1)
        resources.ApplyResources(Me.DratefenGroupBoxAlarmTot1, "DratefenGroupBoxAlarmTot1")
        Me.DratefenGroupBoxAlarmTot1.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxAlarmTot1.Name = "DratefenGroupBoxAlarmTot1"
        Me.DratefenGroupBoxAlarmTot1.TabStop = False
        '
        'DratefenGroupBoxComandoTot1
        '
        Me.DratefenGroupBoxComandoTot1.Controls.Add(Me.ComboBoxComandoTot1)
        Me.DratefenGroupBoxComandoTot1.Controls.Add(Me.TextBoxSecondiTot1)
        Me.DratefenGroupBoxComandoTot1.Controls.Add(Me.LabelSecondiTot1)
        Me.DratefenGroupBoxComandoTot1.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxComandoTot1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxComandoTot1, "DratefenGroupBoxComandoTot1")
        Me.DratefenGroupBoxComandoTot1.Name = "DratefenGroupBoxComandoTot1"
        Me.DratefenGroupBoxComandoTot1.TabStop = False
        '
        'ComboBoxComandoTot1
        '
        Me.ComboBoxComandoTot1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTot1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTot1, "ComboBoxComandoTot1")
        Me.ComboBoxComandoTot1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTot1.FormattingEnabled = True
        Me.ComboBoxComandoTot1.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTot1.Items"), resources.GetString("ComboBoxComandoTot1.Items1"), resources.GetString("ComboBoxComandoTot1.Items2"), resources.GetString("ComboBoxComandoTot1.Items3"), resources.GetString("ComboBoxComandoTot1.Items4"), resources.GetString("ComboBoxComandoTot1.Items5"), resources.GetString("ComboBoxComandoTot1.Items6"), resources.GetString("ComboBoxComandoTot1.Items7"), resources.GetString("ComboBoxComandoTot1.Items8"), resources.GetString("ComboBoxComandoTot1.Items9"), resources.GetString("ComboBoxComandoTot1.Items10"), resources.GetString("ComboBoxComandoTot1.Items11"), resources.GetString("ComboBoxComandoTot1.Items12"), resources.GetString("ComboBoxComandoTot1.Items13"), resources.GetString("ComboBoxComandoTot1.Items14"), resources.GetString("ComboBoxComandoTot1.Items15")})
        Me.ComboBoxComandoTot1.Name = "ComboBoxComandoTot1"
        '
        'TextBoxSecondiTot1
        '
        Me.TextBoxSecondiTot1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiTot1, "TextBoxSecondiTot1")
        Me.TextBoxSecondiTot1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiTot1.Name = "TextBoxSecondiTot1"
        Me.TextBoxSecondiTot1.ReadOnly = True
        '
        'LabelSecondiTot1
        '
        resources.ApplyResources(Me.LabelSecondiTot1, "LabelSecondiTot1")
        Me.LabelSecondiTot1.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiTot1.Name = "LabelSecondiTot1"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Name = "Label139"
        '
        'DratefenGroupBoxSMSTot1
        '
        Me.DratefenGroupBoxSMSTot1.Controls.Add(Me.Label142)
        Me.DratefenGroupBoxSMSTot1.Controls.Add(Me.TextBoxAlarmTextTot1)
        Me.DratefenGroupBoxSMSTot1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxSMSTot1, "DratefenGroupBoxSMSTot1")
        Me.DratefenGroupBoxSMSTot1.Name = "DratefenGroupBoxSMSTot1"
        Me.DratefenGroupBoxSMSTot1.TabStop = False
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Name = "Label142"
        '
        'TextBoxAlarmTextTot1
        '
        resources.ApplyResources(Me.TextBoxAlarmTextTot1, "TextBoxAlarmTextTot1")
        Me.TextBoxAlarmTextTot1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmTextTot1.Name = "TextBoxAlarmTextTot1"
        '
        'NumericUpDownAlarmValueTot1
        '
        Me.NumericUpDownAlarmValueTot1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownAlarmValueTot1, "NumericUpDownAlarmValueTot1")
        Me.NumericUpDownAlarmValueTot1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmValueTot1.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmValueTot1.Name = "NumericUpDownAlarmValueTot1"
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Name = "Label157"
        '
        'Label511
        '
        resources.ApplyResources(Me.Label511, "Label511")
        Me.Label511.ForeColor = System.Drawing.Color.Black
        Me.Label511.Name = "Label511"
        '
        'Label512
        '
        resources.ApplyResources(Me.Label512, "Label512")
        Me.Label512.ForeColor = System.Drawing.Color.Black
        Me.Label512.Name = "Label512"
        '
        'Label513
        '
        resources.ApplyResources(Me.Label513, "Label513")
        Me.Label513.ForeColor = System.Drawing.Color.Black
        Me.Label513.Name = "Label513"
        '
        'CheckBoxEseguiAzioneTOT1
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneTOT1, "CheckBoxEseguiAzioneTOT1")
        Me.CheckBoxEseguiAzioneTOT1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEseguiAzioneTOT1.Name = "CheckBoxEseguiAzioneTOT1"
        Me.CheckBoxEseguiAzioneTOT1.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSTOT1
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSTOT1, "CheckBoxInviaSMSTOT1")
        Me.CheckBoxInviaSMSTOT1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxInviaSMSTOT1.Name = "CheckBoxInviaSMSTOT1"
        Me.CheckBoxInviaSMSTOT1.UseVisualStyleBackColor = True
        '
        'ComboBoxAlarmEnableTot1
        '
        Me.ComboBoxAlarmEnableTot1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableTot1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableTot1, "ComboBoxAlarmEnableTot1")
        Me.ComboBoxAlarmEnableTot1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableTot1.FormattingEnabled = True
        Me.ComboBoxAlarmEnableTot1.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableTot1.Items"), resources.GetString("ComboBoxAlarmEnableTot1.Items1")})
        Me.ComboBoxAlarmEnableTot1.Name = "ComboBoxAlarmEnableTot1"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Name = "Label158"
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Name = "Label159"
        '
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.Controls.Add(Me.DratefenGroupBoxAlarmTot2)
        Me.TabPage36.Controls.Add(Me.ComboBoxAlarmEnableTot2)
        Me.TabPage36.Controls.Add(Me.Label294)
        Me.TabPage36.Controls.Add(Me.Label295)
        Me.TabPage36.Name = "TabPage36"
        '
        'DratefenGroupBoxAlarmTot2
        '
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.DratefenGroupBoxComandoTot2)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.DratefenGroupBoxSMSTot2)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.NumericUpDownAlarmValueTot2)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.Label289)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.Label290)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.Label291)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.Label292)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.CheckBoxEseguiAzioneTOT2)
        Me.DratefenGroupBoxAlarmTot2.Controls.Add(Me.CheckBoxInviaSMSTOT2)
        Me.DratefenGroupBoxAlarmTot2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAlarmTot2, "DratefenGroupBoxAlarmTot2")
        Me.DratefenGroupBoxAlarmTot2.Name = "DratefenGroupBoxAlarmTot2"
        Me.DratefenGroupBoxAlarmTot2.TabStop = False
        '
        'DratefenGroupBoxComandoTot2
        '
        Me.DratefenGroupBoxComandoTot2.Controls.Add(Me.ComboBoxComandoTot2)
        Me.DratefenGroupBoxComandoTot2.Controls.Add(Me.TextBoxSecondiTot2)
        Me.DratefenGroupBoxComandoTot2.Controls.Add(Me.LabelSecondiTot2)
        Me.DratefenGroupBoxComandoTot2.Controls.Add(Me.Label156)
        Me.DratefenGroupBoxComandoTot2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxComandoTot2, "DratefenGroupBoxComandoTot2")
        Me.DratefenGroupBoxComandoTot2.Name = "DratefenGroupBoxComandoTot2"
        Me.DratefenGroupBoxComandoTot2.TabStop = False
        '
        'ComboBoxComandoTot2
        '
        Me.ComboBoxComandoTot2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTot2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTot2, "ComboBoxComandoTot2")
        Me.ComboBoxComandoTot2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTot2.FormattingEnabled = True
        Me.ComboBoxComandoTot2.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTot2.Items"), resources.GetString("ComboBoxComandoTot2.Items1"), resources.GetString("ComboBoxComandoTot2.Items2"), resources.GetString("ComboBoxComandoTot2.Items3"), resources.GetString("ComboBoxComandoTot2.Items4"), resources.GetString("ComboBoxComandoTot2.Items5"), resources.GetString("ComboBoxComandoTot2.Items6"), resources.GetString("ComboBoxComandoTot2.Items7"), resources.GetString("ComboBoxComandoTot2.Items8"), resources.GetString("ComboBoxComandoTot2.Items9"), resources.GetString("ComboBoxComandoTot2.Items10"), resources.GetString("ComboBoxComandoTot2.Items11"), resources.GetString("ComboBoxComandoTot2.Items12"), resources.GetString("ComboBoxComandoTot2.Items13"), resources.GetString("ComboBoxComandoTot2.Items14"), resources.GetString("ComboBoxComandoTot2.Items15"), resources.GetString("ComboBoxComandoTot2.Items16"), resources.GetString("ComboBoxComandoTot2.Items17"), resources.GetString("ComboBoxComandoTot2.Items18"), resources.GetString("ComboBoxComandoTot2.Items19"), resources.GetString("ComboBoxComandoTot2.Items20"), resources.GetString("ComboBoxComandoTot2.Items21"), resources.GetString("ComboBoxComandoTot2.Items22"), resources.GetString("ComboBoxComandoTot2.Items23"), resources.GetString("ComboBoxComandoTot2.Items24"), resources.GetString("ComboBoxComandoTot2.Items25"), resources.GetString("ComboBoxComandoTot2.Items26"), resources.GetString("ComboBoxComandoTot2.Items27"), resources.GetString("ComboBoxComandoTot2.Items28"), resources.GetString("ComboBoxComandoTot2.Items29"), resources.GetString("ComboBoxComandoTot2.Items30"), resources.GetString("ComboBoxComandoTot2.Items31"), resources.GetString("ComboBoxComandoTot2.Items32"), resources.GetString("ComboBoxComandoTot2.Items33"), resources.GetString("ComboBoxComandoTot2.Items34"), resources.GetString("ComboBoxComandoTot2.Items35"), resources.GetString("ComboBoxComandoTot2.Items36"), resources.GetString("ComboBoxComandoTot2.Items37"), resources.GetString("ComboBoxComandoTot2.Items38")})
        Me.ComboBoxComandoTot2.Name = "ComboBoxComandoTot2"
        '
        'TextBoxSecondiTot2
        '
        Me.TextBoxSecondiTot2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiTot2, "TextBoxSecondiTot2")
        Me.TextBoxSecondiTot2.Name = "TextBoxSecondiTot2"
        Me.TextBoxSecondiTot2.ReadOnly = True
        '
        'LabelSecondiTot2
        '
        resources.ApplyResources(Me.LabelSecondiTot2, "LabelSecondiTot2")
        Me.LabelSecondiTot2.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiTot2.Name = "LabelSecondiTot2"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Name = "Label156"
        '
        'DratefenGroupBoxSMSTot2
        '
        Me.DratefenGroupBoxSMSTot2.Controls.Add(Me.Label267)
        Me.DratefenGroupBoxSMSTot2.Controls.Add(Me.TextBoxAlarmTextTot2)
        Me.DratefenGroupBoxSMSTot2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSMSTot2, "DratefenGroupBoxSMSTot2")
        Me.DratefenGroupBoxSMSTot2.Name = "DratefenGroupBoxSMSTot2"
        Me.DratefenGroupBoxSMSTot2.TabStop = False
        '
        'Label267
        '
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Name = "Label267"
        '
        'TextBoxAlarmTextTot2
        '
        resources.ApplyResources(Me.TextBoxAlarmTextTot2, "TextBoxAlarmTextTot2")
        Me.TextBoxAlarmTextTot2.Name = "TextBoxAlarmTextTot2"
        '
        'NumericUpDownAlarmValueTot2
        '
        Me.NumericUpDownAlarmValueTot2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownAlarmValueTot2, "NumericUpDownAlarmValueTot2")
        Me.NumericUpDownAlarmValueTot2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmValueTot2.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmValueTot2.Name = "NumericUpDownAlarmValueTot2"
        '
        'Label289
        '
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.ForeColor = System.Drawing.Color.White
        Me.Label289.Name = "Label289"
        '
        'Label290
        '
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.ForeColor = System.Drawing.Color.White
        Me.Label290.Name = "Label290"
        '
        'Label291
        '
        resources.ApplyResources(Me.Label291, "Label291")
        Me.Label291.ForeColor = System.Drawing.Color.White
        Me.Label291.Name = "Label291"
        '
        'Label292
        '
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.ForeColor = System.Drawing.Color.White
        Me.Label292.Name = "Label292"
        '
        'CheckBoxEseguiAzioneTOT2
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneTOT2, "CheckBoxEseguiAzioneTOT2")
        Me.CheckBoxEseguiAzioneTOT2.Name = "CheckBoxEseguiAzioneTOT2"
        Me.CheckBoxEseguiAzioneTOT2.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSTOT2
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSTOT2, "CheckBoxInviaSMSTOT2")
        Me.CheckBoxInviaSMSTOT2.Name = "CheckBoxInviaSMSTOT2"
        Me.CheckBoxInviaSMSTOT2.UseVisualStyleBackColor = True
        '
        'ComboBoxAlarmEnableTot2
        '
        Me.ComboBoxAlarmEnableTot2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableTot2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableTot2, "ComboBoxAlarmEnableTot2")
        Me.ComboBoxAlarmEnableTot2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableTot2.FormattingEnabled = True
        Me.ComboBoxAlarmEnableTot2.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableTot2.Items"), resources.GetString("ComboBoxAlarmEnableTot2.Items1")})
        Me.ComboBoxAlarmEnableTot2.Name = "ComboBoxAlarmEnableTot2"
        '
        'Label294
        '
        resources.ApplyResources(Me.Label294, "Label294")
        Me.Label294.ForeColor = System.Drawing.Color.White
        Me.Label294.Name = "Label294"
        '
        'Label295
        '
        resources.ApplyResources(Me.Label295, "Label295")
        Me.Label295.ForeColor = System.Drawing.Color.White
        Me.Label295.Name = "Label295"
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.Controls.Add(Me.DratefenGroupBoxAlarmTot3)
        Me.TabPage25.Controls.Add(Me.ComboBoxAlarmEnableTot3)
        Me.TabPage25.Controls.Add(Me.Label368)
        Me.TabPage25.Controls.Add(Me.Label376)
        Me.TabPage25.Name = "TabPage25"
        '
        'DratefenGroupBoxAlarmTot3
        '
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.DratefenGroupBoxComandoTot3)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.DratefenGroupBoxSMSTot3)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.NumericUpDownAlarmValueTot3)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.Label300)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.Label301)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.Label302)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.Label303)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.CheckBoxEseguiAzioneTOT3)
        Me.DratefenGroupBoxAlarmTot3.Controls.Add(Me.CheckBoxInviaSMSTOT3)
        Me.DratefenGroupBoxAlarmTot3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAlarmTot3, "DratefenGroupBoxAlarmTot3")
        Me.DratefenGroupBoxAlarmTot3.Name = "DratefenGroupBoxAlarmTot3"
        Me.DratefenGroupBoxAlarmTot3.TabStop = False
        '
        'DratefenGroupBoxComandoTot3
        '
        Me.DratefenGroupBoxComandoTot3.Controls.Add(Me.ComboBoxComandoTot3)
        Me.DratefenGroupBoxComandoTot3.Controls.Add(Me.TextBoxSecondiTot3)
        Me.DratefenGroupBoxComandoTot3.Controls.Add(Me.LabelSecondiTot3)
        Me.DratefenGroupBoxComandoTot3.Controls.Add(Me.Label297)
        Me.DratefenGroupBoxComandoTot3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxComandoTot3, "DratefenGroupBoxComandoTot3")
        Me.DratefenGroupBoxComandoTot3.Name = "DratefenGroupBoxComandoTot3"
        Me.DratefenGroupBoxComandoTot3.TabStop = False
        '
        'ComboBoxComandoTot3
        '
        Me.ComboBoxComandoTot3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTot3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTot3, "ComboBoxComandoTot3")
        Me.ComboBoxComandoTot3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTot3.FormattingEnabled = True
        Me.ComboBoxComandoTot3.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTot3.Items"), resources.GetString("ComboBoxComandoTot3.Items1"), resources.GetString("ComboBoxComandoTot3.Items2"), resources.GetString("ComboBoxComandoTot3.Items3"), resources.GetString("ComboBoxComandoTot3.Items4"), resources.GetString("ComboBoxComandoTot3.Items5"), resources.GetString("ComboBoxComandoTot3.Items6"), resources.GetString("ComboBoxComandoTot3.Items7"), resources.GetString("ComboBoxComandoTot3.Items8"), resources.GetString("ComboBoxComandoTot3.Items9"), resources.GetString("ComboBoxComandoTot3.Items10"), resources.GetString("ComboBoxComandoTot3.Items11"), resources.GetString("ComboBoxComandoTot3.Items12"), resources.GetString("ComboBoxComandoTot3.Items13"), resources.GetString("ComboBoxComandoTot3.Items14"), resources.GetString("ComboBoxComandoTot3.Items15"), resources.GetString("ComboBoxComandoTot3.Items16"), resources.GetString("ComboBoxComandoTot3.Items17"), resources.GetString("ComboBoxComandoTot3.Items18"), resources.GetString("ComboBoxComandoTot3.Items19"), resources.GetString("ComboBoxComandoTot3.Items20"), resources.GetString("ComboBoxComandoTot3.Items21"), resources.GetString("ComboBoxComandoTot3.Items22"), resources.GetString("ComboBoxComandoTot3.Items23"), resources.GetString("ComboBoxComandoTot3.Items24"), resources.GetString("ComboBoxComandoTot3.Items25"), resources.GetString("ComboBoxComandoTot3.Items26"), resources.GetString("ComboBoxComandoTot3.Items27"), resources.GetString("ComboBoxComandoTot3.Items28"), resources.GetString("ComboBoxComandoTot3.Items29"), resources.GetString("ComboBoxComandoTot3.Items30"), resources.GetString("ComboBoxComandoTot3.Items31"), resources.GetString("ComboBoxComandoTot3.Items32"), resources.GetString("ComboBoxComandoTot3.Items33"), resources.GetString("ComboBoxComandoTot3.Items34"), resources.GetString("ComboBoxComandoTot3.Items35"), resources.GetString("ComboBoxComandoTot3.Items36"), resources.GetString("ComboBoxComandoTot3.Items37"), resources.GetString("ComboBoxComandoTot3.Items38")})
        Me.ComboBoxComandoTot3.Name = "ComboBoxComandoTot3"
        '
        'TextBoxSecondiTot3
        '
        Me.TextBoxSecondiTot3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiTot3, "TextBoxSecondiTot3")
        Me.TextBoxSecondiTot3.Name = "TextBoxSecondiTot3"
        Me.TextBoxSecondiTot3.ReadOnly = True
        '
        'LabelSecondiTot3
        '
        resources.ApplyResources(Me.LabelSecondiTot3, "LabelSecondiTot3")
        Me.LabelSecondiTot3.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiTot3.Name = "LabelSecondiTot3"
        '
        'Label297
        '
        resources.ApplyResources(Me.Label297, "Label297")
        Me.Label297.ForeColor = System.Drawing.Color.White
        Me.Label297.Name = "Label297"
        '
        'DratefenGroupBoxSMSTot3
        '
        Me.DratefenGroupBoxSMSTot3.Controls.Add(Me.Label299)
        Me.DratefenGroupBoxSMSTot3.Controls.Add(Me.TextBoxAlarmTextTot3)
        Me.DratefenGroupBoxSMSTot3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSMSTot3, "DratefenGroupBoxSMSTot3")
        Me.DratefenGroupBoxSMSTot3.Name = "DratefenGroupBoxSMSTot3"
        Me.DratefenGroupBoxSMSTot3.TabStop = False
        '
        'Label299
        '
        resources.ApplyResources(Me.Label299, "Label299")
        Me.Label299.ForeColor = System.Drawing.Color.White
        Me.Label299.Name = "Label299"
        '
        'TextBoxAlarmTextTot3
        '
        resources.ApplyResources(Me.TextBoxAlarmTextTot3, "TextBoxAlarmTextTot3")
        Me.TextBoxAlarmTextTot3.Name = "TextBoxAlarmTextTot3"
        '
        'NumericUpDownAlarmValueTot3
        '
        Me.NumericUpDownAlarmValueTot3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownAlarmValueTot3, "NumericUpDownAlarmValueTot3")
        Me.NumericUpDownAlarmValueTot3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmValueTot3.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmValueTot3.Name = "NumericUpDownAlarmValueTot3"
        '
        'Label300
        '
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.ForeColor = System.Drawing.Color.White
        Me.Label300.Name = "Label300"
        '
        'Label301
        '
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.ForeColor = System.Drawing.Color.White
        Me.Label301.Name = "Label301"
        '
        'Label302
        '
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.ForeColor = System.Drawing.Color.White
        Me.Label302.Name = "Label302"
        '
        'Label303
        '
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.ForeColor = System.Drawing.Color.White
        Me.Label303.Name = "Label303"
        '
        'CheckBoxEseguiAzioneTOT3
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneTOT3, "CheckBoxEseguiAzioneTOT3")
        Me.CheckBoxEseguiAzioneTOT3.Name = "CheckBoxEseguiAzioneTOT3"
        Me.CheckBoxEseguiAzioneTOT3.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSTOT3
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSTOT3, "CheckBoxInviaSMSTOT3")
        Me.CheckBoxInviaSMSTOT3.Name = "CheckBoxInviaSMSTOT3"
        Me.CheckBoxInviaSMSTOT3.UseVisualStyleBackColor = True
        '
        'ComboBoxAlarmEnableTot3
        '
        Me.ComboBoxAlarmEnableTot3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableTot3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableTot3, "ComboBoxAlarmEnableTot3")
        Me.ComboBoxAlarmEnableTot3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableTot3.FormattingEnabled = True
        Me.ComboBoxAlarmEnableTot3.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableTot3.Items"), resources.GetString("ComboBoxAlarmEnableTot3.Items1")})
        Me.ComboBoxAlarmEnableTot3.Name = "ComboBoxAlarmEnableTot3"
        '
        'Label368
        '
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.ForeColor = System.Drawing.Color.White
        Me.Label368.Name = "Label368"
        '
        'Label376
        '
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.ForeColor = System.Drawing.Color.White
        Me.Label376.Name = "Label376"
        '
        'TabPage40
        '
        Me.TabPage40.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage40, "TabPage40")
        Me.TabPage40.Controls.Add(Me.DratefenGroupBoxAlarmTot4)
        Me.TabPage40.Controls.Add(Me.ComboBoxAlarmEnableTot4)
        Me.TabPage40.Controls.Add(Me.Label503)
        Me.TabPage40.Controls.Add(Me.Label504)
        Me.TabPage40.Name = "TabPage40"
        '
        'DratefenGroupBoxAlarmTot4
        '
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.DratefenGroupBoxComandoTot4)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.DratefenGroupBoxSMSTot4)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.NumericUpDownAlarmValueTot4)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.Label499)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.Label500)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.Label501)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.Label502)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.CheckBoxEseguiAzioneTOT4)
        Me.DratefenGroupBoxAlarmTot4.Controls.Add(Me.CheckBoxInviaSMSTOT4)
        Me.DratefenGroupBoxAlarmTot4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAlarmTot4, "DratefenGroupBoxAlarmTot4")
        Me.DratefenGroupBoxAlarmTot4.Name = "DratefenGroupBoxAlarmTot4"
        Me.DratefenGroupBoxAlarmTot4.TabStop = False
        '
        'DratefenGroupBoxComandoTot4
        '
        Me.DratefenGroupBoxComandoTot4.Controls.Add(Me.ComboBoxComandoTot4)
        Me.DratefenGroupBoxComandoTot4.Controls.Add(Me.TextBoxSecondiTot4)
        Me.DratefenGroupBoxComandoTot4.Controls.Add(Me.LabelSecondiTot4)
        Me.DratefenGroupBoxComandoTot4.Controls.Add(Me.Label497)
        Me.DratefenGroupBoxComandoTot4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxComandoTot4, "DratefenGroupBoxComandoTot4")
        Me.DratefenGroupBoxComandoTot4.Name = "DratefenGroupBoxComandoTot4"
        Me.DratefenGroupBoxComandoTot4.TabStop = False
        '
        'ComboBoxComandoTot4
        '
        Me.ComboBoxComandoTot4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTot4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTot4, "ComboBoxComandoTot4")
        Me.ComboBoxComandoTot4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTot4.FormattingEnabled = True
        Me.ComboBoxComandoTot4.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTot4.Items"), resources.GetString("ComboBoxComandoTot4.Items1"), resources.GetString("ComboBoxComandoTot4.Items2"), resources.GetString("ComboBoxComandoTot4.Items3"), resources.GetString("ComboBoxComandoTot4.Items4"), resources.GetString("ComboBoxComandoTot4.Items5"), resources.GetString("ComboBoxComandoTot4.Items6"), resources.GetString("ComboBoxComandoTot4.Items7"), resources.GetString("ComboBoxComandoTot4.Items8"), resources.GetString("ComboBoxComandoTot4.Items9"), resources.GetString("ComboBoxComandoTot4.Items10"), resources.GetString("ComboBoxComandoTot4.Items11"), resources.GetString("ComboBoxComandoTot4.Items12"), resources.GetString("ComboBoxComandoTot4.Items13"), resources.GetString("ComboBoxComandoTot4.Items14"), resources.GetString("ComboBoxComandoTot4.Items15"), resources.GetString("ComboBoxComandoTot4.Items16"), resources.GetString("ComboBoxComandoTot4.Items17"), resources.GetString("ComboBoxComandoTot4.Items18"), resources.GetString("ComboBoxComandoTot4.Items19"), resources.GetString("ComboBoxComandoTot4.Items20"), resources.GetString("ComboBoxComandoTot4.Items21"), resources.GetString("ComboBoxComandoTot4.Items22"), resources.GetString("ComboBoxComandoTot4.Items23"), resources.GetString("ComboBoxComandoTot4.Items24"), resources.GetString("ComboBoxComandoTot4.Items25"), resources.GetString("ComboBoxComandoTot4.Items26"), resources.GetString("ComboBoxComandoTot4.Items27"), resources.GetString("ComboBoxComandoTot4.Items28"), resources.GetString("ComboBoxComandoTot4.Items29"), resources.GetString("ComboBoxComandoTot4.Items30"), resources.GetString("ComboBoxComandoTot4.Items31"), resources.GetString("ComboBoxComandoTot4.Items32"), resources.GetString("ComboBoxComandoTot4.Items33"), resources.GetString("ComboBoxComandoTot4.Items34"), resources.GetString("ComboBoxComandoTot4.Items35"), resources.GetString("ComboBoxComandoTot4.Items36"), resources.GetString("ComboBoxComandoTot4.Items37"), resources.GetString("ComboBoxComandoTot4.Items38")})
        Me.ComboBoxComandoTot4.Name = "ComboBoxComandoTot4"
        '
        'TextBoxSecondiTot4
        '
        Me.TextBoxSecondiTot4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiTot4, "TextBoxSecondiTot4")
        Me.TextBoxSecondiTot4.Name = "TextBoxSecondiTot4"
        Me.TextBoxSecondiTot4.ReadOnly = True
        '
        'LabelSecondiTot4
        '
        resources.ApplyResources(Me.LabelSecondiTot4, "LabelSecondiTot4")
        Me.LabelSecondiTot4.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiTot4.Name = "LabelSecondiTot4"
        '
        'Label497
        '
        resources.ApplyResources(Me.Label497, "Label497")
        Me.Label497.ForeColor = System.Drawing.Color.White
        Me.Label497.Name = "Label497"
        '
        'DratefenGroupBoxSMSTot4
        '
        Me.DratefenGroupBoxSMSTot4.Controls.Add(Me.Label498)
        Me.DratefenGroupBoxSMSTot4.Controls.Add(Me.TextBoxAlarmTextTot4)
        Me.DratefenGroupBoxSMSTot4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSMSTot4, "DratefenGroupBoxSMSTot4")
        Me.DratefenGroupBoxSMSTot4.Name = "DratefenGroupBoxSMSTot4"
        Me.DratefenGroupBoxSMSTot4.TabStop = False
        '
        'Label498
        '
        resources.ApplyResources(Me.Label498, "Label498")
        Me.Label498.ForeColor = System.Drawing.Color.White
        Me.Label498.Name = "Label498"
        '
        'TextBoxAlarmTextTot4
        '
        resources.ApplyResources(Me.TextBoxAlarmTextTot4, "TextBoxAlarmTextTot4")
        Me.TextBoxAlarmTextTot4.Name = "TextBoxAlarmTextTot4"
        '
        'NumericUpDownAlarmValueTot4
        '
        Me.NumericUpDownAlarmValueTot4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownAlarmValueTot4, "NumericUpDownAlarmValueTot4")
        Me.NumericUpDownAlarmValueTot4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmValueTot4.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmValueTot4.Name = "NumericUpDownAlarmValueTot4"
        '
        'Label499
        '
        resources.ApplyResources(Me.Label499, "Label499")
        Me.Label499.ForeColor = System.Drawing.Color.White
        Me.Label499.Name = "Label499"
        '
        'Label500
        '
        resources.ApplyResources(Me.Label500, "Label500")
        Me.Label500.ForeColor = System.Drawing.Color.White
        Me.Label500.Name = "Label500"
        '
        'Label501
        '
        resources.ApplyResources(Me.Label501, "Label501")
        Me.Label501.ForeColor = System.Drawing.Color.White
        Me.Label501.Name = "Label501"
        '
        'Label502
        '
        resources.ApplyResources(Me.Label502, "Label502")
        Me.Label502.ForeColor = System.Drawing.Color.White
        Me.Label502.Name = "Label502"
        '
        'CheckBoxEseguiAzioneTOT4
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneTOT4, "CheckBoxEseguiAzioneTOT4")
        Me.CheckBoxEseguiAzioneTOT4.Name = "CheckBoxEseguiAzioneTOT4"
        Me.CheckBoxEseguiAzioneTOT4.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSTOT4
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSTOT4, "CheckBoxInviaSMSTOT4")
        Me.CheckBoxInviaSMSTOT4.Name = "CheckBoxInviaSMSTOT4"
        Me.CheckBoxInviaSMSTOT4.UseVisualStyleBackColor = True
        '
        'ComboBoxAlarmEnableTot4
        '
        Me.ComboBoxAlarmEnableTot4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableTot4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableTot4, "ComboBoxAlarmEnableTot4")
        Me.ComboBoxAlarmEnableTot4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableTot4.FormattingEnabled = True
        Me.ComboBoxAlarmEnableTot4.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableTot4.Items"), resources.GetString("ComboBoxAlarmEnableTot4.Items1")})
        Me.ComboBoxAlarmEnableTot4.Name = "ComboBoxAlarmEnableTot4"
        '
        'Label503
        '
        resources.ApplyResources(Me.Label503, "Label503")
        Me.Label503.ForeColor = System.Drawing.Color.White
        Me.Label503.Name = "Label503"
        '
        'Label504
        '
        resources.ApplyResources(Me.Label504, "Label504")
        Me.Label504.ForeColor = System.Drawing.Color.White
        Me.Label504.Name = "Label504"
        '
        'TabPage170
        '
        Me.TabPage170.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage170, "TabPage170")
        Me.TabPage170.Controls.Add(Me.Label160)
        Me.TabPage170.Controls.Add(Me.ComboBoxAlarmEnableTempMAX)
        Me.TabPage170.Controls.Add(Me.DratefenGroupBoxAllarmeTempMAX)
        Me.TabPage170.Controls.Add(Me.Label76)
        Me.TabPage170.Controls.Add(Me.Label175)
        Me.TabPage170.Controls.Add(Me.Label172)
        Me.TabPage170.Controls.Add(Me.NumericUpDownTempHyst)

    End Sub

End Class

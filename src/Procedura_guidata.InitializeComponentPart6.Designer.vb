Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.TabPage170.Controls.Add(Me.Label173)
        Me.TabPage170.Name = "TabPage170"
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Name = "Label160"
        Me.ComboBoxAlarmEnableTempMAX.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableTempMAX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableTempMAX, "ComboBoxAlarmEnableTempMAX")
        Me.ComboBoxAlarmEnableTempMAX.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableTempMAX.FormattingEnabled = True
        Me.ComboBoxAlarmEnableTempMAX.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableTempMAX.Items"), resources.GetString("ComboBoxAlarmEnableTempMAX.Items1")})
        Me.ComboBoxAlarmEnableTempMAX.Name = "ComboBoxAlarmEnableTempMAX"
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.LabelSecondiTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.LabelComandoTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.TextBoxSecondiTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.ComboBoxComandoTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.Label528)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.Label529)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.Label530)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.CheckBoxAzioneTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.CheckBoxInviaSMSTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.LabelTestoSMSTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.TextBoxAlarmTextTmax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.Label161)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.NumericUpDownAlarmValueTempMax)
        Me.DratefenGroupBoxAllarmeTempMAX.Controls.Add(Me.Label162)
        Me.DratefenGroupBoxAllarmeTempMAX.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAllarmeTempMAX, "DratefenGroupBoxAllarmeTempMAX")
        Me.DratefenGroupBoxAllarmeTempMAX.Name = "DratefenGroupBoxAllarmeTempMAX"
        Me.DratefenGroupBoxAllarmeTempMAX.TabStop = False
        resources.ApplyResources(Me.LabelSecondiTmax, "LabelSecondiTmax")
        Me.LabelSecondiTmax.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiTmax.Name = "LabelSecondiTmax"
        resources.ApplyResources(Me.LabelComandoTmax, "LabelComandoTmax")
        Me.LabelComandoTmax.ForeColor = System.Drawing.Color.White
        Me.LabelComandoTmax.Name = "LabelComandoTmax"
        Me.TextBoxSecondiTmax.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiTmax, "TextBoxSecondiTmax")
        Me.TextBoxSecondiTmax.Name = "TextBoxSecondiTmax"
        Me.TextBoxSecondiTmax.ReadOnly = True
        Me.ComboBoxComandoTmax.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTmax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTmax, "ComboBoxComandoTmax")
        Me.ComboBoxComandoTmax.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTmax.FormattingEnabled = True
        Me.ComboBoxComandoTmax.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTmax.Items"), resources.GetString("ComboBoxComandoTmax.Items1"), resources.GetString("ComboBoxComandoTmax.Items2"), resources.GetString("ComboBoxComandoTmax.Items3"), resources.GetString("ComboBoxComandoTmax.Items4"), resources.GetString("ComboBoxComandoTmax.Items5"), resources.GetString("ComboBoxComandoTmax.Items6"), resources.GetString("ComboBoxComandoTmax.Items7"), resources.GetString("ComboBoxComandoTmax.Items8"), resources.GetString("ComboBoxComandoTmax.Items9"), resources.GetString("ComboBoxComandoTmax.Items10"), resources.GetString("ComboBoxComandoTmax.Items11"), resources.GetString("ComboBoxComandoTmax.Items12"), resources.GetString("ComboBoxComandoTmax.Items13"), resources.GetString("ComboBoxComandoTmax.Items14"), resources.GetString("ComboBoxComandoTmax.Items15"), resources.GetString("ComboBoxComandoTmax.Items16"), resources.GetString("ComboBoxComandoTmax.Items17"), resources.GetString("ComboBoxComandoTmax.Items18"), resources.GetString("ComboBoxComandoTmax.Items19"), resources.GetString("ComboBoxComandoTmax.Items20"), resources.GetString("ComboBoxComandoTmax.Items21"), resources.GetString("ComboBoxComandoTmax.Items22"), resources.GetString("ComboBoxComandoTmax.Items23"), resources.GetString("ComboBoxComandoTmax.Items24"), resources.GetString("ComboBoxComandoTmax.Items25"), resources.GetString("ComboBoxComandoTmax.Items26"), resources.GetString("ComboBoxComandoTmax.Items27"), resources.GetString("ComboBoxComandoTmax.Items28"), resources.GetString("ComboBoxComandoTmax.Items29"), resources.GetString("ComboBoxComandoTmax.Items30"), resources.GetString("ComboBoxComandoTmax.Items31"), resources.GetString("ComboBoxComandoTmax.Items32"), resources.GetString("ComboBoxComandoTmax.Items33"), resources.GetString("ComboBoxComandoTmax.Items34"), resources.GetString("ComboBoxComandoTmax.Items35"), resources.GetString("ComboBoxComandoTmax.Items36"), resources.GetString("ComboBoxComandoTmax.Items37"), resources.GetString("ComboBoxComandoTmax.Items38")})
        Me.ComboBoxComandoTmax.Name = "ComboBoxComandoTmax"
        resources.ApplyResources(Me.Label528, "Label528")
        Me.Label528.ForeColor = System.Drawing.Color.White
        Me.Label528.Name = "Label528"
        resources.ApplyResources(Me.Label529, "Label529")
        Me.Label529.ForeColor = System.Drawing.Color.White
        Me.Label529.Name = "Label529"
        resources.ApplyResources(Me.Label530, "Label530")
        Me.Label530.ForeColor = System.Drawing.Color.White
        Me.Label530.Name = "Label530"
        resources.ApplyResources(Me.CheckBoxAzioneTmax, "CheckBoxAzioneTmax")
        Me.CheckBoxAzioneTmax.Name = "CheckBoxAzioneTmax"
        Me.CheckBoxAzioneTmax.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBoxInviaSMSTmax, "CheckBoxInviaSMSTmax")
        Me.CheckBoxInviaSMSTmax.Name = "CheckBoxInviaSMSTmax"
        Me.CheckBoxInviaSMSTmax.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.LabelTestoSMSTmax, "LabelTestoSMSTmax")
        Me.LabelTestoSMSTmax.ForeColor = System.Drawing.Color.White
        Me.LabelTestoSMSTmax.Name = "LabelTestoSMSTmax"
        resources.ApplyResources(Me.TextBoxAlarmTextTmax, "TextBoxAlarmTextTmax")
        Me.TextBoxAlarmTextTmax.Name = "TextBoxAlarmTextTmax"
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Name = "Label161"
        Me.NumericUpDownAlarmValueTempMax.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownAlarmValueTempMax.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDownAlarmValueTempMax, "NumericUpDownAlarmValueTempMax")
        Me.NumericUpDownAlarmValueTempMax.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmValueTempMax.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumericUpDownAlarmValueTempMax.Name = "NumericUpDownAlarmValueTempMax"
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Name = "Label172"
        Me.NumericUpDownTempHyst.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownTempHyst.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDownTempHyst, "NumericUpDownTempHyst")
        Me.NumericUpDownTempHyst.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTempHyst.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDownTempHyst.Name = "NumericUpDownTempHyst"
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        Me.TabPage39.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage39, "TabPage39")
        Me.TabPage39.Controls.Add(Me.Label82)
        Me.TabPage39.Controls.Add(Me.ComboBoxAlarmEnableTempMIN)
        Me.TabPage39.Controls.Add(Me.DratefenGroupBoxAllarmeTempMIN)
        Me.TabPage39.Controls.Add(Me.Label372)
        Me.TabPage39.Controls.Add(Me.NumericUpDownTempHyst2)
        Me.TabPage39.Controls.Add(Me.Label535)
        Me.TabPage39.Controls.Add(Me.Label536)
        Me.TabPage39.Controls.Add(Me.Label537)
        Me.TabPage39.Name = "TabPage39"
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        Me.ComboBoxAlarmEnableTempMIN.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableTempMIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableTempMIN, "ComboBoxAlarmEnableTempMIN")
        Me.ComboBoxAlarmEnableTempMIN.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableTempMIN.FormattingEnabled = True
        Me.ComboBoxAlarmEnableTempMIN.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableTempMIN.Items"), resources.GetString("ComboBoxAlarmEnableTempMIN.Items1")})
        Me.ComboBoxAlarmEnableTempMIN.Name = "ComboBoxAlarmEnableTempMIN"
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.LabelSecondiTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.LabelComandoTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.TextBoxSecondiTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.ComboBoxComandoTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.Label170)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.Label171)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.Label296)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.CheckBoxAzioneTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.CheckBoxInviaSMSTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.Label310)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.TextBoxAlarmTextTmin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.Label312)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.NumericUpDownAlarmValueTempMin)
        Me.DratefenGroupBoxAllarmeTempMIN.Controls.Add(Me.Label313)
        Me.DratefenGroupBoxAllarmeTempMIN.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAllarmeTempMIN, "DratefenGroupBoxAllarmeTempMIN")
        Me.DratefenGroupBoxAllarmeTempMIN.Name = "DratefenGroupBoxAllarmeTempMIN"
        Me.DratefenGroupBoxAllarmeTempMIN.TabStop = False
        resources.ApplyResources(Me.LabelSecondiTmin, "LabelSecondiTmin")
        Me.LabelSecondiTmin.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiTmin.Name = "LabelSecondiTmin"
        resources.ApplyResources(Me.LabelComandoTmin, "LabelComandoTmin")
        Me.LabelComandoTmin.ForeColor = System.Drawing.Color.White
        Me.LabelComandoTmin.Name = "LabelComandoTmin"
        Me.TextBoxSecondiTmin.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiTmin, "TextBoxSecondiTmin")
        Me.TextBoxSecondiTmin.Name = "TextBoxSecondiTmin"
        Me.TextBoxSecondiTmin.ReadOnly = True
        Me.ComboBoxComandoTmin.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTmin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTmin, "ComboBoxComandoTmin")
        Me.ComboBoxComandoTmin.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTmin.FormattingEnabled = True
        Me.ComboBoxComandoTmin.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTmin.Items"), resources.GetString("ComboBoxComandoTmin.Items1"), resources.GetString("ComboBoxComandoTmin.Items2"), resources.GetString("ComboBoxComandoTmin.Items3"), resources.GetString("ComboBoxComandoTmin.Items4"), resources.GetString("ComboBoxComandoTmin.Items5"), resources.GetString("ComboBoxComandoTmin.Items6"), resources.GetString("ComboBoxComandoTmin.Items7"), resources.GetString("ComboBoxComandoTmin.Items8"), resources.GetString("ComboBoxComandoTmin.Items9"), resources.GetString("ComboBoxComandoTmin.Items10"), resources.GetString("ComboBoxComandoTmin.Items11"), resources.GetString("ComboBoxComandoTmin.Items12"), resources.GetString("ComboBoxComandoTmin.Items13"), resources.GetString("ComboBoxComandoTmin.Items14"), resources.GetString("ComboBoxComandoTmin.Items15"), resources.GetString("ComboBoxComandoTmin.Items16"), resources.GetString("ComboBoxComandoTmin.Items17"), resources.GetString("ComboBoxComandoTmin.Items18"), resources.GetString("ComboBoxComandoTmin.Items19"), resources.GetString("ComboBoxComandoTmin.Items20"), resources.GetString("ComboBoxComandoTmin.Items21"), resources.GetString("ComboBoxComandoTmin.Items22"), resources.GetString("ComboBoxComandoTmin.Items23"), resources.GetString("ComboBoxComandoTmin.Items24"), resources.GetString("ComboBoxComandoTmin.Items25"), resources.GetString("ComboBoxComandoTmin.Items26"), resources.GetString("ComboBoxComandoTmin.Items27"), resources.GetString("ComboBoxComandoTmin.Items28"), resources.GetString("ComboBoxComandoTmin.Items29"), resources.GetString("ComboBoxComandoTmin.Items30"), resources.GetString("ComboBoxComandoTmin.Items31"), resources.GetString("ComboBoxComandoTmin.Items32"), resources.GetString("ComboBoxComandoTmin.Items33"), resources.GetString("ComboBoxComandoTmin.Items34"), resources.GetString("ComboBoxComandoTmin.Items35"), resources.GetString("ComboBoxComandoTmin.Items36"), resources.GetString("ComboBoxComandoTmin.Items37"), resources.GetString("ComboBoxComandoTmin.Items38")})
        Me.ComboBoxComandoTmin.Name = "ComboBoxComandoTmin"
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Name = "Label171"
        resources.ApplyResources(Me.Label296, "Label296")
        Me.Label296.ForeColor = System.Drawing.Color.White
        Me.Label296.Name = "Label296"
        resources.ApplyResources(Me.CheckBoxAzioneTmin, "CheckBoxAzioneTmin")
        Me.CheckBoxAzioneTmin.Name = "CheckBoxAzioneTmin"
        Me.CheckBoxAzioneTmin.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBoxInviaSMSTmin, "CheckBoxInviaSMSTmin")
        Me.CheckBoxInviaSMSTmin.Name = "CheckBoxInviaSMSTmin"
        Me.CheckBoxInviaSMSTmin.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.ForeColor = System.Drawing.Color.White
        Me.Label310.Name = "Label310"
        resources.ApplyResources(Me.TextBoxAlarmTextTmin, "TextBoxAlarmTextTmin")
        Me.TextBoxAlarmTextTmin.Name = "TextBoxAlarmTextTmin"
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.ForeColor = System.Drawing.Color.White
        Me.Label312.Name = "Label312"
        Me.NumericUpDownAlarmValueTempMin.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownAlarmValueTempMin.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDownAlarmValueTempMin, "NumericUpDownAlarmValueTempMin")
        Me.NumericUpDownAlarmValueTempMin.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmValueTempMin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownAlarmValueTempMin.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumericUpDownAlarmValueTempMin.Name = "NumericUpDownAlarmValueTempMin"
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.ForeColor = System.Drawing.Color.White
        Me.Label313.Name = "Label313"
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.ForeColor = System.Drawing.Color.White
        Me.Label372.Name = "Label372"
        Me.NumericUpDownTempHyst2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownTempHyst2, "NumericUpDownTempHyst2")
        Me.NumericUpDownTempHyst2.Name = "NumericUpDownTempHyst2"
        Me.NumericUpDownTempHyst2.ReadOnly = True
        resources.ApplyResources(Me.Label535, "Label535")
        Me.Label535.ForeColor = System.Drawing.Color.White
        Me.Label535.Name = "Label535"
        resources.ApplyResources(Me.Label536, "Label536")
        Me.Label536.ForeColor = System.Drawing.Color.White
        Me.Label536.Name = "Label536"
        resources.ApplyResources(Me.Label537, "Label537")
        Me.Label537.ForeColor = System.Drawing.Color.White
        Me.Label537.Name = "Label537"
        Me.TabPage180.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage180, "TabPage180")
        Me.TabPage180.Controls.Add(Me.DratefenGroupBox13)
        Me.TabPage180.Controls.Add(Me.Label217)
        Me.TabPage180.Name = "TabPage180"
        Me.DratefenGroupBox13.Controls.Add(Me.ComboBoxOutType1)
        Me.DratefenGroupBox13.Controls.Add(Me.Label228)
        resources.ApplyResources(Me.DratefenGroupBox13, "DratefenGroupBox13")
        Me.DratefenGroupBox13.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox13.Name = "DratefenGroupBox13"
        Me.DratefenGroupBox13.TabStop = False
        Me.ComboBoxOutType1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxOutType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxOutType1, "ComboBoxOutType1")
        Me.ComboBoxOutType1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxOutType1.FormattingEnabled = True
        Me.ComboBoxOutType1.Items.AddRange(New Object() {resources.GetString("ComboBoxOutType1.Items"), resources.GetString("ComboBoxOutType1.Items1")})
        Me.ComboBoxOutType1.Name = "ComboBoxOutType1"
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.Name = "Label228"
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Name = "Label217"
        Me.TabPage190.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage190, "TabPage190")
        Me.TabPage190.Controls.Add(Me.Label384)
        Me.TabPage190.Controls.Add(Me.Label309)
        Me.TabPage190.Controls.Add(Me.numUpDownTemporizzazioneOut1)
        Me.TabPage190.Controls.Add(Me.Label247)
        Me.TabPage190.Controls.Add(Me.Label249)
        Me.TabPage190.Controls.Add(Me.Label248)
        Me.TabPage190.Controls.Add(Me.Label215)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast12)
        Me.TabPage190.Controls.Add(Me.Label218)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast15)
        Me.TabPage190.Controls.Add(Me.Label220)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast14)
        Me.TabPage190.Controls.Add(Me.Label221)
        Me.TabPage190.Controls.Add(Me.Label223)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast13)
        Me.TabPage190.Controls.Add(Me.Label225)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast8)
        Me.TabPage190.Controls.Add(Me.Label227)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast11)
        Me.TabPage190.Controls.Add(Me.Label229)
        Me.TabPage190.Controls.Add(Me.Label232)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast10)
        Me.TabPage190.Controls.Add(Me.Label234)
        Me.TabPage190.Controls.Add(Me.Label236)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast9)
        Me.TabPage190.Controls.Add(Me.Label192)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast4)
        Me.TabPage190.Controls.Add(Me.Label199)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast7)
        Me.TabPage190.Controls.Add(Me.Label210)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast6)
        Me.TabPage190.Controls.Add(Me.Label211)
        Me.TabPage190.Controls.Add(Me.Label213)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast5)
        Me.TabPage190.Controls.Add(Me.Label243)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast0)
        Me.TabPage190.Controls.Add(Me.Label230)
        Me.TabPage190.Controls.Add(Me.Label233)
        Me.TabPage190.Controls.Add(Me.Label197)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast3)
        Me.TabPage190.Controls.Add(Me.Label195)
        Me.TabPage190.Controls.Add(Me.Label189)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast2)
        Me.TabPage190.Controls.Add(Me.Label186)
        Me.TabPage190.Controls.Add(Me.Label180)
        Me.TabPage190.Controls.Add(Me.ComboBoxFast1)
        Me.TabPage190.Name = "TabPage190"
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Name = "Label384"
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.ForeColor = System.Drawing.Color.Black
        Me.Label309.Name = "Label309"
        Me.numUpDownTemporizzazioneOut1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.numUpDownTemporizzazioneOut1, "numUpDownTemporizzazioneOut1")
        Me.numUpDownTemporizzazioneOut1.ForeColor = System.Drawing.Color.Black
        Me.numUpDownTemporizzazioneOut1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numUpDownTemporizzazioneOut1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDownTemporizzazioneOut1.Name = "numUpDownTemporizzazioneOut1"
        Me.numUpDownTemporizzazioneOut1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.ForeColor = System.Drawing.Color.Black
        Me.Label247.Name = "Label247"
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.Name = "Label249"
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.Name = "Label248"
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Name = "Label215"
        Me.ComboBoxFast12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast12, "ComboBoxFast12")
        Me.ComboBoxFast12.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast12.FormattingEnabled = True
        Me.ComboBoxFast12.Items.AddRange(New Object() {resources.GetString("ComboBoxFast12.Items"), resources.GetString("ComboBoxFast12.Items1"), resources.GetString("ComboBoxFast12.Items2"), resources.GetString("ComboBoxFast12.Items3"), resources.GetString("ComboBoxFast12.Items4"), resources.GetString("ComboBoxFast12.Items5"), resources.GetString("ComboBoxFast12.Items6"), resources.GetString("ComboBoxFast12.Items7"), resources.GetString("ComboBoxFast12.Items8"), resources.GetString("ComboBoxFast12.Items9"), resources.GetString("ComboBoxFast12.Items10"), resources.GetString("ComboBoxFast12.Items11"), resources.GetString("ComboBoxFast12.Items12"), resources.GetString("ComboBoxFast12.Items13"), resources.GetString("ComboBoxFast12.Items14"), resources.GetString("ComboBoxFast12.Items15")})
        Me.ComboBoxFast12.Name = "ComboBoxFast12"
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Name = "Label218"
        Me.ComboBoxFast15.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast15, "ComboBoxFast15")
        Me.ComboBoxFast15.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast15.FormattingEnabled = True
        Me.ComboBoxFast15.Items.AddRange(New Object() {resources.GetString("ComboBoxFast15.Items"), resources.GetString("ComboBoxFast15.Items1"), resources.GetString("ComboBoxFast15.Items2"), resources.GetString("ComboBoxFast15.Items3"), resources.GetString("ComboBoxFast15.Items4"), resources.GetString("ComboBoxFast15.Items5"), resources.GetString("ComboBoxFast15.Items6"), resources.GetString("ComboBoxFast15.Items7"), resources.GetString("ComboBoxFast15.Items8"), resources.GetString("ComboBoxFast15.Items9"), resources.GetString("ComboBoxFast15.Items10"), resources.GetString("ComboBoxFast15.Items11"), resources.GetString("ComboBoxFast15.Items12"), resources.GetString("ComboBoxFast15.Items13"), resources.GetString("ComboBoxFast15.Items14"), resources.GetString("ComboBoxFast15.Items15")})
        Me.ComboBoxFast15.Name = "ComboBoxFast15"
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.Name = "Label220"
        Me.ComboBoxFast14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast14, "ComboBoxFast14")
        Me.ComboBoxFast14.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast14.FormattingEnabled = True
        Me.ComboBoxFast14.Items.AddRange(New Object() {resources.GetString("ComboBoxFast14.Items"), resources.GetString("ComboBoxFast14.Items1"), resources.GetString("ComboBoxFast14.Items2"), resources.GetString("ComboBoxFast14.Items3"), resources.GetString("ComboBoxFast14.Items4"), resources.GetString("ComboBoxFast14.Items5"), resources.GetString("ComboBoxFast14.Items6"), resources.GetString("ComboBoxFast14.Items7"), resources.GetString("ComboBoxFast14.Items8"), resources.GetString("ComboBoxFast14.Items9"), resources.GetString("ComboBoxFast14.Items10"), resources.GetString("ComboBoxFast14.Items11"), resources.GetString("ComboBoxFast14.Items12"), resources.GetString("ComboBoxFast14.Items13"), resources.GetString("ComboBoxFast14.Items14"), resources.GetString("ComboBoxFast14.Items15")})
        Me.ComboBoxFast14.Name = "ComboBoxFast14"
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.White
        Me.Label221.Name = "Label221"
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Name = "Label223"
        Me.ComboBoxFast13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast13, "ComboBoxFast13")
        Me.ComboBoxFast13.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast13.FormattingEnabled = True
        Me.ComboBoxFast13.Items.AddRange(New Object() {resources.GetString("ComboBoxFast13.Items"), resources.GetString("ComboBoxFast13.Items1"), resources.GetString("ComboBoxFast13.Items2"), resources.GetString("ComboBoxFast13.Items3"), resources.GetString("ComboBoxFast13.Items4"), resources.GetString("ComboBoxFast13.Items5"), resources.GetString("ComboBoxFast13.Items6"), resources.GetString("ComboBoxFast13.Items7"), resources.GetString("ComboBoxFast13.Items8"), resources.GetString("ComboBoxFast13.Items9"), resources.GetString("ComboBoxFast13.Items10"), resources.GetString("ComboBoxFast13.Items11"), resources.GetString("ComboBoxFast13.Items12"), resources.GetString("ComboBoxFast13.Items13"), resources.GetString("ComboBoxFast13.Items14"), resources.GetString("ComboBoxFast13.Items15")})
        Me.ComboBoxFast13.Name = "ComboBoxFast13"
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Name = "Label225"
        Me.ComboBoxFast8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast8, "ComboBoxFast8")
        Me.ComboBoxFast8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast8.FormattingEnabled = True
        Me.ComboBoxFast8.Items.AddRange(New Object() {resources.GetString("ComboBoxFast8.Items"), resources.GetString("ComboBoxFast8.Items1"), resources.GetString("ComboBoxFast8.Items2"), resources.GetString("ComboBoxFast8.Items3"), resources.GetString("ComboBoxFast8.Items4"), resources.GetString("ComboBoxFast8.Items5"), resources.GetString("ComboBoxFast8.Items6"), resources.GetString("ComboBoxFast8.Items7"), resources.GetString("ComboBoxFast8.Items8"), resources.GetString("ComboBoxFast8.Items9"), resources.GetString("ComboBoxFast8.Items10"), resources.GetString("ComboBoxFast8.Items11"), resources.GetString("ComboBoxFast8.Items12"), resources.GetString("ComboBoxFast8.Items13"), resources.GetString("ComboBoxFast8.Items14"), resources.GetString("ComboBoxFast8.Items15")})
        Me.ComboBoxFast8.Name = "ComboBoxFast8"
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Name = "Label227"
        Me.ComboBoxFast11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast11, "ComboBoxFast11")
        Me.ComboBoxFast11.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast11.FormattingEnabled = True
        Me.ComboBoxFast11.Items.AddRange(New Object() {resources.GetString("ComboBoxFast11.Items"), resources.GetString("ComboBoxFast11.Items1"), resources.GetString("ComboBoxFast11.Items2"), resources.GetString("ComboBoxFast11.Items3"), resources.GetString("ComboBoxFast11.Items4"), resources.GetString("ComboBoxFast11.Items5"), resources.GetString("ComboBoxFast11.Items6"), resources.GetString("ComboBoxFast11.Items7"), resources.GetString("ComboBoxFast11.Items8"), resources.GetString("ComboBoxFast11.Items9"), resources.GetString("ComboBoxFast11.Items10"), resources.GetString("ComboBoxFast11.Items11"), resources.GetString("ComboBoxFast11.Items12"), resources.GetString("ComboBoxFast11.Items13"), resources.GetString("ComboBoxFast11.Items14"), resources.GetString("ComboBoxFast11.Items15")})
        Me.ComboBoxFast11.Name = "ComboBoxFast11"
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Name = "Label229"
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Name = "Label232"
        Me.ComboBoxFast10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast10, "ComboBoxFast10")
        Me.ComboBoxFast10.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast10.FormattingEnabled = True
        Me.ComboBoxFast10.Items.AddRange(New Object() {resources.GetString("ComboBoxFast10.Items"), resources.GetString("ComboBoxFast10.Items1"), resources.GetString("ComboBoxFast10.Items2"), resources.GetString("ComboBoxFast10.Items3"), resources.GetString("ComboBoxFast10.Items4"), resources.GetString("ComboBoxFast10.Items5"), resources.GetString("ComboBoxFast10.Items6"), resources.GetString("ComboBoxFast10.Items7"), resources.GetString("ComboBoxFast10.Items8"), resources.GetString("ComboBoxFast10.Items9"), resources.GetString("ComboBoxFast10.Items10"), resources.GetString("ComboBoxFast10.Items11"), resources.GetString("ComboBoxFast10.Items12"), resources.GetString("ComboBoxFast10.Items13"), resources.GetString("ComboBoxFast10.Items14"), resources.GetString("ComboBoxFast10.Items15")})
        Me.ComboBoxFast10.Name = "ComboBoxFast10"
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Name = "Label234"
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Name = "Label236"
        Me.ComboBoxFast9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast9, "ComboBoxFast9")
        Me.ComboBoxFast9.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast9.FormattingEnabled = True
        Me.ComboBoxFast9.Items.AddRange(New Object() {resources.GetString("ComboBoxFast9.Items"), resources.GetString("ComboBoxFast9.Items1"), resources.GetString("ComboBoxFast9.Items2"), resources.GetString("ComboBoxFast9.Items3"), resources.GetString("ComboBoxFast9.Items4"), resources.GetString("ComboBoxFast9.Items5"), resources.GetString("ComboBoxFast9.Items6"), resources.GetString("ComboBoxFast9.Items7"), resources.GetString("ComboBoxFast9.Items8"), resources.GetString("ComboBoxFast9.Items9"), resources.GetString("ComboBoxFast9.Items10"), resources.GetString("ComboBoxFast9.Items11"), resources.GetString("ComboBoxFast9.Items12"), resources.GetString("ComboBoxFast9.Items13"), resources.GetString("ComboBoxFast9.Items14"), resources.GetString("ComboBoxFast9.Items15")})
        Me.ComboBoxFast9.Name = "ComboBoxFast9"
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Name = "Label192"
        Me.ComboBoxFast4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast4, "ComboBoxFast4")
        Me.ComboBoxFast4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast4.FormattingEnabled = True
        Me.ComboBoxFast4.Items.AddRange(New Object() {resources.GetString("ComboBoxFast4.Items"), resources.GetString("ComboBoxFast4.Items1"), resources.GetString("ComboBoxFast4.Items2"), resources.GetString("ComboBoxFast4.Items3"), resources.GetString("ComboBoxFast4.Items4"), resources.GetString("ComboBoxFast4.Items5"), resources.GetString("ComboBoxFast4.Items6"), resources.GetString("ComboBoxFast4.Items7"), resources.GetString("ComboBoxFast4.Items8"), resources.GetString("ComboBoxFast4.Items9"), resources.GetString("ComboBoxFast4.Items10"), resources.GetString("ComboBoxFast4.Items11"), resources.GetString("ComboBoxFast4.Items12"), resources.GetString("ComboBoxFast4.Items13"), resources.GetString("ComboBoxFast4.Items14"), resources.GetString("ComboBoxFast4.Items15")})
        Me.ComboBoxFast4.Name = "ComboBoxFast4"
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Name = "Label199"
        Me.ComboBoxFast7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast7, "ComboBoxFast7")
        Me.ComboBoxFast7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast7.FormattingEnabled = True
        Me.ComboBoxFast7.Items.AddRange(New Object() {resources.GetString("ComboBoxFast7.Items"), resources.GetString("ComboBoxFast7.Items1"), resources.GetString("ComboBoxFast7.Items2"), resources.GetString("ComboBoxFast7.Items3"), resources.GetString("ComboBoxFast7.Items4"), resources.GetString("ComboBoxFast7.Items5"), resources.GetString("ComboBoxFast7.Items6"), resources.GetString("ComboBoxFast7.Items7"), resources.GetString("ComboBoxFast7.Items8"), resources.GetString("ComboBoxFast7.Items9"), resources.GetString("ComboBoxFast7.Items10"), resources.GetString("ComboBoxFast7.Items11"), resources.GetString("ComboBoxFast7.Items12"), resources.GetString("ComboBoxFast7.Items13"), resources.GetString("ComboBoxFast7.Items14"), resources.GetString("ComboBoxFast7.Items15")})
        Me.ComboBoxFast7.Name = "ComboBoxFast7"
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Name = "Label210"
        Me.ComboBoxFast6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast6, "ComboBoxFast6")
        Me.ComboBoxFast6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast6.FormattingEnabled = True
        Me.ComboBoxFast6.Items.AddRange(New Object() {resources.GetString("ComboBoxFast6.Items"), resources.GetString("ComboBoxFast6.Items1"), resources.GetString("ComboBoxFast6.Items2"), resources.GetString("ComboBoxFast6.Items3"), resources.GetString("ComboBoxFast6.Items4"), resources.GetString("ComboBoxFast6.Items5"), resources.GetString("ComboBoxFast6.Items6"), resources.GetString("ComboBoxFast6.Items7"), resources.GetString("ComboBoxFast6.Items8"), resources.GetString("ComboBoxFast6.Items9"), resources.GetString("ComboBoxFast6.Items10"), resources.GetString("ComboBoxFast6.Items11"), resources.GetString("ComboBoxFast6.Items12"), resources.GetString("ComboBoxFast6.Items13"), resources.GetString("ComboBoxFast6.Items14"), resources.GetString("ComboBoxFast6.Items15")})
        Me.ComboBoxFast6.Name = "ComboBoxFast6"
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.ForeColor = System.Drawing.Color.White
        Me.Label211.Name = "Label211"
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Name = "Label213"
        Me.ComboBoxFast5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast5, "ComboBoxFast5")
        Me.ComboBoxFast5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast5.FormattingEnabled = True
        Me.ComboBoxFast5.Items.AddRange(New Object() {resources.GetString("ComboBoxFast5.Items"), resources.GetString("ComboBoxFast5.Items1"), resources.GetString("ComboBoxFast5.Items2"), resources.GetString("ComboBoxFast5.Items3"), resources.GetString("ComboBoxFast5.Items4"), resources.GetString("ComboBoxFast5.Items5"), resources.GetString("ComboBoxFast5.Items6"), resources.GetString("ComboBoxFast5.Items7"), resources.GetString("ComboBoxFast5.Items8"), resources.GetString("ComboBoxFast5.Items9"), resources.GetString("ComboBoxFast5.Items10"), resources.GetString("ComboBoxFast5.Items11"), resources.GetString("ComboBoxFast5.Items12"), resources.GetString("ComboBoxFast5.Items13"), resources.GetString("ComboBoxFast5.Items14"), resources.GetString("ComboBoxFast5.Items15")})
        Me.ComboBoxFast5.Name = "ComboBoxFast5"
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.Name = "Label243"
        Me.ComboBoxFast0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast0, "ComboBoxFast0")
        Me.ComboBoxFast0.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast0.FormattingEnabled = True
        Me.ComboBoxFast0.Items.AddRange(New Object() {resources.GetString("ComboBoxFast0.Items"), resources.GetString("ComboBoxFast0.Items1"), resources.GetString("ComboBoxFast0.Items2"), resources.GetString("ComboBoxFast0.Items3"), resources.GetString("ComboBoxFast0.Items4"), resources.GetString("ComboBoxFast0.Items5"), resources.GetString("ComboBoxFast0.Items6"), resources.GetString("ComboBoxFast0.Items7"), resources.GetString("ComboBoxFast0.Items8"), resources.GetString("ComboBoxFast0.Items9"), resources.GetString("ComboBoxFast0.Items10"), resources.GetString("ComboBoxFast0.Items11"), resources.GetString("ComboBoxFast0.Items12"), resources.GetString("ComboBoxFast0.Items13"), resources.GetString("ComboBoxFast0.Items14"), resources.GetString("ComboBoxFast0.Items15")})
        Me.ComboBoxFast0.Name = "ComboBoxFast0"
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.ForeColor = System.Drawing.Color.White
        Me.Label230.Name = "Label230"
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.ForeColor = System.Drawing.Color.White
        Me.Label233.Name = "Label233"
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Name = "Label197"
        Me.ComboBoxFast3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast3, "ComboBoxFast3")
        Me.ComboBoxFast3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast3.FormattingEnabled = True
        Me.ComboBoxFast3.Items.AddRange(New Object() {resources.GetString("ComboBoxFast3.Items"), resources.GetString("ComboBoxFast3.Items1"), resources.GetString("ComboBoxFast3.Items2"), resources.GetString("ComboBoxFast3.Items3"), resources.GetString("ComboBoxFast3.Items4"), resources.GetString("ComboBoxFast3.Items5"), resources.GetString("ComboBoxFast3.Items6"), resources.GetString("ComboBoxFast3.Items7"), resources.GetString("ComboBoxFast3.Items8"), resources.GetString("ComboBoxFast3.Items9"), resources.GetString("ComboBoxFast3.Items10"), resources.GetString("ComboBoxFast3.Items11"), resources.GetString("ComboBoxFast3.Items12"), resources.GetString("ComboBoxFast3.Items13"), resources.GetString("ComboBoxFast3.Items14"), resources.GetString("ComboBoxFast3.Items15")})
        Me.ComboBoxFast3.Name = "ComboBoxFast3"
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Name = "Label195"
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Name = "Label189"
        Me.ComboBoxFast2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast2, "ComboBoxFast2")
        Me.ComboBoxFast2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast2.FormattingEnabled = True
        Me.ComboBoxFast2.Items.AddRange(New Object() {resources.GetString("ComboBoxFast2.Items"), resources.GetString("ComboBoxFast2.Items1"), resources.GetString("ComboBoxFast2.Items2"), resources.GetString("ComboBoxFast2.Items3"), resources.GetString("ComboBoxFast2.Items4"), resources.GetString("ComboBoxFast2.Items5"), resources.GetString("ComboBoxFast2.Items6"), resources.GetString("ComboBoxFast2.Items7"), resources.GetString("ComboBoxFast2.Items8"), resources.GetString("ComboBoxFast2.Items9"), resources.GetString("ComboBoxFast2.Items10"), resources.GetString("ComboBoxFast2.Items11"), resources.GetString("ComboBoxFast2.Items12"), resources.GetString("ComboBoxFast2.Items13"), resources.GetString("ComboBoxFast2.Items14"), resources.GetString("ComboBoxFast2.Items15")})
        Me.ComboBoxFast2.Name = "ComboBoxFast2"
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.ForeColor = System.Drawing.Color.White
        Me.Label186.Name = "Label186"
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Name = "Label180"
        Me.ComboBoxFast1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFast1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFast1, "ComboBoxFast1")
        Me.ComboBoxFast1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFast1.FormattingEnabled = True
        Me.ComboBoxFast1.Items.AddRange(New Object() {resources.GetString("ComboBoxFast1.Items"), resources.GetString("ComboBoxFast1.Items1"), resources.GetString("ComboBoxFast1.Items2"), resources.GetString("ComboBoxFast1.Items3"), resources.GetString("ComboBoxFast1.Items4"), resources.GetString("ComboBoxFast1.Items5"), resources.GetString("ComboBoxFast1.Items6"), resources.GetString("ComboBoxFast1.Items7"), resources.GetString("ComboBoxFast1.Items8"), resources.GetString("ComboBoxFast1.Items9"), resources.GetString("ComboBoxFast1.Items10"), resources.GetString("ComboBoxFast1.Items11"), resources.GetString("ComboBoxFast1.Items12"), resources.GetString("ComboBoxFast1.Items13"), resources.GetString("ComboBoxFast1.Items14"), resources.GetString("ComboBoxFast1.Items15")})
        Me.ComboBoxFast1.Name = "ComboBoxFast1"
        Me.TabPage31.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.Controls.Add(Me.DratefenGroupBoxAllarmeIncr1)
        Me.TabPage31.Controls.Add(Me.ComboBoxAbilitaIncrementoIN1)
        Me.TabPage31.Controls.Add(Me.Label342)
        Me.TabPage31.Controls.Add(Me.Label343)
        Me.TabPage31.Name = "TabPage31"
        Me.DratefenGroupBoxAllarmeIncr1.Controls.Add(Me.ComboBoxTempoIncrementoIN1)
        Me.DratefenGroupBoxAllarmeIncr1.Controls.Add(Me.Label340)
        Me.DratefenGroupBoxAllarmeIncr1.Controls.Add(Me.TextBoxAlarmIncr1)
        Me.DratefenGroupBoxAllarmeIncr1.Controls.Add(Me.NumericUpDownSoglia1)
        Me.DratefenGroupBoxAllarmeIncr1.Controls.Add(Me.Label341)
        Me.DratefenGroupBoxAllarmeIncr1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxAllarmeIncr1, "DratefenGroupBoxAllarmeIncr1")
        Me.DratefenGroupBoxAllarmeIncr1.Name = "DratefenGroupBoxAllarmeIncr1"
        Me.DratefenGroupBoxAllarmeIncr1.TabStop = False
        Me.ComboBoxTempoIncrementoIN1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTempoIncrementoIN1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTempoIncrementoIN1, "ComboBoxTempoIncrementoIN1")
        Me.ComboBoxTempoIncrementoIN1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTempoIncrementoIN1.FormattingEnabled = True
        Me.ComboBoxTempoIncrementoIN1.Items.AddRange(New Object() {resources.GetString("ComboBoxTempoIncrementoIN1.Items"), resources.GetString("ComboBoxTempoIncrementoIN1.Items1"), resources.GetString("ComboBoxTempoIncrementoIN1.Items2")})
        Me.ComboBoxTempoIncrementoIN1.Name = "ComboBoxTempoIncrementoIN1"
        resources.ApplyResources(Me.Label340, "Label340")
        Me.Label340.ForeColor = System.Drawing.Color.Black
        Me.Label340.Name = "Label340"
        resources.ApplyResources(Me.TextBoxAlarmIncr1, "TextBoxAlarmIncr1")
        Me.TextBoxAlarmIncr1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmIncr1.Name = "TextBoxAlarmIncr1"
        Me.NumericUpDownSoglia1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownSoglia1, "NumericUpDownSoglia1")
        Me.NumericUpDownSoglia1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownSoglia1.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDownSoglia1.Name = "NumericUpDownSoglia1"
        Me.NumericUpDownSoglia1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.ForeColor = System.Drawing.Color.Black
        Me.Label341.Name = "Label341"
        Me.ComboBoxAbilitaIncrementoIN1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaIncrementoIN1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaIncrementoIN1, "ComboBoxAbilitaIncrementoIN1")
        Me.ComboBoxAbilitaIncrementoIN1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaIncrementoIN1.FormattingEnabled = True
        Me.ComboBoxAbilitaIncrementoIN1.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaIncrementoIN1.Items"), resources.GetString("ComboBoxAbilitaIncrementoIN1.Items1")})
        Me.ComboBoxAbilitaIncrementoIN1.Name = "ComboBoxAbilitaIncrementoIN1"
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.Name = "Label342"
        resources.ApplyResources(Me.Label343, "Label343")
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Name = "Label343"
        Me.TabPage32.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.Controls.Add(Me.DratefenGroupBoxAllarmeIncr4)
        Me.TabPage32.Controls.Add(Me.ComboBoxAbilitaIncrementoIN4)
        Me.TabPage32.Controls.Add(Me.Label339)
        Me.TabPage32.Controls.Add(Me.DratefenGroupBoxAllarmeIncr3)
        Me.TabPage32.Controls.Add(Me.ComboBoxAbilitaIncrementoIN3)
        Me.TabPage32.Controls.Add(Me.Label347)
        Me.TabPage32.Controls.Add(Me.Label348)
        Me.TabPage32.Name = "TabPage32"
        Me.DratefenGroupBoxAllarmeIncr4.Controls.Add(Me.ComboBoxTempoIncrementoIN4)
        Me.DratefenGroupBoxAllarmeIncr4.Controls.Add(Me.Label336)
        Me.DratefenGroupBoxAllarmeIncr4.Controls.Add(Me.TextBoxAlarmIncr4)
        Me.DratefenGroupBoxAllarmeIncr4.Controls.Add(Me.NumericUpDownSoglia4)
        Me.DratefenGroupBoxAllarmeIncr4.Controls.Add(Me.Label337)
        Me.DratefenGroupBoxAllarmeIncr4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAllarmeIncr4, "DratefenGroupBoxAllarmeIncr4")
        Me.DratefenGroupBoxAllarmeIncr4.Name = "DratefenGroupBoxAllarmeIncr4"
        Me.DratefenGroupBoxAllarmeIncr4.TabStop = False
        Me.ComboBoxTempoIncrementoIN4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTempoIncrementoIN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTempoIncrementoIN4, "ComboBoxTempoIncrementoIN4")
        Me.ComboBoxTempoIncrementoIN4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTempoIncrementoIN4.FormattingEnabled = True
        Me.ComboBoxTempoIncrementoIN4.Items.AddRange(New Object() {resources.GetString("ComboBoxTempoIncrementoIN4.Items"), resources.GetString("ComboBoxTempoIncrementoIN4.Items1"), resources.GetString("ComboBoxTempoIncrementoIN4.Items2")})
        Me.ComboBoxTempoIncrementoIN4.Name = "ComboBoxTempoIncrementoIN4"
        resources.ApplyResources(Me.Label336, "Label336")
        Me.Label336.ForeColor = System.Drawing.Color.White
        Me.Label336.Name = "Label336"
        resources.ApplyResources(Me.TextBoxAlarmIncr4, "TextBoxAlarmIncr4")
        Me.TextBoxAlarmIncr4.Name = "TextBoxAlarmIncr4"
        Me.NumericUpDownSoglia4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownSoglia4, "NumericUpDownSoglia4")
        Me.NumericUpDownSoglia4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownSoglia4.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDownSoglia4.Name = "NumericUpDownSoglia4"
        Me.NumericUpDownSoglia4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Label337, "Label337")
        Me.Label337.ForeColor = System.Drawing.Color.White
        Me.Label337.Name = "Label337"
        Me.ComboBoxAbilitaIncrementoIN4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaIncrementoIN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaIncrementoIN4, "ComboBoxAbilitaIncrementoIN4")
        Me.ComboBoxAbilitaIncrementoIN4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaIncrementoIN4.FormattingEnabled = True
        Me.ComboBoxAbilitaIncrementoIN4.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaIncrementoIN4.Items"), resources.GetString("ComboBoxAbilitaIncrementoIN4.Items1")})
        Me.ComboBoxAbilitaIncrementoIN4.Name = "ComboBoxAbilitaIncrementoIN4"
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.ForeColor = System.Drawing.Color.White
        Me.Label339.Name = "Label339"
        Me.DratefenGroupBoxAllarmeIncr3.Controls.Add(Me.ComboBoxTempoIncrementoIN3)
        Me.DratefenGroupBoxAllarmeIncr3.Controls.Add(Me.Label344)
        Me.DratefenGroupBoxAllarmeIncr3.Controls.Add(Me.TextBoxAlarmIncr3)
        Me.DratefenGroupBoxAllarmeIncr3.Controls.Add(Me.NumericUpDownSoglia3)
        Me.DratefenGroupBoxAllarmeIncr3.Controls.Add(Me.Label346)
        Me.DratefenGroupBoxAllarmeIncr3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAllarmeIncr3, "DratefenGroupBoxAllarmeIncr3")
        Me.DratefenGroupBoxAllarmeIncr3.Name = "DratefenGroupBoxAllarmeIncr3"
        Me.DratefenGroupBoxAllarmeIncr3.TabStop = False
        Me.ComboBoxTempoIncrementoIN3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTempoIncrementoIN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTempoIncrementoIN3, "ComboBoxTempoIncrementoIN3")
        Me.ComboBoxTempoIncrementoIN3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTempoIncrementoIN3.FormattingEnabled = True
        Me.ComboBoxTempoIncrementoIN3.Items.AddRange(New Object() {resources.GetString("ComboBoxTempoIncrementoIN3.Items"), resources.GetString("ComboBoxTempoIncrementoIN3.Items1"), resources.GetString("ComboBoxTempoIncrementoIN3.Items2")})
        Me.ComboBoxTempoIncrementoIN3.Name = "ComboBoxTempoIncrementoIN3"
        resources.ApplyResources(Me.Label344, "Label344")
        Me.Label344.ForeColor = System.Drawing.Color.White
        Me.Label344.Name = "Label344"
        resources.ApplyResources(Me.TextBoxAlarmIncr3, "TextBoxAlarmIncr3")
        Me.TextBoxAlarmIncr3.Name = "TextBoxAlarmIncr3"
        Me.NumericUpDownSoglia3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownSoglia3, "NumericUpDownSoglia3")
        Me.NumericUpDownSoglia3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownSoglia3.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDownSoglia3.Name = "NumericUpDownSoglia3"
        Me.NumericUpDownSoglia3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.ForeColor = System.Drawing.Color.White
        Me.Label346.Name = "Label346"
        Me.ComboBoxAbilitaIncrementoIN3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaIncrementoIN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaIncrementoIN3, "ComboBoxAbilitaIncrementoIN3")
        Me.ComboBoxAbilitaIncrementoIN3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaIncrementoIN3.FormattingEnabled = True
        Me.ComboBoxAbilitaIncrementoIN3.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaIncrementoIN3.Items"), resources.GetString("ComboBoxAbilitaIncrementoIN3.Items1")})
        Me.ComboBoxAbilitaIncrementoIN3.Name = "ComboBoxAbilitaIncrementoIN3"
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.ForeColor = System.Drawing.Color.White
        Me.Label347.Name = "Label347"
        resources.ApplyResources(Me.Label348, "Label348")
        Me.Label348.ForeColor = System.Drawing.Color.White
        Me.Label348.Name = "Label348"
        Me.TabPage37.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.Controls.Add(Me.DratefenGroupBox21)
        Me.TabPage37.Controls.Add(Me.Label380)
        Me.TabPage37.Controls.Add(Me.DratefenGroupBox17)
        Me.TabPage37.Controls.Add(Me.DratefenGroupBoxComandoCostoZero)
        Me.TabPage37.Controls.Add(Me.Label182)
        Me.TabPage37.Controls.Add(Me.ComboBoxComandoCostoZeroEnable)
        Me.TabPage37.Controls.Add(Me.Label183)
        Me.TabPage37.Controls.Add(Me.DratefenGroupBoxDurataSquillo)
        Me.TabPage37.Name = "TabPage37"
        Me.DratefenGroupBox21.Controls.Add(Me.ComboBoxRingAckDati)
        Me.DratefenGroupBox21.Controls.Add(Me.Label374)
        Me.DratefenGroupBox21.Controls.Add(Me.comboBoxRingAckVoce)
        resources.ApplyResources(Me.DratefenGroupBox21, "DratefenGroupBox21")
        Me.DratefenGroupBox21.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox21.Name = "DratefenGroupBox21"
        Me.DratefenGroupBox21.TabStop = False
        Me.ComboBoxRingAckDati.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxRingAckDati.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxRingAckDati, "ComboBoxRingAckDati")
        Me.ComboBoxRingAckDati.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRingAckDati.FormattingEnabled = True
        Me.ComboBoxRingAckDati.Items.AddRange(New Object() {resources.GetString("ComboBoxRingAckDati.Items"), resources.GetString("ComboBoxRingAckDati.Items1")})
        Me.ComboBoxRingAckDati.Name = "ComboBoxRingAckDati"
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Name = "Label374"
        Me.comboBoxRingAckVoce.BackColor = System.Drawing.Color.LightSkyBlue
        Me.comboBoxRingAckVoce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboBoxRingAckVoce, "comboBoxRingAckVoce")
        Me.comboBoxRingAckVoce.ForeColor = System.Drawing.Color.Black
        Me.comboBoxRingAckVoce.FormattingEnabled = True
        Me.comboBoxRingAckVoce.Items.AddRange(New Object() {resources.GetString("comboBoxRingAckVoce.Items"), resources.GetString("comboBoxRingAckVoce.Items1"), resources.GetString("comboBoxRingAckVoce.Items2")})
        Me.comboBoxRingAckVoce.Name = "comboBoxRingAckVoce"
    End Sub
End Class

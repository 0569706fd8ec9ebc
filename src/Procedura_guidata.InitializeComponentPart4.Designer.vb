Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.ComboBoxComandoIN1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label118)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label119)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label132)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.CheckBoxEseguiAzioneIN1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.CheckBoxInviaSMSIN1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.LabelTestoSMS1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label473)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.TextBoxAlarmTextIN1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.ComboBoxAlarmIN1Type)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.NumericUpDownDelayIN1)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label474)
        Me.DratefenGroupBoxAllarme1.Controls.Add(Me.Label475)
        Me.DratefenGroupBoxAllarme1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxAllarme1, "DratefenGroupBoxAllarme1")
        Me.DratefenGroupBoxAllarme1.Name = "DratefenGroupBoxAllarme1"
        Me.DratefenGroupBoxAllarme1.TabStop = False
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Name = "Label148"
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Name = "Label169"
        '
        'CheckBoxEseguiAzioneIN1R
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneIN1R, "CheckBoxEseguiAzioneIN1R")
        Me.CheckBoxEseguiAzioneIN1R.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEseguiAzioneIN1R.Name = "CheckBoxEseguiAzioneIN1R"
        Me.CheckBoxEseguiAzioneIN1R.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSIN1R
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSIN1R, "CheckBoxInviaSMSIN1R")
        Me.CheckBoxInviaSMSIN1R.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxInviaSMSIN1R.Name = "CheckBoxInviaSMSIN1R"
        Me.CheckBoxInviaSMSIN1R.UseVisualStyleBackColor = True
        '
        'LabelTestoSMS1R
        '
        resources.ApplyResources(Me.LabelTestoSMS1R, "LabelTestoSMS1R")
        Me.LabelTestoSMS1R.ForeColor = System.Drawing.Color.Black
        Me.LabelTestoSMS1R.Name = "LabelTestoSMS1R"
        '
        'TextBoxAlarmTextIN1R
        '
        resources.ApplyResources(Me.TextBoxAlarmTextIN1R, "TextBoxAlarmTextIN1R")
        Me.TextBoxAlarmTextIN1R.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmTextIN1R.Name = "TextBoxAlarmTextIN1R"
        '
        'LabelSecondiIN1R
        '
        resources.ApplyResources(Me.LabelSecondiIN1R, "LabelSecondiIN1R")
        Me.LabelSecondiIN1R.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiIN1R.Name = "LabelSecondiIN1R"
        '
        'LabelComandoDaEseguire1R
        '
        resources.ApplyResources(Me.LabelComandoDaEseguire1R, "LabelComandoDaEseguire1R")
        Me.LabelComandoDaEseguire1R.ForeColor = System.Drawing.Color.Black
        Me.LabelComandoDaEseguire1R.Name = "LabelComandoDaEseguire1R"
        '
        'TextBoxSecondiIN1R
        '
        Me.TextBoxSecondiIN1R.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiIN1R, "TextBoxSecondiIN1R")
        Me.TextBoxSecondiIN1R.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiIN1R.Name = "TextBoxSecondiIN1R"
        Me.TextBoxSecondiIN1R.ReadOnly = True
        '
        'ComboBoxComandoIN1R
        '
        Me.ComboBoxComandoIN1R.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoIN1R.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoIN1R, "ComboBoxComandoIN1R")
        Me.ComboBoxComandoIN1R.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoIN1R.FormattingEnabled = True
        Me.ComboBoxComandoIN1R.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoIN1R.Items"), resources.GetString("ComboBoxComandoIN1R.Items1"), resources.GetString("ComboBoxComandoIN1R.Items2"), resources.GetString("ComboBoxComandoIN1R.Items3"), resources.GetString("ComboBoxComandoIN1R.Items4"), resources.GetString("ComboBoxComandoIN1R.Items5"), resources.GetString("ComboBoxComandoIN1R.Items6"), resources.GetString("ComboBoxComandoIN1R.Items7"), resources.GetString("ComboBoxComandoIN1R.Items8"), resources.GetString("ComboBoxComandoIN1R.Items9"), resources.GetString("ComboBoxComandoIN1R.Items10"), resources.GetString("ComboBoxComandoIN1R.Items11"), resources.GetString("ComboBoxComandoIN1R.Items12"), resources.GetString("ComboBoxComandoIN1R.Items13"), resources.GetString("ComboBoxComandoIN1R.Items14"), resources.GetString("ComboBoxComandoIN1R.Items15")})
        Me.ComboBoxComandoIN1R.Name = "ComboBoxComandoIN1R"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'ComboBoxAlarmEnableIN1R
        '
        Me.ComboBoxAlarmEnableIN1R.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableIN1R.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableIN1R, "ComboBoxAlarmEnableIN1R")
        Me.ComboBoxAlarmEnableIN1R.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableIN1R.FormattingEnabled = True
        Me.ComboBoxAlarmEnableIN1R.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableIN1R.Items"), resources.GetString("ComboBoxAlarmEnableIN1R.Items1")})
        Me.ComboBoxAlarmEnableIN1R.Name = "ComboBoxAlarmEnableIN1R"
        '
        'NumericUpDownDelayIN1R
        '
        Me.NumericUpDownDelayIN1R.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownDelayIN1R, "NumericUpDownDelayIN1R")
        Me.NumericUpDownDelayIN1R.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayIN1R.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownDelayIN1R.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDelayIN1R.Name = "NumericUpDownDelayIN1R"
        Me.NumericUpDownDelayIN1R.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'LabelSecondiIN1
        '
        resources.ApplyResources(Me.LabelSecondiIN1, "LabelSecondiIN1")
        Me.LabelSecondiIN1.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiIN1.Name = "LabelSecondiIN1"
        '
        'LabelComandoDaEseguire1
        '
        resources.ApplyResources(Me.LabelComandoDaEseguire1, "LabelComandoDaEseguire1")
        Me.LabelComandoDaEseguire1.ForeColor = System.Drawing.Color.Black
        Me.LabelComandoDaEseguire1.Name = "LabelComandoDaEseguire1"
        '
        'TextBoxSecondiIN1
        '
        Me.TextBoxSecondiIN1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiIN1, "TextBoxSecondiIN1")
        Me.TextBoxSecondiIN1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiIN1.Name = "TextBoxSecondiIN1"
        Me.TextBoxSecondiIN1.ReadOnly = True
        '
        'ComboBoxComandoIN1
        '
        Me.ComboBoxComandoIN1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoIN1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoIN1, "ComboBoxComandoIN1")
        Me.ComboBoxComandoIN1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoIN1.FormattingEnabled = True
        Me.ComboBoxComandoIN1.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoIN1.Items"), resources.GetString("ComboBoxComandoIN1.Items1"), resources.GetString("ComboBoxComandoIN1.Items2"), resources.GetString("ComboBoxComandoIN1.Items3"), resources.GetString("ComboBoxComandoIN1.Items4"), resources.GetString("ComboBoxComandoIN1.Items5"), resources.GetString("ComboBoxComandoIN1.Items6"), resources.GetString("ComboBoxComandoIN1.Items7"), resources.GetString("ComboBoxComandoIN1.Items8"), resources.GetString("ComboBoxComandoIN1.Items9"), resources.GetString("ComboBoxComandoIN1.Items10"), resources.GetString("ComboBoxComandoIN1.Items11"), resources.GetString("ComboBoxComandoIN1.Items12"), resources.GetString("ComboBoxComandoIN1.Items13"), resources.GetString("ComboBoxComandoIN1.Items14"), resources.GetString("ComboBoxComandoIN1.Items15")})
        Me.ComboBoxComandoIN1.Name = "ComboBoxComandoIN1"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Name = "Label118"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Name = "Label119"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Name = "Label132"
        '
        'CheckBoxEseguiAzioneIN1
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneIN1, "CheckBoxEseguiAzioneIN1")
        Me.CheckBoxEseguiAzioneIN1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEseguiAzioneIN1.Name = "CheckBoxEseguiAzioneIN1"
        Me.CheckBoxEseguiAzioneIN1.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSIN1
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSIN1, "CheckBoxInviaSMSIN1")
        Me.CheckBoxInviaSMSIN1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxInviaSMSIN1.Name = "CheckBoxInviaSMSIN1"
        Me.CheckBoxInviaSMSIN1.UseVisualStyleBackColor = True
        '
        'LabelTestoSMS1
        '
        resources.ApplyResources(Me.LabelTestoSMS1, "LabelTestoSMS1")
        Me.LabelTestoSMS1.ForeColor = System.Drawing.Color.Black
        Me.LabelTestoSMS1.Name = "LabelTestoSMS1"
        '
        'Label473
        '
        resources.ApplyResources(Me.Label473, "Label473")
        Me.Label473.ForeColor = System.Drawing.Color.Black
        Me.Label473.Name = "Label473"
        '
        'TextBoxAlarmTextIN1
        '
        resources.ApplyResources(Me.TextBoxAlarmTextIN1, "TextBoxAlarmTextIN1")
        Me.TextBoxAlarmTextIN1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmTextIN1.Name = "TextBoxAlarmTextIN1"
        '
        'ComboBoxAlarmIN1Type
        '
        Me.ComboBoxAlarmIN1Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmIN1Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmIN1Type, "ComboBoxAlarmIN1Type")
        Me.ComboBoxAlarmIN1Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmIN1Type.FormattingEnabled = True
        Me.ComboBoxAlarmIN1Type.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmIN1Type.Items"), resources.GetString("ComboBoxAlarmIN1Type.Items1")})
        Me.ComboBoxAlarmIN1Type.Name = "ComboBoxAlarmIN1Type"
        '
        'NumericUpDownDelayIN1
        '
        Me.NumericUpDownDelayIN1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownDelayIN1, "NumericUpDownDelayIN1")
        Me.NumericUpDownDelayIN1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayIN1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownDelayIN1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDelayIN1.Name = "NumericUpDownDelayIN1"
        Me.NumericUpDownDelayIN1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label474
        '
        resources.ApplyResources(Me.Label474, "Label474")
        Me.Label474.ForeColor = System.Drawing.Color.Black
        Me.Label474.Name = "Label474"
        '
        'Label475
        '
        resources.ApplyResources(Me.Label475, "Label475")
        Me.Label475.ForeColor = System.Drawing.Color.Black
        Me.Label475.Name = "Label475"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Controls.Add(Me.Label91)
        Me.TabPage12.Controls.Add(Me.ComboBoxAlarmEnableIN2)
        Me.TabPage12.Controls.Add(Me.DratefenGroupBoxAllarme2)
        Me.TabPage12.Controls.Add(Me.Label261)
        Me.TabPage12.ForeColor = System.Drawing.Color.Beige
        Me.TabPage12.Name = "TabPage12"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Name = "Label91"
        '
        'ComboBoxAlarmEnableIN2
        '
        Me.ComboBoxAlarmEnableIN2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableIN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableIN2, "ComboBoxAlarmEnableIN2")
        Me.ComboBoxAlarmEnableIN2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableIN2.FormattingEnabled = True
        Me.ComboBoxAlarmEnableIN2.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableIN2.Items"), resources.GetString("ComboBoxAlarmEnableIN2.Items1")})
        Me.ComboBoxAlarmEnableIN2.Name = "ComboBoxAlarmEnableIN2"
        '
        'DratefenGroupBoxAllarme2
        '
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.LabelSecondiIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.LabelComandoDaEseguire2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.TextBoxSecondiIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.ComboBoxComandoIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.Label126)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.Label127)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.Label128)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.CheckBoxEseguiAzioneIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.CheckBoxInviaSMSIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.LabelTestoSMS2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.Label134)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.TextBoxAlarmTextIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.ComboBoxAlarmIN2Type)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.NumericUpDownDelayIN2)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.Label259)
        Me.DratefenGroupBoxAllarme2.Controls.Add(Me.Label260)
        Me.DratefenGroupBoxAllarme2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxAllarme2, "DratefenGroupBoxAllarme2")
        Me.DratefenGroupBoxAllarme2.Name = "DratefenGroupBoxAllarme2"
        Me.DratefenGroupBoxAllarme2.TabStop = False
        '
        'LabelSecondiIN2
        '
        resources.ApplyResources(Me.LabelSecondiIN2, "LabelSecondiIN2")
        Me.LabelSecondiIN2.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiIN2.Name = "LabelSecondiIN2"
        '
        'LabelComandoDaEseguire2
        '
        resources.ApplyResources(Me.LabelComandoDaEseguire2, "LabelComandoDaEseguire2")
        Me.LabelComandoDaEseguire2.ForeColor = System.Drawing.Color.White
        Me.LabelComandoDaEseguire2.Name = "LabelComandoDaEseguire2"
        '
        'TextBoxSecondiIN2
        '
        Me.TextBoxSecondiIN2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiIN2, "TextBoxSecondiIN2")
        Me.TextBoxSecondiIN2.Name = "TextBoxSecondiIN2"
        Me.TextBoxSecondiIN2.ReadOnly = True
        '
        'ComboBoxComandoIN2
        '
        Me.ComboBoxComandoIN2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoIN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoIN2, "ComboBoxComandoIN2")
        Me.ComboBoxComandoIN2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoIN2.FormattingEnabled = True
        Me.ComboBoxComandoIN2.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoIN2.Items"), resources.GetString("ComboBoxComandoIN2.Items1"), resources.GetString("ComboBoxComandoIN2.Items2"), resources.GetString("ComboBoxComandoIN2.Items3"), resources.GetString("ComboBoxComandoIN2.Items4"), resources.GetString("ComboBoxComandoIN2.Items5"), resources.GetString("ComboBoxComandoIN2.Items6"), resources.GetString("ComboBoxComandoIN2.Items7"), resources.GetString("ComboBoxComandoIN2.Items8"), resources.GetString("ComboBoxComandoIN2.Items9"), resources.GetString("ComboBoxComandoIN2.Items10"), resources.GetString("ComboBoxComandoIN2.Items11"), resources.GetString("ComboBoxComandoIN2.Items12"), resources.GetString("ComboBoxComandoIN2.Items13"), resources.GetString("ComboBoxComandoIN2.Items14"), resources.GetString("ComboBoxComandoIN2.Items15"), resources.GetString("ComboBoxComandoIN2.Items16"), resources.GetString("ComboBoxComandoIN2.Items17"), resources.GetString("ComboBoxComandoIN2.Items18"), resources.GetString("ComboBoxComandoIN2.Items19"), resources.GetString("ComboBoxComandoIN2.Items20"), resources.GetString("ComboBoxComandoIN2.Items21"), resources.GetString("ComboBoxComandoIN2.Items22"), resources.GetString("ComboBoxComandoIN2.Items23"), resources.GetString("ComboBoxComandoIN2.Items24"), resources.GetString("ComboBoxComandoIN2.Items25"), resources.GetString("ComboBoxComandoIN2.Items26"), resources.GetString("ComboBoxComandoIN2.Items27"), resources.GetString("ComboBoxComandoIN2.Items28"), resources.GetString("ComboBoxComandoIN2.Items29"), resources.GetString("ComboBoxComandoIN2.Items30"), resources.GetString("ComboBoxComandoIN2.Items31"), resources.GetString("ComboBoxComandoIN2.Items32"), resources.GetString("ComboBoxComandoIN2.Items33"), resources.GetString("ComboBoxComandoIN2.Items34"), resources.GetString("ComboBoxComandoIN2.Items35"), resources.GetString("ComboBoxComandoIN2.Items36"), resources.GetString("ComboBoxComandoIN2.Items37"), resources.GetString("ComboBoxComandoIN2.Items38")})
        Me.ComboBoxComandoIN2.Name = "ComboBoxComandoIN2"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Name = "Label126"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Name = "Label127"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Name = "Label128"
        '
        'CheckBoxEseguiAzioneIN2
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneIN2, "CheckBoxEseguiAzioneIN2")
        Me.CheckBoxEseguiAzioneIN2.Name = "CheckBoxEseguiAzioneIN2"
        Me.CheckBoxEseguiAzioneIN2.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSIN2
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSIN2, "CheckBoxInviaSMSIN2")
        Me.CheckBoxInviaSMSIN2.Name = "CheckBoxInviaSMSIN2"
        Me.CheckBoxInviaSMSIN2.UseVisualStyleBackColor = True
        '
        'LabelTestoSMS2
        '
        resources.ApplyResources(Me.LabelTestoSMS2, "LabelTestoSMS2")
        Me.LabelTestoSMS2.ForeColor = System.Drawing.Color.White
        Me.LabelTestoSMS2.Name = "LabelTestoSMS2"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Name = "Label134"
        '
        'TextBoxAlarmTextIN2
        '
        resources.ApplyResources(Me.TextBoxAlarmTextIN2, "TextBoxAlarmTextIN2")
        Me.TextBoxAlarmTextIN2.Name = "TextBoxAlarmTextIN2"
        '
        'ComboBoxAlarmIN2Type
        '
        Me.ComboBoxAlarmIN2Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmIN2Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmIN2Type, "ComboBoxAlarmIN2Type")
        Me.ComboBoxAlarmIN2Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmIN2Type.FormattingEnabled = True
        Me.ComboBoxAlarmIN2Type.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmIN2Type.Items"), resources.GetString("ComboBoxAlarmIN2Type.Items1")})
        Me.ComboBoxAlarmIN2Type.Name = "ComboBoxAlarmIN2Type"
        '
        'NumericUpDownDelayIN2
        '
        Me.NumericUpDownDelayIN2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownDelayIN2, "NumericUpDownDelayIN2")
        Me.NumericUpDownDelayIN2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayIN2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownDelayIN2.Name = "NumericUpDownDelayIN2"
        '
        'Label259
        '
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.ForeColor = System.Drawing.Color.White
        Me.Label259.Name = "Label259"
        '
        'Label260
        '
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.ForeColor = System.Drawing.Color.White
        Me.Label260.Name = "Label260"
        '
        'Label261
        '
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Name = "Label261"
        '
        'TabPage200
        '
        Me.TabPage200.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage200, "TabPage200")
        Me.TabPage200.Controls.Add(Me.Label262)
        Me.TabPage200.Controls.Add(Me.ComboBoxAlarmEnableIN3)
        Me.TabPage200.Controls.Add(Me.DratefenGroupBoxAllarme3)
        Me.TabPage200.Controls.Add(Me.Label484)
        Me.TabPage200.Name = "TabPage200"
        '
        'Label262
        '
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.Color.White
        Me.Label262.Name = "Label262"
        '
        'ComboBoxAlarmEnableIN3
        '
        Me.ComboBoxAlarmEnableIN3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableIN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableIN3, "ComboBoxAlarmEnableIN3")
        Me.ComboBoxAlarmEnableIN3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableIN3.FormattingEnabled = True
        Me.ComboBoxAlarmEnableIN3.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableIN3.Items"), resources.GetString("ComboBoxAlarmEnableIN3.Items1")})
        Me.ComboBoxAlarmEnableIN3.Name = "ComboBoxAlarmEnableIN3"
        '
        'DratefenGroupBoxAllarme3
        '
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.LabelSecondiIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.LabelComandoDaEseguire3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.TextBoxSecondiIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.ComboBoxComandoIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.Label477)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.Label478)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.Label479)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.CheckBoxEseguiAzioneIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.CheckBoxInviaSMSIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.LabelTestoSMS3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.Label481)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.TextBoxAlarmTextIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.ComboBoxAlarmIN3Type)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.NumericUpDownDelayIN3)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.Label482)
        Me.DratefenGroupBoxAllarme3.Controls.Add(Me.Label483)
        Me.DratefenGroupBoxAllarme3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAllarme3, "DratefenGroupBoxAllarme3")
        Me.DratefenGroupBoxAllarme3.Name = "DratefenGroupBoxAllarme3"
        Me.DratefenGroupBoxAllarme3.TabStop = False
        '
        'LabelSecondiIN3
        '
        resources.ApplyResources(Me.LabelSecondiIN3, "LabelSecondiIN3")
        Me.LabelSecondiIN3.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiIN3.Name = "LabelSecondiIN3"
        '
        'LabelComandoDaEseguire3
        '
        resources.ApplyResources(Me.LabelComandoDaEseguire3, "LabelComandoDaEseguire3")
        Me.LabelComandoDaEseguire3.ForeColor = System.Drawing.Color.White
        Me.LabelComandoDaEseguire3.Name = "LabelComandoDaEseguire3"
        '
        'TextBoxSecondiIN3
        '
        Me.TextBoxSecondiIN3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiIN3, "TextBoxSecondiIN3")
        Me.TextBoxSecondiIN3.Name = "TextBoxSecondiIN3"
        Me.TextBoxSecondiIN3.ReadOnly = True
        '
        'ComboBoxComandoIN3
        '
        Me.ComboBoxComandoIN3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoIN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoIN3, "ComboBoxComandoIN3")
        Me.ComboBoxComandoIN3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoIN3.FormattingEnabled = True
        Me.ComboBoxComandoIN3.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoIN3.Items"), resources.GetString("ComboBoxComandoIN3.Items1"), resources.GetString("ComboBoxComandoIN3.Items2"), resources.GetString("ComboBoxComandoIN3.Items3"), resources.GetString("ComboBoxComandoIN3.Items4"), resources.GetString("ComboBoxComandoIN3.Items5"), resources.GetString("ComboBoxComandoIN3.Items6"), resources.GetString("ComboBoxComandoIN3.Items7"), resources.GetString("ComboBoxComandoIN3.Items8"), resources.GetString("ComboBoxComandoIN3.Items9"), resources.GetString("ComboBoxComandoIN3.Items10"), resources.GetString("ComboBoxComandoIN3.Items11"), resources.GetString("ComboBoxComandoIN3.Items12"), resources.GetString("ComboBoxComandoIN3.Items13"), resources.GetString("ComboBoxComandoIN3.Items14"), resources.GetString("ComboBoxComandoIN3.Items15"), resources.GetString("ComboBoxComandoIN3.Items16"), resources.GetString("ComboBoxComandoIN3.Items17"), resources.GetString("ComboBoxComandoIN3.Items18"), resources.GetString("ComboBoxComandoIN3.Items19"), resources.GetString("ComboBoxComandoIN3.Items20"), resources.GetString("ComboBoxComandoIN3.Items21"), resources.GetString("ComboBoxComandoIN3.Items22"), resources.GetString("ComboBoxComandoIN3.Items23"), resources.GetString("ComboBoxComandoIN3.Items24"), resources.GetString("ComboBoxComandoIN3.Items25"), resources.GetString("ComboBoxComandoIN3.Items26"), resources.GetString("ComboBoxComandoIN3.Items27"), resources.GetString("ComboBoxComandoIN3.Items28"), resources.GetString("ComboBoxComandoIN3.Items29"), resources.GetString("ComboBoxComandoIN3.Items30"), resources.GetString("ComboBoxComandoIN3.Items31"), resources.GetString("ComboBoxComandoIN3.Items32"), resources.GetString("ComboBoxComandoIN3.Items33"), resources.GetString("ComboBoxComandoIN3.Items34"), resources.GetString("ComboBoxComandoIN3.Items35"), resources.GetString("ComboBoxComandoIN3.Items36"), resources.GetString("ComboBoxComandoIN3.Items37"), resources.GetString("ComboBoxComandoIN3.Items38")})
        Me.ComboBoxComandoIN3.Name = "ComboBoxComandoIN3"
        '
        'Label477
        '
        resources.ApplyResources(Me.Label477, "Label477")
        Me.Label477.ForeColor = System.Drawing.Color.White
        Me.Label477.Name = "Label477"
        '
        'Label478
        '
        resources.ApplyResources(Me.Label478, "Label478")
        Me.Label478.ForeColor = System.Drawing.Color.White
        Me.Label478.Name = "Label478"
        '
        'Label479
        '
        resources.ApplyResources(Me.Label479, "Label479")
        Me.Label479.ForeColor = System.Drawing.Color.White
        Me.Label479.Name = "Label479"
        '
        'CheckBoxEseguiAzioneIN3
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneIN3, "CheckBoxEseguiAzioneIN3")
        Me.CheckBoxEseguiAzioneIN3.Name = "CheckBoxEseguiAzioneIN3"
        Me.CheckBoxEseguiAzioneIN3.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSIN3
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSIN3, "CheckBoxInviaSMSIN3")
        Me.CheckBoxInviaSMSIN3.Name = "CheckBoxInviaSMSIN3"
        Me.CheckBoxInviaSMSIN3.UseVisualStyleBackColor = True
        '
        'LabelTestoSMS3
        '
        resources.ApplyResources(Me.LabelTestoSMS3, "LabelTestoSMS3")
        Me.LabelTestoSMS3.ForeColor = System.Drawing.Color.White
        Me.LabelTestoSMS3.Name = "LabelTestoSMS3"
        '
        'Label481
        '
        resources.ApplyResources(Me.Label481, "Label481")
        Me.Label481.ForeColor = System.Drawing.Color.White
        Me.Label481.Name = "Label481"
        '
        'TextBoxAlarmTextIN3
        '
        resources.ApplyResources(Me.TextBoxAlarmTextIN3, "TextBoxAlarmTextIN3")
        Me.TextBoxAlarmTextIN3.Name = "TextBoxAlarmTextIN3"
        '
        'ComboBoxAlarmIN3Type
        '
        Me.ComboBoxAlarmIN3Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmIN3Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmIN3Type, "ComboBoxAlarmIN3Type")
        Me.ComboBoxAlarmIN3Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmIN3Type.FormattingEnabled = True
        Me.ComboBoxAlarmIN3Type.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmIN3Type.Items"), resources.GetString("ComboBoxAlarmIN3Type.Items1")})
        Me.ComboBoxAlarmIN3Type.Name = "ComboBoxAlarmIN3Type"
        '
        'NumericUpDownDelayIN3
        '
        Me.NumericUpDownDelayIN3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownDelayIN3, "NumericUpDownDelayIN3")
        Me.NumericUpDownDelayIN3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayIN3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownDelayIN3.Name = "NumericUpDownDelayIN3"
        '
        'Label482
        '
        resources.ApplyResources(Me.Label482, "Label482")
        Me.Label482.ForeColor = System.Drawing.Color.White
        Me.Label482.Name = "Label482"
        '
        'Label483
        '
        resources.ApplyResources(Me.Label483, "Label483")
        Me.Label483.ForeColor = System.Drawing.Color.White
        Me.Label483.Name = "Label483"
        '
        'Label484
        '
        resources.ApplyResources(Me.Label484, "Label484")
        Me.Label484.ForeColor = System.Drawing.Color.White
        Me.Label484.Name = "Label484"
        '
        'TabPage210
        '
        Me.TabPage210.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage210, "TabPage210")
        Me.TabPage210.Controls.Add(Me.Label265)
        Me.TabPage210.Controls.Add(Me.ComboBoxAlarmEnableIN4)
        Me.TabPage210.Controls.Add(Me.DratefenGroupBoxAllarme4)
        Me.TabPage210.Controls.Add(Me.Label488)
        Me.TabPage210.Name = "TabPage210"
        '
        'Label265
        '
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.ForeColor = System.Drawing.Color.White
        Me.Label265.Name = "Label265"
        '
        'ComboBoxAlarmEnableIN4
        '
        Me.ComboBoxAlarmEnableIN4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableIN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableIN4, "ComboBoxAlarmEnableIN4")
        Me.ComboBoxAlarmEnableIN4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableIN4.FormattingEnabled = True
        Me.ComboBoxAlarmEnableIN4.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableIN4.Items"), resources.GetString("ComboBoxAlarmEnableIN4.Items1")})
        Me.ComboBoxAlarmEnableIN4.Name = "ComboBoxAlarmEnableIN4"
        '
        'DratefenGroupBoxAllarme4
        '
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.LabelSecondiIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.LabelComandoDaEseguire4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.TextBoxSecondiIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.ComboBoxComandoIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.Label269)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.Label270)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.Label271)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.CheckBoxEseguiAzioneIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.CheckBoxInviaSMSIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.LabelTestoSMS4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.Label485)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.TextBoxAlarmTextIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.ComboBoxAlarmIN4Type)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.NumericUpDownDelayIN4)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.Label486)
        Me.DratefenGroupBoxAllarme4.Controls.Add(Me.Label487)
        Me.DratefenGroupBoxAllarme4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxAllarme4, "DratefenGroupBoxAllarme4")
        Me.DratefenGroupBoxAllarme4.Name = "DratefenGroupBoxAllarme4"
        Me.DratefenGroupBoxAllarme4.TabStop = False
        '
        'LabelSecondiIN4
        '
        resources.ApplyResources(Me.LabelSecondiIN4, "LabelSecondiIN4")
        Me.LabelSecondiIN4.ForeColor = System.Drawing.Color.White
        Me.LabelSecondiIN4.Name = "LabelSecondiIN4"
        '
        'LabelComandoDaEseguire4
        '
        resources.ApplyResources(Me.LabelComandoDaEseguire4, "LabelComandoDaEseguire4")
        Me.LabelComandoDaEseguire4.ForeColor = System.Drawing.Color.White
        Me.LabelComandoDaEseguire4.Name = "LabelComandoDaEseguire4"
        '
        'TextBoxSecondiIN4
        '
        Me.TextBoxSecondiIN4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TextBoxSecondiIN4, "TextBoxSecondiIN4")
        Me.TextBoxSecondiIN4.Name = "TextBoxSecondiIN4"
        Me.TextBoxSecondiIN4.ReadOnly = True
        '
        'ComboBoxComandoIN4
        '
        Me.ComboBoxComandoIN4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoIN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoIN4, "ComboBoxComandoIN4")
        Me.ComboBoxComandoIN4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoIN4.FormattingEnabled = True
        Me.ComboBoxComandoIN4.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoIN4.Items"), resources.GetString("ComboBoxComandoIN4.Items1"), resources.GetString("ComboBoxComandoIN4.Items2"), resources.GetString("ComboBoxComandoIN4.Items3"), resources.GetString("ComboBoxComandoIN4.Items4"), resources.GetString("ComboBoxComandoIN4.Items5"), resources.GetString("ComboBoxComandoIN4.Items6"), resources.GetString("ComboBoxComandoIN4.Items7"), resources.GetString("ComboBoxComandoIN4.Items8"), resources.GetString("ComboBoxComandoIN4.Items9"), resources.GetString("ComboBoxComandoIN4.Items10"), resources.GetString("ComboBoxComandoIN4.Items11"), resources.GetString("ComboBoxComandoIN4.Items12"), resources.GetString("ComboBoxComandoIN4.Items13"), resources.GetString("ComboBoxComandoIN4.Items14"), resources.GetString("ComboBoxComandoIN4.Items15"), resources.GetString("ComboBoxComandoIN4.Items16"), resources.GetString("ComboBoxComandoIN4.Items17"), resources.GetString("ComboBoxComandoIN4.Items18"), resources.GetString("ComboBoxComandoIN4.Items19"), resources.GetString("ComboBoxComandoIN4.Items20"), resources.GetString("ComboBoxComandoIN4.Items21"), resources.GetString("ComboBoxComandoIN4.Items22"), resources.GetString("ComboBoxComandoIN4.Items23"), resources.GetString("ComboBoxComandoIN4.Items24"), resources.GetString("ComboBoxComandoIN4.Items25"), resources.GetString("ComboBoxComandoIN4.Items26"), resources.GetString("ComboBoxComandoIN4.Items27"), resources.GetString("ComboBoxComandoIN4.Items28"), resources.GetString("ComboBoxComandoIN4.Items29"), resources.GetString("ComboBoxComandoIN4.Items30"), resources.GetString("ComboBoxComandoIN4.Items31"), resources.GetString("ComboBoxComandoIN4.Items32"), resources.GetString("ComboBoxComandoIN4.Items33"), resources.GetString("ComboBoxComandoIN4.Items34"), resources.GetString("ComboBoxComandoIN4.Items35"), resources.GetString("ComboBoxComandoIN4.Items36"), resources.GetString("ComboBoxComandoIN4.Items37"), resources.GetString("ComboBoxComandoIN4.Items38")})
        Me.ComboBoxComandoIN4.Name = "ComboBoxComandoIN4"
        '
        'Label269
        '
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.ForeColor = System.Drawing.Color.White
        Me.Label269.Name = "Label269"
        '
        'Label270
        '
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.ForeColor = System.Drawing.Color.White
        Me.Label270.Name = "Label270"
        '
        'Label271
        '
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.ForeColor = System.Drawing.Color.White
        Me.Label271.Name = "Label271"
        '
        'CheckBoxEseguiAzioneIN4
        '
        resources.ApplyResources(Me.CheckBoxEseguiAzioneIN4, "CheckBoxEseguiAzioneIN4")
        Me.CheckBoxEseguiAzioneIN4.Name = "CheckBoxEseguiAzioneIN4"
        Me.CheckBoxEseguiAzioneIN4.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSIN4
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSIN4, "CheckBoxInviaSMSIN4")
        Me.CheckBoxInviaSMSIN4.Name = "CheckBoxInviaSMSIN4"
        Me.CheckBoxInviaSMSIN4.UseVisualStyleBackColor = True
        '
        'LabelTestoSMS4
        '
        resources.ApplyResources(Me.LabelTestoSMS4, "LabelTestoSMS4")
        Me.LabelTestoSMS4.ForeColor = System.Drawing.Color.White
        Me.LabelTestoSMS4.Name = "LabelTestoSMS4"
        '
        'Label485
        '
        resources.ApplyResources(Me.Label485, "Label485")
        Me.Label485.ForeColor = System.Drawing.Color.White
        Me.Label485.Name = "Label485"
        '
        'TextBoxAlarmTextIN4
        '
        resources.ApplyResources(Me.TextBoxAlarmTextIN4, "TextBoxAlarmTextIN4")
        Me.TextBoxAlarmTextIN4.Name = "TextBoxAlarmTextIN4"
        '
        'ComboBoxAlarmIN4Type
        '
        Me.ComboBoxAlarmIN4Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmIN4Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmIN4Type, "ComboBoxAlarmIN4Type")
        Me.ComboBoxAlarmIN4Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmIN4Type.FormattingEnabled = True
        Me.ComboBoxAlarmIN4Type.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmIN4Type.Items"), resources.GetString("ComboBoxAlarmIN4Type.Items1")})
        Me.ComboBoxAlarmIN4Type.Name = "ComboBoxAlarmIN4Type"
        '
        'NumericUpDownDelayIN4
        '
        Me.NumericUpDownDelayIN4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownDelayIN4, "NumericUpDownDelayIN4")
        Me.NumericUpDownDelayIN4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayIN4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownDelayIN4.Name = "NumericUpDownDelayIN4"
        '
        'Label486
        '
        resources.ApplyResources(Me.Label486, "Label486")
        Me.Label486.ForeColor = System.Drawing.Color.White
        Me.Label486.Name = "Label486"
        '
        'Label487
        '
        resources.ApplyResources(Me.Label487, "Label487")
        Me.Label487.ForeColor = System.Drawing.Color.White
        Me.Label487.Name = "Label487"
        '
        'Label488
        '
        resources.ApplyResources(Me.Label488, "Label488")
        Me.Label488.ForeColor = System.Drawing.Color.White
        Me.Label488.Name = "Label488"
        '
        'TabPage140
        '
        Me.TabPage140.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage140, "TabPage140")
        Me.TabPage140.Controls.Add(Me.DratefenGroupBoxAllarmeVrete)
        Me.TabPage140.Controls.Add(Me.Label88)
        Me.TabPage140.Controls.Add(Me.ComboBoxAlarmEnableVrete)
        Me.TabPage140.Controls.Add(Me.Label151)
        Me.TabPage140.Name = "TabPage140"
        '
        'DratefenGroupBoxAllarmeVrete
        '
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label176)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label181)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.CheckBoxEsegueAzioneVReteR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.CheckBoxInviaSMSVreteR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.LabelSMSAllarmeR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.TextBoxAlarmVreteTextR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.LabelSecondiBlackoutR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.LabelComandoVreteR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.TextBoxSecondiVreteR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.ComboBoxComandoBlackoutR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label78)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.ComboBoxAlarmEnableVreteR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.NumericUpDownDelayVreteAlarmR)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label84)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label115)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.LabelSecondiBlackout)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.LabelComandoVrete)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.TextBoxSecondiVrete)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.ComboBoxComandoBlackout)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label112)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label489)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label490)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.CheckBoxEsegueAzioneVRete)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.CheckBoxInviaSMSVrete)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.LabelSMSAllarme)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.TextBoxAlarmVreteText)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label109)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.NumericUpDownDelayVreteAlarm)
        Me.DratefenGroupBoxAllarmeVrete.Controls.Add(Me.Label111)
        resources.ApplyResources(Me.DratefenGroupBoxAllarmeVrete, "DratefenGroupBoxAllarmeVrete")
        Me.DratefenGroupBoxAllarmeVrete.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxAllarmeVrete.Name = "DratefenGroupBoxAllarmeVrete"
        Me.DratefenGroupBoxAllarmeVrete.TabStop = False
        '
        'Label176
        '
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Name = "Label176"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Name = "Label181"
        '
        'CheckBoxEsegueAzioneVReteR
        '
        resources.ApplyResources(Me.CheckBoxEsegueAzioneVReteR, "CheckBoxEsegueAzioneVReteR")
        Me.CheckBoxEsegueAzioneVReteR.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEsegueAzioneVReteR.Name = "CheckBoxEsegueAzioneVReteR"
        Me.CheckBoxEsegueAzioneVReteR.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSVreteR
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSVreteR, "CheckBoxInviaSMSVreteR")
        Me.CheckBoxInviaSMSVreteR.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxInviaSMSVreteR.Name = "CheckBoxInviaSMSVreteR"
        Me.CheckBoxInviaSMSVreteR.UseVisualStyleBackColor = True
        '
        'LabelSMSAllarmeR
        '
        resources.ApplyResources(Me.LabelSMSAllarmeR, "LabelSMSAllarmeR")
        Me.LabelSMSAllarmeR.ForeColor = System.Drawing.Color.Black
        Me.LabelSMSAllarmeR.Name = "LabelSMSAllarmeR"
        '
        'TextBoxAlarmVreteTextR
        '
        resources.ApplyResources(Me.TextBoxAlarmVreteTextR, "TextBoxAlarmVreteTextR")
        Me.TextBoxAlarmVreteTextR.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmVreteTextR.Name = "TextBoxAlarmVreteTextR"
        '
        'LabelSecondiBlackoutR
        '
        resources.ApplyResources(Me.LabelSecondiBlackoutR, "LabelSecondiBlackoutR")
        Me.LabelSecondiBlackoutR.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiBlackoutR.Name = "LabelSecondiBlackoutR"
        '
        'LabelComandoVreteR
        '
        resources.ApplyResources(Me.LabelComandoVreteR, "LabelComandoVreteR")
        Me.LabelComandoVreteR.ForeColor = System.Drawing.Color.Black
        Me.LabelComandoVreteR.Name = "LabelComandoVreteR"
        '
        'TextBoxSecondiVreteR
        '
        Me.TextBoxSecondiVreteR.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiVreteR, "TextBoxSecondiVreteR")
        Me.TextBoxSecondiVreteR.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiVreteR.Name = "TextBoxSecondiVreteR"
        Me.TextBoxSecondiVreteR.ReadOnly = True
        '
        'ComboBoxComandoBlackoutR
        '
        Me.ComboBoxComandoBlackoutR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoBlackoutR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoBlackoutR, "ComboBoxComandoBlackoutR")
        Me.ComboBoxComandoBlackoutR.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoBlackoutR.FormattingEnabled = True
        Me.ComboBoxComandoBlackoutR.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoBlackoutR.Items"), resources.GetString("ComboBoxComandoBlackoutR.Items1"), resources.GetString("ComboBoxComandoBlackoutR.Items2"), resources.GetString("ComboBoxComandoBlackoutR.Items3"), resources.GetString("ComboBoxComandoBlackoutR.Items4"), resources.GetString("ComboBoxComandoBlackoutR.Items5"), resources.GetString("ComboBoxComandoBlackoutR.Items6"), resources.GetString("ComboBoxComandoBlackoutR.Items7"), resources.GetString("ComboBoxComandoBlackoutR.Items8"), resources.GetString("ComboBoxComandoBlackoutR.Items9"), resources.GetString("ComboBoxComandoBlackoutR.Items10"), resources.GetString("ComboBoxComandoBlackoutR.Items11"), resources.GetString("ComboBoxComandoBlackoutR.Items12"), resources.GetString("ComboBoxComandoBlackoutR.Items13"), resources.GetString("ComboBoxComandoBlackoutR.Items14"), resources.GetString("ComboBoxComandoBlackoutR.Items15")})
        Me.ComboBoxComandoBlackoutR.Name = "ComboBoxComandoBlackoutR"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Name = "Label78"
        '
        'ComboBoxAlarmEnableVreteR
        '
        Me.ComboBoxAlarmEnableVreteR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableVreteR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableVreteR, "ComboBoxAlarmEnableVreteR")
        Me.ComboBoxAlarmEnableVreteR.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableVreteR.FormattingEnabled = True
        Me.ComboBoxAlarmEnableVreteR.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableVreteR.Items"), resources.GetString("ComboBoxAlarmEnableVreteR.Items1")})
        Me.ComboBoxAlarmEnableVreteR.Name = "ComboBoxAlarmEnableVreteR"
        '
        'NumericUpDownDelayVreteAlarmR
        '
        Me.NumericUpDownDelayVreteAlarmR.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownDelayVreteAlarmR, "NumericUpDownDelayVreteAlarmR")
        Me.NumericUpDownDelayVreteAlarmR.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayVreteAlarmR.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownDelayVreteAlarmR.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDelayVreteAlarmR.Name = "NumericUpDownDelayVreteAlarmR"
        Me.NumericUpDownDelayVreteAlarmR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Name = "Label84"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Name = "Label115"
        '
        'LabelSecondiBlackout
        '
        resources.ApplyResources(Me.LabelSecondiBlackout, "LabelSecondiBlackout")
        Me.LabelSecondiBlackout.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiBlackout.Name = "LabelSecondiBlackout"
        '
        'LabelComandoVrete
        '
        resources.ApplyResources(Me.LabelComandoVrete, "LabelComandoVrete")
        Me.LabelComandoVrete.ForeColor = System.Drawing.Color.Black
        Me.LabelComandoVrete.Name = "LabelComandoVrete"
        '
        'TextBoxSecondiVrete
        '
        Me.TextBoxSecondiVrete.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiVrete, "TextBoxSecondiVrete")
        Me.TextBoxSecondiVrete.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiVrete.Name = "TextBoxSecondiVrete"
        Me.TextBoxSecondiVrete.ReadOnly = True
        '
        'ComboBoxComandoBlackout
        '
        Me.ComboBoxComandoBlackout.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoBlackout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoBlackout, "ComboBoxComandoBlackout")
        Me.ComboBoxComandoBlackout.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoBlackout.FormattingEnabled = True
        Me.ComboBoxComandoBlackout.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoBlackout.Items"), resources.GetString("ComboBoxComandoBlackout.Items1"), resources.GetString("ComboBoxComandoBlackout.Items2"), resources.GetString("ComboBoxComandoBlackout.Items3"), resources.GetString("ComboBoxComandoBlackout.Items4"), resources.GetString("ComboBoxComandoBlackout.Items5"), resources.GetString("ComboBoxComandoBlackout.Items6"), resources.GetString("ComboBoxComandoBlackout.Items7"), resources.GetString("ComboBoxComandoBlackout.Items8"), resources.GetString("ComboBoxComandoBlackout.Items9"), resources.GetString("ComboBoxComandoBlackout.Items10"), resources.GetString("ComboBoxComandoBlackout.Items11"), resources.GetString("ComboBoxComandoBlackout.Items12"), resources.GetString("ComboBoxComandoBlackout.Items13"), resources.GetString("ComboBoxComandoBlackout.Items14"), resources.GetString("ComboBoxComandoBlackout.Items15")})
        Me.ComboBoxComandoBlackout.Name = "ComboBoxComandoBlackout"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Name = "Label112"
        '
        'Label489
        '
        resources.ApplyResources(Me.Label489, "Label489")
        Me.Label489.ForeColor = System.Drawing.Color.Black
        Me.Label489.Name = "Label489"
        '
        'Label490
        '
        resources.ApplyResources(Me.Label490, "Label490")
        Me.Label490.ForeColor = System.Drawing.Color.Black
        Me.Label490.Name = "Label490"
        '
        'CheckBoxEsegueAzioneVRete
        '
        resources.ApplyResources(Me.CheckBoxEsegueAzioneVRete, "CheckBoxEsegueAzioneVRete")
        Me.CheckBoxEsegueAzioneVRete.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEsegueAzioneVRete.Name = "CheckBoxEsegueAzioneVRete"
        Me.CheckBoxEsegueAzioneVRete.UseVisualStyleBackColor = True
        '
        'CheckBoxInviaSMSVrete
        '
        resources.ApplyResources(Me.CheckBoxInviaSMSVrete, "CheckBoxInviaSMSVrete")
        Me.CheckBoxInviaSMSVrete.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxInviaSMSVrete.Name = "CheckBoxInviaSMSVrete"
        Me.CheckBoxInviaSMSVrete.UseVisualStyleBackColor = True
        '
        'LabelSMSAllarme
        '
        resources.ApplyResources(Me.LabelSMSAllarme, "LabelSMSAllarme")
        Me.LabelSMSAllarme.ForeColor = System.Drawing.Color.Black
        Me.LabelSMSAllarme.Name = "LabelSMSAllarme"
        '
        'TextBoxAlarmVreteText
        '
        resources.ApplyResources(Me.TextBoxAlarmVreteText, "TextBoxAlarmVreteText")
        Me.TextBoxAlarmVreteText.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmVreteText.Name = "TextBoxAlarmVreteText"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Name = "Label109"
        '
        'NumericUpDownDelayVreteAlarm
        '
        Me.NumericUpDownDelayVreteAlarm.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownDelayVreteAlarm, "NumericUpDownDelayVreteAlarm")
        Me.NumericUpDownDelayVreteAlarm.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDelayVreteAlarm.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownDelayVreteAlarm.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDelayVreteAlarm.Name = "NumericUpDownDelayVreteAlarm"
        Me.NumericUpDownDelayVreteAlarm.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Name = "Label111"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Name = "Label88"
        '
        'ComboBoxAlarmEnableVrete
        '
        Me.ComboBoxAlarmEnableVrete.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableVrete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableVrete, "ComboBoxAlarmEnableVrete")
        Me.ComboBoxAlarmEnableVrete.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableVrete.FormattingEnabled = True
        Me.ComboBoxAlarmEnableVrete.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableVrete.Items"), resources.GetString("ComboBoxAlarmEnableVrete.Items1")})
        Me.ComboBoxAlarmEnableVrete.Name = "ComboBoxAlarmEnableVrete"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Name = "Label151"
        '
        'TabPage150
        '
        Me.TabPage150.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage150, "TabPage150")
        Me.TabPage150.Controls.Add(Me.DratefenGroupBoxAlarmCount1)
        Me.TabPage150.Controls.Add(Me.ComboBoxAlarmEnableCount1)
        Me.TabPage150.Controls.Add(Me.Label494)
        Me.TabPage150.Controls.Add(Me.Label495)
        Me.TabPage150.Name = "TabPage150"
        '
        'DratefenGroupBoxAlarmCount1
        '
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.DratefenGroupBoxComandoCount1)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.DratefenGroupBoxSMSCount1)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.Label145)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.Label345)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.Label480)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.CheckBoxAzioneCount1)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.CheckBoxSMSCount1)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.NumericUpDownAlarmvalueCount1)
        Me.DratefenGroupBoxAlarmCount1.Controls.Add(Me.Label491)
        resources.ApplyResources(Me.DratefenGroupBoxAlarmCount1, "DratefenGroupBoxAlarmCount1")
        Me.DratefenGroupBoxAlarmCount1.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxAlarmCount1.Name = "DratefenGroupBoxAlarmCount1"
        Me.DratefenGroupBoxAlarmCount1.TabStop = False
        '
        'DratefenGroupBoxComandoCount1
        '
        Me.DratefenGroupBoxComandoCount1.Controls.Add(Me.ComboBoxComandoCount1)
        Me.DratefenGroupBoxComandoCount1.Controls.Add(Me.TextBoxSecondiCount1)
        Me.DratefenGroupBoxComandoCount1.Controls.Add(Me.LabelSecondiCount1)
        Me.DratefenGroupBoxComandoCount1.Controls.Add(Me.Label140)
        Me.DratefenGroupBoxComandoCount1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxComandoCount1, "DratefenGroupBoxComandoCount1")
        Me.DratefenGroupBoxComandoCount1.Name = "DratefenGroupBoxComandoCount1"
        Me.DratefenGroupBoxComandoCount1.TabStop = False
        '
        'ComboBoxComandoCount1
        '
        Me.ComboBoxComandoCount1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoCount1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoCount1, "ComboBoxComandoCount1")
        Me.ComboBoxComandoCount1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoCount1.FormattingEnabled = True
        Me.ComboBoxComandoCount1.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoCount1.Items"), resources.GetString("ComboBoxComandoCount1.Items1"), resources.GetString("ComboBoxComandoCount1.Items2"), resources.GetString("ComboBoxComandoCount1.Items3"), resources.GetString("ComboBoxComandoCount1.Items4"), resources.GetString("ComboBoxComandoCount1.Items5"), resources.GetString("ComboBoxComandoCount1.Items6"), resources.GetString("ComboBoxComandoCount1.Items7"), resources.GetString("ComboBoxComandoCount1.Items8"), resources.GetString("ComboBoxComandoCount1.Items9"), resources.GetString("ComboBoxComandoCount1.Items10"), resources.GetString("ComboBoxComandoCount1.Items11"), resources.GetString("ComboBoxComandoCount1.Items12"), resources.GetString("ComboBoxComandoCount1.Items13"), resources.GetString("ComboBoxComandoCount1.Items14"), resources.GetString("ComboBoxComandoCount1.Items15")})
        Me.ComboBoxComandoCount1.Name = "ComboBoxComandoCount1"
        '
        'TextBoxSecondiCount1
        '
        Me.TextBoxSecondiCount1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiCount1, "TextBoxSecondiCount1")
        Me.TextBoxSecondiCount1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiCount1.Name = "TextBoxSecondiCount1"
        Me.TextBoxSecondiCount1.ReadOnly = True
        '
        'LabelSecondiCount1
        '
        resources.ApplyResources(Me.LabelSecondiCount1, "LabelSecondiCount1")
        Me.LabelSecondiCount1.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiCount1.Name = "LabelSecondiCount1"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Name = "Label140"
        '
        'DratefenGroupBoxSMSCount1
        '
        Me.DratefenGroupBoxSMSCount1.Controls.Add(Me.Label143)
        Me.DratefenGroupBoxSMSCount1.Controls.Add(Me.TextBoxAlarmTextCount1)
        Me.DratefenGroupBoxSMSCount1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxSMSCount1, "DratefenGroupBoxSMSCount1")
        Me.DratefenGroupBoxSMSCount1.Name = "DratefenGroupBoxSMSCount1"
        Me.DratefenGroupBoxSMSCount1.TabStop = False
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Name = "Label143"
        '
        'TextBoxAlarmTextCount1
        '
        resources.ApplyResources(Me.TextBoxAlarmTextCount1, "TextBoxAlarmTextCount1")
        Me.TextBoxAlarmTextCount1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxAlarmTextCount1.Name = "TextBoxAlarmTextCount1"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Name = "Label145"
        '
        'Label345
        '
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.ForeColor = System.Drawing.Color.Black
        Me.Label345.Name = "Label345"
        '
        'Label480
        '
        resources.ApplyResources(Me.Label480, "Label480")
        Me.Label480.ForeColor = System.Drawing.Color.Black
        Me.Label480.Name = "Label480"
        '
        'CheckBoxAzioneCount1
        '
        resources.ApplyResources(Me.CheckBoxAzioneCount1, "CheckBoxAzioneCount1")
        Me.CheckBoxAzioneCount1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxAzioneCount1.Name = "CheckBoxAzioneCount1"
        Me.CheckBoxAzioneCount1.UseVisualStyleBackColor = True
        '
        'CheckBoxSMSCount1
        '
        resources.ApplyResources(Me.CheckBoxSMSCount1, "CheckBoxSMSCount1")
        Me.CheckBoxSMSCount1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSMSCount1.Name = "CheckBoxSMSCount1"
        Me.CheckBoxSMSCount1.UseVisualStyleBackColor = True
        '
        'NumericUpDownAlarmvalueCount1
        '
        Me.NumericUpDownAlarmvalueCount1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownAlarmvalueCount1, "NumericUpDownAlarmvalueCount1")
        Me.NumericUpDownAlarmvalueCount1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownAlarmvalueCount1.Maximum = New Decimal(New Integer() {-55967296, 0, 0, 0})
        Me.NumericUpDownAlarmvalueCount1.Name = "NumericUpDownAlarmvalueCount1"
        '
        'Label491
        '
        resources.ApplyResources(Me.Label491, "Label491")
        Me.Label491.ForeColor = System.Drawing.Color.Black
        Me.Label491.Name = "Label491"
        '
        'ComboBoxAlarmEnableCount1
        '
        Me.ComboBoxAlarmEnableCount1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAlarmEnableCount1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAlarmEnableCount1, "ComboBoxAlarmEnableCount1")
        Me.ComboBoxAlarmEnableCount1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAlarmEnableCount1.FormattingEnabled = True
        Me.ComboBoxAlarmEnableCount1.Items.AddRange(New Object() {resources.GetString("ComboBoxAlarmEnableCount1.Items"), resources.GetString("ComboBoxAlarmEnableCount1.Items1")})
        Me.ComboBoxAlarmEnableCount1.Name = "ComboBoxAlarmEnableCount1"
    End Sub

End Class

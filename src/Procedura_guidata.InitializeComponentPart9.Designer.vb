Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.TabPage48.Controls.Add(Me.Label246)
        Me.TabPage48.Controls.Add(Me.DratefenGroupBoxPesatura1)
        Me.TabPage48.Controls.Add(Me.comboPesatura1)
        Me.TabPage48.Controls.Add(Me.Label287)
        Me.TabPage48.Controls.Add(Me.Label454)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.Name = "Label246"
        Me.DratefenGroupBoxPesatura1.Controls.Add(Me.NumericUpDownPesoImpulsoCount1)
        Me.DratefenGroupBoxPesatura1.Controls.Add(Me.Label241)
        Me.DratefenGroupBoxPesatura1.Controls.Add(Me.Label242)
        Me.DratefenGroupBoxPesatura1.Controls.Add(Me.numUpDownDecimal1)
        Me.DratefenGroupBoxPesatura1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxPesatura1, "DratefenGroupBoxPesatura1")
        Me.DratefenGroupBoxPesatura1.Name = "DratefenGroupBoxPesatura1"
        Me.DratefenGroupBoxPesatura1.TabStop = False
        Me.NumericUpDownPesoImpulsoCount1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownPesoImpulsoCount1.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDownPesoImpulsoCount1, "NumericUpDownPesoImpulsoCount1")
        Me.NumericUpDownPesoImpulsoCount1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownPesoImpulsoCount1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownPesoImpulsoCount1.Name = "NumericUpDownPesoImpulsoCount1"
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.ForeColor = System.Drawing.Color.White
        Me.Label241.Name = "Label241"
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.ForeColor = System.Drawing.Color.White
        Me.Label242.Name = "Label242"
        Me.numUpDownDecimal1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numUpDownDecimal1, "numUpDownDecimal1")
        Me.numUpDownDecimal1.ForeColor = System.Drawing.Color.Black
        Me.numUpDownDecimal1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDownDecimal1.Name = "numUpDownDecimal1"
        Me.comboPesatura1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.comboPesatura1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboPesatura1, "comboPesatura1")
        Me.comboPesatura1.ForeColor = System.Drawing.Color.Black
        Me.comboPesatura1.FormattingEnabled = True
        Me.comboPesatura1.Items.AddRange(New Object() {resources.GetString("comboPesatura1.Items"), resources.GetString("comboPesatura1.Items1")})
        Me.comboPesatura1.Name = "comboPesatura1"
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.Name = "Label287"
        Me.Label454.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label454, "Label454")
        Me.Label454.Name = "Label454"
        '
        'TabPage49
        '
        resources.ApplyResources(Me.TabPage49, "TabPage49")
        Me.TabPage49.Controls.Add(Me.Label285)
        Me.TabPage49.Controls.Add(Me.DratefenGroupBoxPesatura2)
        Me.TabPage49.Controls.Add(Me.comboPesatura2)
        Me.TabPage49.Controls.Add(Me.Label307)
        Me.TabPage49.Controls.Add(Me.Label455)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.Name = "Label285"
        Me.DratefenGroupBoxPesatura2.Controls.Add(Me.NumericUpDownPesoImpulsoCount2)
        Me.DratefenGroupBoxPesatura2.Controls.Add(Me.Label286)
        Me.DratefenGroupBoxPesatura2.Controls.Add(Me.Label306)
        Me.DratefenGroupBoxPesatura2.Controls.Add(Me.numUpDownDecimal2)
        Me.DratefenGroupBoxPesatura2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxPesatura2, "DratefenGroupBoxPesatura2")
        Me.DratefenGroupBoxPesatura2.Name = "DratefenGroupBoxPesatura2"
        Me.DratefenGroupBoxPesatura2.TabStop = False
        Me.NumericUpDownPesoImpulsoCount2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownPesoImpulsoCount2.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDownPesoImpulsoCount2, "NumericUpDownPesoImpulsoCount2")
        Me.NumericUpDownPesoImpulsoCount2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownPesoImpulsoCount2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownPesoImpulsoCount2.Name = "NumericUpDownPesoImpulsoCount2"
        resources.ApplyResources(Me.Label286, "Label286")
        Me.Label286.ForeColor = System.Drawing.Color.White
        Me.Label286.Name = "Label286"
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.ForeColor = System.Drawing.Color.White
        Me.Label306.Name = "Label306"
        Me.numUpDownDecimal2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numUpDownDecimal2, "numUpDownDecimal2")
        Me.numUpDownDecimal2.ForeColor = System.Drawing.Color.Black
        Me.numUpDownDecimal2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDownDecimal2.Name = "numUpDownDecimal2"
        Me.comboPesatura2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.comboPesatura2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboPesatura2, "comboPesatura2")
        Me.comboPesatura2.ForeColor = System.Drawing.Color.Black
        Me.comboPesatura2.FormattingEnabled = True
        Me.comboPesatura2.Items.AddRange(New Object() {resources.GetString("comboPesatura2.Items"), resources.GetString("comboPesatura2.Items1")})
        Me.comboPesatura2.Name = "comboPesatura2"
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.ForeColor = System.Drawing.Color.Black
        Me.Label307.Name = "Label307"
        Me.Label455.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label455, "Label455")
        Me.Label455.Name = "Label455"
        '
        'TabPage50
        '
        resources.ApplyResources(Me.TabPage50, "TabPage50")
        Me.TabPage50.Controls.Add(Me.Label333)
        Me.TabPage50.Controls.Add(Me.DratefenGroupBoxPesatura3)
        Me.TabPage50.Controls.Add(Me.comboPesatura3)
        Me.TabPage50.Controls.Add(Me.Label363)
        Me.TabPage50.Controls.Add(Me.Label456)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label333, "Label333")
        Me.Label333.ForeColor = System.Drawing.Color.Black
        Me.Label333.Name = "Label333"
        Me.DratefenGroupBoxPesatura3.Controls.Add(Me.NumericUpDownPesoImpulsoCount3)
        Me.DratefenGroupBoxPesatura3.Controls.Add(Me.Label338)
        Me.DratefenGroupBoxPesatura3.Controls.Add(Me.Label349)
        Me.DratefenGroupBoxPesatura3.Controls.Add(Me.numUpDownDecimal3)
        Me.DratefenGroupBoxPesatura3.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxPesatura3, "DratefenGroupBoxPesatura3")
        Me.DratefenGroupBoxPesatura3.Name = "DratefenGroupBoxPesatura3"
        Me.DratefenGroupBoxPesatura3.TabStop = False
        Me.NumericUpDownPesoImpulsoCount3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownPesoImpulsoCount3.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDownPesoImpulsoCount3, "NumericUpDownPesoImpulsoCount3")
        Me.NumericUpDownPesoImpulsoCount3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownPesoImpulsoCount3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownPesoImpulsoCount3.Name = "NumericUpDownPesoImpulsoCount3"
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.ForeColor = System.Drawing.Color.White
        Me.Label338.Name = "Label338"
        resources.ApplyResources(Me.Label349, "Label349")
        Me.Label349.ForeColor = System.Drawing.Color.White
        Me.Label349.Name = "Label349"
        Me.numUpDownDecimal3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numUpDownDecimal3, "numUpDownDecimal3")
        Me.numUpDownDecimal3.ForeColor = System.Drawing.Color.Black
        Me.numUpDownDecimal3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDownDecimal3.Name = "numUpDownDecimal3"
        Me.comboPesatura3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.comboPesatura3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboPesatura3, "comboPesatura3")
        Me.comboPesatura3.ForeColor = System.Drawing.Color.Black
        Me.comboPesatura3.FormattingEnabled = True
        Me.comboPesatura3.Items.AddRange(New Object() {resources.GetString("comboPesatura3.Items"), resources.GetString("comboPesatura3.Items1")})
        Me.comboPesatura3.Name = "comboPesatura3"
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Name = "Label363"
        Me.Label456.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label456, "Label456")
        Me.Label456.Name = "Label456"
        '
        'TabPage51
        '
        Me.TabPage51.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.TabPage51, "TabPage51")
        Me.TabPage51.Controls.Add(Me.Label460)
        Me.TabPage51.Controls.Add(Me.DratefenGroupBoxPesatura4)
        Me.TabPage51.Controls.Add(Me.comboPesatura4)
        Me.TabPage51.Controls.Add(Me.Label465)
        Me.TabPage51.Controls.Add(Me.Label457)
        Me.TabPage51.Name = "TabPage51"
        resources.ApplyResources(Me.Label460, "Label460")
        Me.Label460.ForeColor = System.Drawing.Color.White
        Me.Label460.Name = "Label460"
        Me.DratefenGroupBoxPesatura4.Controls.Add(Me.NumericUpDownPesoImpulsoCount4)
        Me.DratefenGroupBoxPesatura4.Controls.Add(Me.Label461)
        Me.DratefenGroupBoxPesatura4.Controls.Add(Me.Label462)
        Me.DratefenGroupBoxPesatura4.Controls.Add(Me.numUpDownDecimal4)
        Me.DratefenGroupBoxPesatura4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxPesatura4, "DratefenGroupBoxPesatura4")
        Me.DratefenGroupBoxPesatura4.Name = "DratefenGroupBoxPesatura4"
        Me.DratefenGroupBoxPesatura4.TabStop = False
        Me.NumericUpDownPesoImpulsoCount4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownPesoImpulsoCount4.DecimalPlaces = 3
        resources.ApplyResources(Me.NumericUpDownPesoImpulsoCount4, "NumericUpDownPesoImpulsoCount4")
        Me.NumericUpDownPesoImpulsoCount4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownPesoImpulsoCount4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownPesoImpulsoCount4.Name = "NumericUpDownPesoImpulsoCount4"
        resources.ApplyResources(Me.Label461, "Label461")
        Me.Label461.ForeColor = System.Drawing.Color.White
        Me.Label461.Name = "Label461"
        resources.ApplyResources(Me.Label462, "Label462")
        Me.Label462.ForeColor = System.Drawing.Color.White
        Me.Label462.Name = "Label462"
        Me.numUpDownDecimal4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numUpDownDecimal4, "numUpDownDecimal4")
        Me.numUpDownDecimal4.ForeColor = System.Drawing.Color.Black
        Me.numUpDownDecimal4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numUpDownDecimal4.Name = "numUpDownDecimal4"
        Me.comboPesatura4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.comboPesatura4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboPesatura4, "comboPesatura4")
        Me.comboPesatura4.ForeColor = System.Drawing.Color.Black
        Me.comboPesatura4.FormattingEnabled = True
        Me.comboPesatura4.Items.AddRange(New Object() {resources.GetString("comboPesatura4.Items"), resources.GetString("comboPesatura4.Items1")})
        Me.comboPesatura4.Name = "comboPesatura4"
        resources.ApplyResources(Me.Label465, "Label465")
        Me.Label465.ForeColor = System.Drawing.Color.White
        Me.Label465.Name = "Label465"
        Me.Label457.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label457, "Label457")
        Me.Label457.Name = "Label457"
        '
        'TabPage52
        '
        Me.TabPage52.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage52, "TabPage52")
        Me.TabPage52.Controls.Add(Me.DratefenGroupBox12)
        Me.TabPage52.Controls.Add(Me.Label177)
        Me.TabPage52.Name = "TabPage52"
        Me.DratefenGroupBox12.Controls.Add(Me.ComboBoxRedirezioneSMS)
        Me.DratefenGroupBox12.Controls.Add(Me.Label178)
        resources.ApplyResources(Me.DratefenGroupBox12, "DratefenGroupBox12")
        Me.DratefenGroupBox12.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox12.Name = "DratefenGroupBox12"
        Me.DratefenGroupBox12.TabStop = False
        Me.ComboBoxRedirezioneSMS.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxRedirezioneSMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxRedirezioneSMS, "ComboBoxRedirezioneSMS")
        Me.ComboBoxRedirezioneSMS.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRedirezioneSMS.FormattingEnabled = True
        Me.ComboBoxRedirezioneSMS.Items.AddRange(New Object() {resources.GetString("ComboBoxRedirezioneSMS.Items"), resources.GetString("ComboBoxRedirezioneSMS.Items1")})
        Me.ComboBoxRedirezioneSMS.Name = "ComboBoxRedirezioneSMS"
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Name = "Label178"
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Name = "Label177"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox15.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Controls.Add(Me.ComboBox16)
        Me.TabPage14.Controls.Add(Me.Label25)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12"), resources.GetString("ComboBox16.Items13")})
        Me.ComboBox16.Name = "ComboBox16"
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox17)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.Label28)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        Me.GroupBox17.Controls.Add(Me.RichTextBox38)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.PictureBox5)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox38, "RichTextBox38")
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        Me.GroupBox18.Controls.Add(Me.RichTextBox39)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox18.Controls.Add(Me.PictureBox6)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox39, "RichTextBox39")
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TabPage16
        '
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label29)
        Me.TabPage16.Controls.Add(Me.GroupBox19)
        Me.TabPage16.Controls.Add(Me.Label30)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        Me.GroupBox19.Controls.Add(Me.TextBox8)
        Me.GroupBox19.Controls.Add(Me.PictureBox7)
        Me.GroupBox19.Controls.Add(Me.RichTextBox40)
        Me.GroupBox19.Controls.Add(Me.RichTextBox41)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown10)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        Me.TextBox8.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.ForeColor = System.Drawing.Color.Red
        Me.TextBox8.Name = "TextBox8"
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        Me.RichTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox40, "RichTextBox40")
        Me.RichTextBox40.Name = "RichTextBox40"
        Me.RichTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox41, "RichTextBox41")
        Me.RichTextBox41.Name = "RichTextBox41"
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.RichTextBox42)
        Me.TabPage17.Controls.Add(Me.RichTextBox43)
        Me.TabPage17.Controls.Add(Me.RichTextBox44)
        Me.TabPage17.Controls.Add(Me.TrackBar1)
        Me.TabPage17.Controls.Add(Me.RichTextBox45)
        Me.TabPage17.Controls.Add(Me.ComboBox17)
        Me.TabPage17.Controls.Add(Me.Label31)
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        Me.RichTextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox42, "RichTextBox42")
        Me.RichTextBox42.Name = "RichTextBox42"
        Me.RichTextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox43, "RichTextBox43")
        Me.RichTextBox43.Name = "RichTextBox43"
        Me.RichTextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox44, "RichTextBox44")
        Me.RichTextBox44.Name = "RichTextBox44"
        Me.TrackBar1.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Value = 10
        Me.RichTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox45, "RichTextBox45")
        Me.RichTextBox45.Name = "RichTextBox45"
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1")})
        Me.ComboBox17.Name = "ComboBox17"
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GroupBox20)
        Me.TabPage18.Controls.Add(Me.GroupBox21)
        Me.TabPage18.Controls.Add(Me.RichTextBox49)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        Me.GroupBox20.Controls.Add(Me.RichTextBox46)
        Me.GroupBox20.Controls.Add(Me.ComboBox18)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        Me.RichTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox46, "RichTextBox46")
        Me.RichTextBox46.Name = "RichTextBox46"
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1")})
        Me.ComboBox18.Name = "ComboBox18"
        Me.GroupBox21.Controls.Add(Me.ComboBox19)
        Me.GroupBox21.Controls.Add(Me.RichTextBox47)
        Me.GroupBox21.Controls.Add(Me.TextBox9)
        Me.GroupBox21.Controls.Add(Me.PictureBox8)
        Me.GroupBox21.Controls.Add(Me.RichTextBox48)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1")})
        Me.ComboBox19.Name = "ComboBox19"
        Me.RichTextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox47, "RichTextBox47")
        Me.RichTextBox47.Name = "RichTextBox47"
        Me.TextBox9.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.ForeColor = System.Drawing.Color.Red
        Me.TextBox9.Name = "TextBox9"
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        Me.RichTextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox48, "RichTextBox48")
        Me.RichTextBox48.Name = "RichTextBox48"
        Me.RichTextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox49, "RichTextBox49")
        Me.RichTextBox49.Name = "RichTextBox49"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.GroupBox22)
        Me.TabPage19.Controls.Add(Me.RichTextBox51)
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        Me.GroupBox22.Controls.Add(Me.ComboBox20)
        Me.GroupBox22.Controls.Add(Me.RichTextBox50)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1")})
        Me.ComboBox20.Name = "ComboBox20"
        Me.RichTextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox50, "RichTextBox50")
        Me.RichTextBox50.Name = "RichTextBox50"
        Me.RichTextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox51, "RichTextBox51")
        Me.RichTextBox51.Name = "RichTextBox51"
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GroupBox23)
        Me.TabPage20.Controls.Add(Me.RichTextBox54)
        Me.TabPage20.Controls.Add(Me.GroupBox24)
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        Me.GroupBox23.Controls.Add(Me.RichTextBox52)
        Me.GroupBox23.Controls.Add(Me.ComboBox21)
        Me.GroupBox23.Controls.Add(Me.RichTextBox53)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        Me.RichTextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox52, "RichTextBox52")
        Me.RichTextBox52.Name = "RichTextBox52"
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1")})
        Me.ComboBox21.Name = "ComboBox21"
        Me.RichTextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox53, "RichTextBox53")
        Me.RichTextBox53.Name = "RichTextBox53"
        Me.RichTextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox54, "RichTextBox54")
        Me.RichTextBox54.Name = "RichTextBox54"
        Me.GroupBox24.Controls.Add(Me.RichTextBox55)
        Me.GroupBox24.Controls.Add(Me.RichTextBox56)
        Me.GroupBox24.Controls.Add(Me.RichTextBox57)
        Me.GroupBox24.Controls.Add(Me.TextBox10)
        Me.GroupBox24.Controls.Add(Me.TrackBar2)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        Me.RichTextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox55, "RichTextBox55")
        Me.RichTextBox55.Name = "RichTextBox55"
        Me.RichTextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox56, "RichTextBox56")
        Me.RichTextBox56.Name = "RichTextBox56"
        Me.RichTextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox57, "RichTextBox57")
        Me.RichTextBox57.Name = "RichTextBox57"
        Me.TextBox10.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.ForeColor = System.Drawing.Color.Red
        Me.TextBox10.Name = "TextBox10"
        Me.TrackBar2.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Value = 10
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.GroupBox25)
        Me.TabPage21.Controls.Add(Me.GroupBox26)
        Me.TabPage21.Controls.Add(Me.RichTextBox60)
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.UseVisualStyleBackColor = True
        Me.GroupBox25.Controls.Add(Me.ComboBox22)
        Me.GroupBox25.Controls.Add(Me.RichTextBox58)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1")})
        Me.ComboBox22.Name = "ComboBox22"
        Me.RichTextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox58, "RichTextBox58")
        Me.RichTextBox58.Name = "RichTextBox58"
        Me.GroupBox26.Controls.Add(Me.ComboBox23)
        Me.GroupBox26.Controls.Add(Me.RichTextBox59)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2")})
        Me.ComboBox23.Name = "ComboBox23"
        Me.RichTextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox59, "RichTextBox59")
        Me.RichTextBox59.Name = "RichTextBox59"
        Me.RichTextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox60, "RichTextBox60")
        Me.RichTextBox60.Name = "RichTextBox60"
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.RichTextBox61)
        Me.TabPage22.Controls.Add(Me.Label32)
        Me.TabPage22.Controls.Add(Me.TextBox11)
        Me.TabPage22.Controls.Add(Me.GroupBox27)
        Me.TabPage22.Controls.Add(Me.GroupBox28)
        Me.TabPage22.Controls.Add(Me.RichTextBox68)
        resources.ApplyResources(Me.TabPage22, "TabPage22")
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.UseVisualStyleBackColor = True
        Me.RichTextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox61, "RichTextBox61")
        Me.RichTextBox61.Name = "RichTextBox61"
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.GroupBox27.Controls.Add(Me.ComboBox24)
        Me.GroupBox27.Controls.Add(Me.RichTextBox62)
        Me.GroupBox27.Controls.Add(Me.RichTextBox63)
        Me.GroupBox27.Controls.Add(Me.TextBox12)
        Me.GroupBox27.Controls.Add(Me.RichTextBox64)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown11)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6"), resources.GetString("ComboBox24.Items7")})
        Me.ComboBox24.Name = "ComboBox24"
        Me.RichTextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox62, "RichTextBox62")
        Me.RichTextBox62.Name = "RichTextBox62"
        Me.RichTextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox63, "RichTextBox63")
        Me.RichTextBox63.Name = "RichTextBox63"
        Me.TextBox12.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.ForeColor = System.Drawing.Color.Red
        Me.TextBox12.Name = "TextBox12"
        Me.RichTextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox64, "RichTextBox64")
        Me.RichTextBox64.Name = "RichTextBox64"
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.GroupBox28.Controls.Add(Me.ComboBox25)
        Me.GroupBox28.Controls.Add(Me.RichTextBox65)
        Me.GroupBox28.Controls.Add(Me.RichTextBox66)
        Me.GroupBox28.Controls.Add(Me.TextBox13)
        Me.GroupBox28.Controls.Add(Me.RichTextBox67)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown12)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2"), resources.GetString("ComboBox25.Items3"), resources.GetString("ComboBox25.Items4"), resources.GetString("ComboBox25.Items5"), resources.GetString("ComboBox25.Items6"), resources.GetString("ComboBox25.Items7"), resources.GetString("ComboBox25.Items8")})
        Me.ComboBox25.Name = "ComboBox25"
        Me.RichTextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox65, "RichTextBox65")
        Me.RichTextBox65.Name = "RichTextBox65"
        Me.RichTextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox66, "RichTextBox66")
        Me.RichTextBox66.Name = "RichTextBox66"
        Me.TextBox13.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.ForeColor = System.Drawing.Color.Red
        Me.TextBox13.Name = "TextBox13"
        Me.RichTextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox67, "RichTextBox67")
        Me.RichTextBox67.Name = "RichTextBox67"
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.RichTextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox68, "RichTextBox68")
        Me.RichTextBox68.Name = "RichTextBox68"
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.GroupBox29)
        Me.TabPage23.Controls.Add(Me.GroupBox30)
        Me.TabPage23.Controls.Add(Me.GroupBox31)
        Me.TabPage23.Controls.Add(Me.GroupBox32)
        Me.TabPage23.Controls.Add(Me.GroupBox33)
        Me.TabPage23.Controls.Add(Me.RichTextBox74)
        resources.ApplyResources(Me.TabPage23, "TabPage23")
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.UseVisualStyleBackColor = True
        Me.GroupBox29.Controls.Add(Me.ComboBox26)
        Me.GroupBox29.Controls.Add(Me.RichTextBox69)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1")})
        Me.ComboBox26.Name = "ComboBox26"
        Me.RichTextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox69, "RichTextBox69")
        Me.RichTextBox69.Name = "RichTextBox69"
        Me.GroupBox30.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox30.Controls.Add(Me.RichTextBox70)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        Me.NumericUpDown13.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.RichTextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox70, "RichTextBox70")
        Me.RichTextBox70.Name = "RichTextBox70"
        Me.GroupBox31.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox31.Controls.Add(Me.RichTextBox71)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        Me.NumericUpDown14.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.RichTextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox71, "RichTextBox71")
        Me.RichTextBox71.Name = "RichTextBox71"
        Me.GroupBox32.Controls.Add(Me.ComboBox27)
        Me.GroupBox32.Controls.Add(Me.RichTextBox72)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2"), resources.GetString("ComboBox27.Items3")})
        Me.ComboBox27.Name = "ComboBox27"
        Me.RichTextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox72, "RichTextBox72")
        Me.RichTextBox72.Name = "RichTextBox72"
        Me.GroupBox33.Controls.Add(Me.ComboBox28)
        Me.GroupBox33.Controls.Add(Me.RichTextBox73)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabStop = False
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1")})
        Me.ComboBox28.Name = "ComboBox28"
        Me.RichTextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox73, "RichTextBox73")
        Me.RichTextBox73.Name = "RichTextBox73"
        Me.RichTextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox74, "RichTextBox74")
        Me.RichTextBox74.Name = "RichTextBox74"
        '
        'Procedura_guidata
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btnIndietro2)
        Me.Controls.Add(Me.ButtonHome)
        Me.Controls.Add(Me.btnAvanti)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtStato)
        Me.Controls.Add(Me.Tab)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Procedura_guidata"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab.ResumeLayout(False)
        Me.TabPage0.ResumeLayout(False)
        Me.TabPage0.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage100.ResumeLayout(False)
        Me.TabPage100.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.DratefenGroupBox11.ResumeLayout(False)
        Me.DratefenGroupBox11.PerformLayout()
        Me.DratefenGroupBox4.ResumeLayout(False)
        Me.DratefenGroupBox4.PerformLayout()
        CType(Me.PictureBoxLedSMSRINGErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNoGSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLedRing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLedCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLedRegistrazione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLedSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBox3.ResumeLayout(False)
        Me.DratefenGroupBox3.PerformLayout()
        Me.DratefenGroupBox1.ResumeLayout(False)
        Me.DratefenGroupBox1.PerformLayout()
        Me.DratefenGroupBox16.ResumeLayout(False)
        Me.DratefenGroupBox16.PerformLayout()
        Me.DratefenGroupBox15.ResumeLayout(False)
        Me.DratefenGroupBox15.PerformLayout()
        Me.DratefenGroupBox14.ResumeLayout(False)
        Me.DratefenGroupBox14.PerformLayout()
        Me.gbTestConf1.ResumeLayout(False)
        Me.gbTestConf1.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBoxIngresso1.ResumeLayout(False)
        Me.GroupBoxIngresso1.PerformLayout()
        Me.DratefenGroupBoxAltroOperatore.ResumeLayout(False)
        Me.DratefenGroupBoxAltroOperatore.PerformLayout()
        Me.DratefenGroupBoxTestoSMSCredito.ResumeLayout(False)
        Me.DratefenGroupBoxTestoSMSCredito.PerformLayout()
        Me.DratefenGroupBoxPINCode.ResumeLayout(False)
        Me.DratefenGroupBoxPINCode.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.DratefenGroupBox7.ResumeLayout(False)
        Me.DratefenGroupBox7.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.DratefenGroupBox8.ResumeLayout(False)
        Me.DratefenGroupBox8.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.DratefenGroupBoxAllarme1.ResumeLayout(False)
        Me.DratefenGroupBoxAllarme1.PerformLayout()
        CType(Me.NumericUpDownDelayIN1R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDelayIN1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.DratefenGroupBoxAllarme2.ResumeLayout(False)
        Me.DratefenGroupBoxAllarme2.PerformLayout()
        CType(Me.NumericUpDownDelayIN2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage200.ResumeLayout(False)
        Me.TabPage200.PerformLayout()
        Me.DratefenGroupBoxAllarme3.ResumeLayout(False)
        Me.DratefenGroupBoxAllarme3.PerformLayout()
        CType(Me.NumericUpDownDelayIN3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage210.ResumeLayout(False)
        Me.TabPage210.PerformLayout()
        Me.DratefenGroupBoxAllarme4.ResumeLayout(False)
        Me.DratefenGroupBoxAllarme4.PerformLayout()
        CType(Me.NumericUpDownDelayIN4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage140.ResumeLayout(False)
        Me.TabPage140.PerformLayout()
        Me.DratefenGroupBoxAllarmeVrete.ResumeLayout(False)
        Me.DratefenGroupBoxAllarmeVrete.PerformLayout()
        CType(Me.NumericUpDownDelayVreteAlarmR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDelayVreteAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage150.ResumeLayout(False)
        Me.TabPage150.PerformLayout()
        Me.DratefenGroupBoxAlarmCount1.ResumeLayout(False)
        Me.DratefenGroupBoxAlarmCount1.PerformLayout()
        Me.DratefenGroupBoxComandoCount1.ResumeLayout(False)
        Me.DratefenGroupBoxComandoCount1.PerformLayout()
        Me.DratefenGroupBoxSMSCount1.ResumeLayout(False)
        Me.DratefenGroupBoxSMSCount1.PerformLayout()
        CType(Me.NumericUpDownAlarmvalueCount1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        Me.DratefenGroupBoxAlarmCount2.ResumeLayout(False)
        Me.DratefenGroupBoxAlarmCount2.PerformLayout()
        Me.DratefenGroupBoxComandoCount2.ResumeLayout(False)
        Me.DratefenGroupBoxComandoCount2.PerformLayout()
        Me.DratefenGroupBoxSMSCount2.ResumeLayout(False)
        Me.DratefenGroupBoxSMSCount2.PerformLayout()
        CType(Me.NumericUpDownAlarmvalueCount2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.DratefenGroupBoxAlarmCount3.ResumeLayout(False)
        Me.DratefenGroupBoxAlarmCount3.PerformLayout()
        Me.DratefenGroupBoxComandoCount3.ResumeLayout(False)
        Me.DratefenGroupBoxComandoCount3.PerformLayout()
        Me.DratefenGroupBoxSMSCount3.ResumeLayout(False)
        Me.DratefenGroupBoxSMSCount3.PerformLayout()
        CType(Me.NumericUpDownAlarmvalueCount3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage38.ResumeLayout(False)
        Me.TabPage38.PerformLayout()
        Me.DratefenGroupBoxAlarmCount4.ResumeLayout(False)
        Me.DratefenGroupBoxAlarmCount4.PerformLayout()
        Me.DratefenGroupBoxComandoCount4.ResumeLayout(False)
        Me.DratefenGroupBoxComandoCount4.PerformLayout()
        Me.DratefenGroupBoxSMSCount4.ResumeLayout(False)
        Me.DratefenGroupBoxSMSCount4.PerformLayout()
        CType(Me.NumericUpDownAlarmvalueCount4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage160.ResumeLayout(False)
        Me.TabPage160.PerformLayout()
        Me.DratefenGroupBoxAlarmTot1.ResumeLayout(False)
        Me.DratefenGroupBoxAlarmTot1.PerformLayout()
        Me.DratefenGroupBoxComandoTot1.ResumeLayout(False)
        Me.DratefenGroupBoxComandoTot1.PerformLayout()
    End Sub

End Class

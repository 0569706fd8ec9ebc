Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        resources.ApplyResources(Me.DratefenGroupBoxTimerMinuti2, "DratefenGroupBoxTimerMinuti2")
        Me.DratefenGroupBoxTimerMinuti2.Name = "DratefenGroupBoxTimerMinuti2"
        Me.DratefenGroupBoxTimerMinuti2.TabStop = False
        Me.NumericUpDownTimerMinuti2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownTimerMinuti2, "NumericUpDownTimerMinuti2")
        Me.NumericUpDownTimerMinuti2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTimerMinuti2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownTimerMinuti2.Name = "NumericUpDownTimerMinuti2"
        Me.NumericUpDownTimerMinuti2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.ForeColor = System.Drawing.Color.Black
        Me.Label386.Name = "Label386"
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.ForeColor = System.Drawing.Color.Black
        Me.Label394.Name = "Label394"
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.Label40)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.NumericUpDownMinutiTimerMensile2)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.NumericUpDownOreTimerMensile2)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.Label395)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.Label396)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.NumericUpDownGiornoTimerMensile2)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.Label397)
        Me.DratefenGroupBoxTimerMensile2.Controls.Add(Me.Label398)
        Me.DratefenGroupBoxTimerMensile2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxTimerMensile2, "DratefenGroupBoxTimerMensile2")
        Me.DratefenGroupBoxTimerMensile2.Name = "DratefenGroupBoxTimerMensile2"
        Me.DratefenGroupBoxTimerMensile2.TabStop = False
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        Me.NumericUpDownMinutiTimerMensile2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerMensile2, "NumericUpDownMinutiTimerMensile2")
        Me.NumericUpDownMinutiTimerMensile2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerMensile2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerMensile2.Name = "NumericUpDownMinutiTimerMensile2"
        Me.NumericUpDownOreTimerMensile2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerMensile2, "NumericUpDownOreTimerMensile2")
        Me.NumericUpDownOreTimerMensile2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerMensile2.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerMensile2.Name = "NumericUpDownOreTimerMensile2"
        Me.NumericUpDownOreTimerMensile2.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.ForeColor = System.Drawing.Color.Black
        Me.Label395.Name = "Label395"
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.ForeColor = System.Drawing.Color.Black
        Me.Label396.Name = "Label396"
        Me.NumericUpDownGiornoTimerMensile2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownGiornoTimerMensile2, "NumericUpDownGiornoTimerMensile2")
        Me.NumericUpDownGiornoTimerMensile2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownGiornoTimerMensile2.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile2.Name = "NumericUpDownGiornoTimerMensile2"
        Me.NumericUpDownGiornoTimerMensile2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label397, "Label397")
        Me.Label397.ForeColor = System.Drawing.Color.Black
        Me.Label397.Name = "Label397"
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.ForeColor = System.Drawing.Color.Black
        Me.Label398.Name = "Label398"
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label16)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.NumericUpDownMinutiTimerSettimanale2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.NumericUpDownOreTimerSettimanale2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label400)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label401)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxLunTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxDomTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label402)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxSabTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label403)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxVenTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label404)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxGioTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label405)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxMerTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label406)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.CheckBoxMarTimer2)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label407)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label408)
        Me.DratefenGroupBoxTimerSettimanale2.Controls.Add(Me.Label399)
        Me.DratefenGroupBoxTimerSettimanale2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxTimerSettimanale2, "DratefenGroupBoxTimerSettimanale2")
        Me.DratefenGroupBoxTimerSettimanale2.Name = "DratefenGroupBoxTimerSettimanale2"
        Me.DratefenGroupBoxTimerSettimanale2.TabStop = False
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        Me.NumericUpDownMinutiTimerSettimanale2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerSettimanale2, "NumericUpDownMinutiTimerSettimanale2")
        Me.NumericUpDownMinutiTimerSettimanale2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerSettimanale2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerSettimanale2.Name = "NumericUpDownMinutiTimerSettimanale2"
        Me.NumericUpDownOreTimerSettimanale2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerSettimanale2, "NumericUpDownOreTimerSettimanale2")
        Me.NumericUpDownOreTimerSettimanale2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerSettimanale2.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerSettimanale2.Name = "NumericUpDownOreTimerSettimanale2"
        Me.NumericUpDownOreTimerSettimanale2.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label400, "Label400")
        Me.Label400.ForeColor = System.Drawing.Color.Black
        Me.Label400.Name = "Label400"
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.ForeColor = System.Drawing.Color.Black
        Me.Label401.Name = "Label401"
        resources.ApplyResources(Me.CheckBoxLunTimer2, "CheckBoxLunTimer2")
        Me.CheckBoxLunTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLunTimer2.Name = "CheckBoxLunTimer2"
        Me.CheckBoxLunTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBoxDomTimer2, "CheckBoxDomTimer2")
        Me.CheckBoxDomTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDomTimer2.Name = "CheckBoxDomTimer2"
        Me.CheckBoxDomTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.ForeColor = System.Drawing.Color.Black
        Me.Label402.Name = "Label402"
        resources.ApplyResources(Me.CheckBoxSabTimer2, "CheckBoxSabTimer2")
        Me.CheckBoxSabTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSabTimer2.Name = "CheckBoxSabTimer2"
        Me.CheckBoxSabTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label403, "Label403")
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.Name = "Label403"
        resources.ApplyResources(Me.CheckBoxVenTimer2, "CheckBoxVenTimer2")
        Me.CheckBoxVenTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxVenTimer2.Name = "CheckBoxVenTimer2"
        Me.CheckBoxVenTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label404, "Label404")
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.Name = "Label404"
        resources.ApplyResources(Me.CheckBoxGioTimer2, "CheckBoxGioTimer2")
        Me.CheckBoxGioTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxGioTimer2.Name = "CheckBoxGioTimer2"
        Me.CheckBoxGioTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label405, "Label405")
        Me.Label405.ForeColor = System.Drawing.Color.Black
        Me.Label405.Name = "Label405"
        resources.ApplyResources(Me.CheckBoxMerTimer2, "CheckBoxMerTimer2")
        Me.CheckBoxMerTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMerTimer2.Name = "CheckBoxMerTimer2"
        Me.CheckBoxMerTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label406, "Label406")
        Me.Label406.ForeColor = System.Drawing.Color.Black
        Me.Label406.Name = "Label406"
        resources.ApplyResources(Me.CheckBoxMarTimer2, "CheckBoxMarTimer2")
        Me.CheckBoxMarTimer2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMarTimer2.Name = "CheckBoxMarTimer2"
        Me.CheckBoxMarTimer2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label407, "Label407")
        Me.Label407.ForeColor = System.Drawing.Color.Black
        Me.Label407.Name = "Label407"
        resources.ApplyResources(Me.Label408, "Label408")
        Me.Label408.ForeColor = System.Drawing.Color.Black
        Me.Label408.Name = "Label408"
        resources.ApplyResources(Me.Label399, "Label399")
        Me.Label399.ForeColor = System.Drawing.Color.Black
        Me.Label399.Name = "Label399"
        resources.ApplyResources(Me.Label409, "Label409")
        Me.Label409.ForeColor = System.Drawing.Color.Black
        Me.Label409.Name = "Label409"
        resources.ApplyResources(Me.Label410, "Label410")
        Me.Label410.ForeColor = System.Drawing.Color.Black
        Me.Label410.Name = "Label410"
        Me.TabPage42.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage42, "TabPage42")
        Me.TabPage42.Controls.Add(Me.ComboBoxAbilitaTimer3)
        Me.TabPage42.Controls.Add(Me.DratefenGroupBoxCfgTimer3)
        Me.TabPage42.Controls.Add(Me.DratefenGroupBoxTimerMinuti3)
        Me.TabPage42.Controls.Add(Me.DratefenGroupBoxTimerMensile3)
        Me.TabPage42.Controls.Add(Me.DratefenGroupBoxTimerSettimanale3)
        Me.TabPage42.Controls.Add(Me.Label430)
        Me.TabPage42.Controls.Add(Me.Label431)
        Me.TabPage42.Name = "TabPage42"
        Me.ComboBoxAbilitaTimer3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaTimer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaTimer3, "ComboBoxAbilitaTimer3")
        Me.ComboBoxAbilitaTimer3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaTimer3.FormattingEnabled = True
        Me.ComboBoxAbilitaTimer3.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaTimer3.Items"), resources.GetString("ComboBoxAbilitaTimer3.Items1")})
        Me.ComboBoxAbilitaTimer3.Name = "ComboBoxAbilitaTimer3"
        Me.DratefenGroupBoxCfgTimer3.Controls.Add(Me.ComboBoxTipoTimer3)
        Me.DratefenGroupBoxCfgTimer3.Controls.Add(Me.Label411)
        Me.DratefenGroupBoxCfgTimer3.Controls.Add(Me.Label412)
        Me.DratefenGroupBoxCfgTimer3.Controls.Add(Me.TextBoxSecondiTimer3)
        Me.DratefenGroupBoxCfgTimer3.Controls.Add(Me.ComboBoxComandoTimer3)
        Me.DratefenGroupBoxCfgTimer3.Controls.Add(Me.LabelSeconditimer3)
        resources.ApplyResources(Me.DratefenGroupBoxCfgTimer3, "DratefenGroupBoxCfgTimer3")
        Me.DratefenGroupBoxCfgTimer3.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxCfgTimer3.Name = "DratefenGroupBoxCfgTimer3"
        Me.DratefenGroupBoxCfgTimer3.TabStop = False
        Me.ComboBoxTipoTimer3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoTimer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoTimer3, "ComboBoxTipoTimer3")
        Me.ComboBoxTipoTimer3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoTimer3.FormattingEnabled = True
        Me.ComboBoxTipoTimer3.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoTimer3.Items")})
        Me.ComboBoxTipoTimer3.Name = "ComboBoxTipoTimer3"
        resources.ApplyResources(Me.Label411, "Label411")
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Name = "Label411"
        resources.ApplyResources(Me.Label412, "Label412")
        Me.Label412.ForeColor = System.Drawing.Color.Black
        Me.Label412.Name = "Label412"
        Me.TextBoxSecondiTimer3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiTimer3, "TextBoxSecondiTimer3")
        Me.TextBoxSecondiTimer3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiTimer3.Name = "TextBoxSecondiTimer3"
        Me.TextBoxSecondiTimer3.ReadOnly = True
        Me.ComboBoxComandoTimer3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTimer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTimer3, "ComboBoxComandoTimer3")
        Me.ComboBoxComandoTimer3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTimer3.FormattingEnabled = True
        Me.ComboBoxComandoTimer3.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTimer3.Items"), resources.GetString("ComboBoxComandoTimer3.Items1"), resources.GetString("ComboBoxComandoTimer3.Items2"), resources.GetString("ComboBoxComandoTimer3.Items3"), resources.GetString("ComboBoxComandoTimer3.Items4"), resources.GetString("ComboBoxComandoTimer3.Items5"), resources.GetString("ComboBoxComandoTimer3.Items6"), resources.GetString("ComboBoxComandoTimer3.Items7"), resources.GetString("ComboBoxComandoTimer3.Items8"), resources.GetString("ComboBoxComandoTimer3.Items9"), resources.GetString("ComboBoxComandoTimer3.Items10"), resources.GetString("ComboBoxComandoTimer3.Items11"), resources.GetString("ComboBoxComandoTimer3.Items12"), resources.GetString("ComboBoxComandoTimer3.Items13"), resources.GetString("ComboBoxComandoTimer3.Items14"), resources.GetString("ComboBoxComandoTimer3.Items15"), resources.GetString("ComboBoxComandoTimer3.Items16"), resources.GetString("ComboBoxComandoTimer3.Items17"), resources.GetString("ComboBoxComandoTimer3.Items18"), resources.GetString("ComboBoxComandoTimer3.Items19"), resources.GetString("ComboBoxComandoTimer3.Items20"), resources.GetString("ComboBoxComandoTimer3.Items21"), resources.GetString("ComboBoxComandoTimer3.Items22"), resources.GetString("ComboBoxComandoTimer3.Items23"), resources.GetString("ComboBoxComandoTimer3.Items24"), resources.GetString("ComboBoxComandoTimer3.Items25"), resources.GetString("ComboBoxComandoTimer3.Items26"), resources.GetString("ComboBoxComandoTimer3.Items27"), resources.GetString("ComboBoxComandoTimer3.Items28"), resources.GetString("ComboBoxComandoTimer3.Items29"), resources.GetString("ComboBoxComandoTimer3.Items30"), resources.GetString("ComboBoxComandoTimer3.Items31"), resources.GetString("ComboBoxComandoTimer3.Items32"), resources.GetString("ComboBoxComandoTimer3.Items33"), resources.GetString("ComboBoxComandoTimer3.Items34"), resources.GetString("ComboBoxComandoTimer3.Items35"), resources.GetString("ComboBoxComandoTimer3.Items36"), resources.GetString("ComboBoxComandoTimer3.Items37"), resources.GetString("ComboBoxComandoTimer3.Items38")})
        Me.ComboBoxComandoTimer3.Name = "ComboBoxComandoTimer3"
        resources.ApplyResources(Me.LabelSeconditimer3, "LabelSeconditimer3")
        Me.LabelSeconditimer3.ForeColor = System.Drawing.Color.Black
        Me.LabelSeconditimer3.Name = "LabelSeconditimer3"
        Me.DratefenGroupBoxTimerMinuti3.Controls.Add(Me.NumericUpDownTimerMinuti3)
        Me.DratefenGroupBoxTimerMinuti3.Controls.Add(Me.Label414)
        Me.DratefenGroupBoxTimerMinuti3.Controls.Add(Me.Label415)
        resources.ApplyResources(Me.DratefenGroupBoxTimerMinuti3, "DratefenGroupBoxTimerMinuti3")
        Me.DratefenGroupBoxTimerMinuti3.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerMinuti3.Name = "DratefenGroupBoxTimerMinuti3"
        Me.DratefenGroupBoxTimerMinuti3.TabStop = False
        Me.NumericUpDownTimerMinuti3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownTimerMinuti3, "NumericUpDownTimerMinuti3")
        Me.NumericUpDownTimerMinuti3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTimerMinuti3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownTimerMinuti3.Name = "NumericUpDownTimerMinuti3"
        Me.NumericUpDownTimerMinuti3.Value = New Decimal(New Integer() {60, 0, 0, 0})
        resources.ApplyResources(Me.Label414, "Label414")
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Name = "Label414"
        resources.ApplyResources(Me.Label415, "Label415")
        Me.Label415.ForeColor = System.Drawing.Color.Black
        Me.Label415.Name = "Label415"
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.Label47)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.NumericUpDownMinutiTimerMensile3)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.NumericUpDownOreTimerMensile3)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.Label416)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.Label417)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.NumericUpDownGiornoTimerMensile3)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.Label418)
        Me.DratefenGroupBoxTimerMensile3.Controls.Add(Me.Label419)
        resources.ApplyResources(Me.DratefenGroupBoxTimerMensile3, "DratefenGroupBoxTimerMensile3")
        Me.DratefenGroupBoxTimerMensile3.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerMensile3.Name = "DratefenGroupBoxTimerMensile3"
        Me.DratefenGroupBoxTimerMensile3.TabStop = False
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        Me.NumericUpDownMinutiTimerMensile3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerMensile3, "NumericUpDownMinutiTimerMensile3")
        Me.NumericUpDownMinutiTimerMensile3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerMensile3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerMensile3.Name = "NumericUpDownMinutiTimerMensile3"
        Me.NumericUpDownOreTimerMensile3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerMensile3, "NumericUpDownOreTimerMensile3")
        Me.NumericUpDownOreTimerMensile3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerMensile3.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerMensile3.Name = "NumericUpDownOreTimerMensile3"
        Me.NumericUpDownOreTimerMensile3.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label416, "Label416")
        Me.Label416.ForeColor = System.Drawing.Color.Black
        Me.Label416.Name = "Label416"
        resources.ApplyResources(Me.Label417, "Label417")
        Me.Label417.ForeColor = System.Drawing.Color.Black
        Me.Label417.Name = "Label417"
        Me.NumericUpDownGiornoTimerMensile3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownGiornoTimerMensile3, "NumericUpDownGiornoTimerMensile3")
        Me.NumericUpDownGiornoTimerMensile3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownGiornoTimerMensile3.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile3.Name = "NumericUpDownGiornoTimerMensile3"
        Me.NumericUpDownGiornoTimerMensile3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label418, "Label418")
        Me.Label418.ForeColor = System.Drawing.Color.Black
        Me.Label418.Name = "Label418"
        resources.ApplyResources(Me.Label419, "Label419")
        Me.Label419.ForeColor = System.Drawing.Color.Black
        Me.Label419.Name = "Label419"
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label45)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.NumericUpDownMinutiTimerSettimanale3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.NumericUpDownOreTimerSettimanale3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label421)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label422)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxLunTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxDomTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label423)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxSabTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label424)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxVenTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label425)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxGioTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label426)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxMerTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label427)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.CheckBoxMarTimer3)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label428)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label429)
        Me.DratefenGroupBoxTimerSettimanale3.Controls.Add(Me.Label420)
        resources.ApplyResources(Me.DratefenGroupBoxTimerSettimanale3, "DratefenGroupBoxTimerSettimanale3")
        Me.DratefenGroupBoxTimerSettimanale3.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerSettimanale3.Name = "DratefenGroupBoxTimerSettimanale3"
        Me.DratefenGroupBoxTimerSettimanale3.TabStop = False
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Name = "Label45"
        Me.NumericUpDownMinutiTimerSettimanale3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerSettimanale3, "NumericUpDownMinutiTimerSettimanale3")
        Me.NumericUpDownMinutiTimerSettimanale3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerSettimanale3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerSettimanale3.Name = "NumericUpDownMinutiTimerSettimanale3"
        Me.NumericUpDownOreTimerSettimanale3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerSettimanale3, "NumericUpDownOreTimerSettimanale3")
        Me.NumericUpDownOreTimerSettimanale3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerSettimanale3.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerSettimanale3.Name = "NumericUpDownOreTimerSettimanale3"
        Me.NumericUpDownOreTimerSettimanale3.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label421, "Label421")
        Me.Label421.ForeColor = System.Drawing.Color.Black
        Me.Label421.Name = "Label421"
        resources.ApplyResources(Me.Label422, "Label422")
        Me.Label422.ForeColor = System.Drawing.Color.Black
        Me.Label422.Name = "Label422"
        resources.ApplyResources(Me.CheckBoxLunTimer3, "CheckBoxLunTimer3")
        Me.CheckBoxLunTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLunTimer3.Name = "CheckBoxLunTimer3"
        Me.CheckBoxLunTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBoxDomTimer3, "CheckBoxDomTimer3")
        Me.CheckBoxDomTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDomTimer3.Name = "CheckBoxDomTimer3"
        Me.CheckBoxDomTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label423, "Label423")
        Me.Label423.ForeColor = System.Drawing.Color.Black
        Me.Label423.Name = "Label423"
        resources.ApplyResources(Me.CheckBoxSabTimer3, "CheckBoxSabTimer3")
        Me.CheckBoxSabTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSabTimer3.Name = "CheckBoxSabTimer3"
        Me.CheckBoxSabTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label424, "Label424")
        Me.Label424.ForeColor = System.Drawing.Color.Black
        Me.Label424.Name = "Label424"
        resources.ApplyResources(Me.CheckBoxVenTimer3, "CheckBoxVenTimer3")
        Me.CheckBoxVenTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxVenTimer3.Name = "CheckBoxVenTimer3"
        Me.CheckBoxVenTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label425, "Label425")
        Me.Label425.ForeColor = System.Drawing.Color.Black
        Me.Label425.Name = "Label425"
        resources.ApplyResources(Me.CheckBoxGioTimer3, "CheckBoxGioTimer3")
        Me.CheckBoxGioTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxGioTimer3.Name = "CheckBoxGioTimer3"
        Me.CheckBoxGioTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label426, "Label426")
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Name = "Label426"
        resources.ApplyResources(Me.CheckBoxMerTimer3, "CheckBoxMerTimer3")
        Me.CheckBoxMerTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMerTimer3.Name = "CheckBoxMerTimer3"
        Me.CheckBoxMerTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label427, "Label427")
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Name = "Label427"
        resources.ApplyResources(Me.CheckBoxMarTimer3, "CheckBoxMarTimer3")
        Me.CheckBoxMarTimer3.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMarTimer3.Name = "CheckBoxMarTimer3"
        Me.CheckBoxMarTimer3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label428, "Label428")
        Me.Label428.ForeColor = System.Drawing.Color.Black
        Me.Label428.Name = "Label428"
        resources.ApplyResources(Me.Label429, "Label429")
        Me.Label429.ForeColor = System.Drawing.Color.Black
        Me.Label429.Name = "Label429"
        resources.ApplyResources(Me.Label420, "Label420")
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.Name = "Label420"
        resources.ApplyResources(Me.Label430, "Label430")
        Me.Label430.ForeColor = System.Drawing.Color.Black
        Me.Label430.Name = "Label430"
        resources.ApplyResources(Me.Label431, "Label431")
        Me.Label431.ForeColor = System.Drawing.Color.Black
        Me.Label431.Name = "Label431"
        Me.TabPage43.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage43, "TabPage43")
        Me.TabPage43.Controls.Add(Me.ComboBoxAbilitaTimer4)
        Me.TabPage43.Controls.Add(Me.DratefenGroupBoxCfgTimer4)
        Me.TabPage43.Controls.Add(Me.DratefenGroupBoxTimerMinuti4)
        Me.TabPage43.Controls.Add(Me.DratefenGroupBoxTimerMensile4)
        Me.TabPage43.Controls.Add(Me.DratefenGroupBoxTimerSettimanale4)
        Me.TabPage43.Controls.Add(Me.Label451)
        Me.TabPage43.Controls.Add(Me.Label452)
        Me.TabPage43.Name = "TabPage43"
        Me.ComboBoxAbilitaTimer4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaTimer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaTimer4, "ComboBoxAbilitaTimer4")
        Me.ComboBoxAbilitaTimer4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaTimer4.FormattingEnabled = True
        Me.ComboBoxAbilitaTimer4.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaTimer4.Items"), resources.GetString("ComboBoxAbilitaTimer4.Items1")})
        Me.ComboBoxAbilitaTimer4.Name = "ComboBoxAbilitaTimer4"
        Me.DratefenGroupBoxCfgTimer4.Controls.Add(Me.ComboBoxTipoTimer4)
        Me.DratefenGroupBoxCfgTimer4.Controls.Add(Me.Label432)
        Me.DratefenGroupBoxCfgTimer4.Controls.Add(Me.Label433)
        Me.DratefenGroupBoxCfgTimer4.Controls.Add(Me.TextBoxSecondiTimer4)
        Me.DratefenGroupBoxCfgTimer4.Controls.Add(Me.ComboBoxComandoTimer4)
        Me.DratefenGroupBoxCfgTimer4.Controls.Add(Me.LabelSeconditimer4)
        resources.ApplyResources(Me.DratefenGroupBoxCfgTimer4, "DratefenGroupBoxCfgTimer4")
        Me.DratefenGroupBoxCfgTimer4.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxCfgTimer4.Name = "DratefenGroupBoxCfgTimer4"
        Me.DratefenGroupBoxCfgTimer4.TabStop = False
        Me.ComboBoxTipoTimer4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoTimer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoTimer4, "ComboBoxTipoTimer4")
        Me.ComboBoxTipoTimer4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoTimer4.FormattingEnabled = True
        Me.ComboBoxTipoTimer4.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoTimer4.Items")})
        Me.ComboBoxTipoTimer4.Name = "ComboBoxTipoTimer4"
        resources.ApplyResources(Me.Label432, "Label432")
        Me.Label432.ForeColor = System.Drawing.Color.Black
        Me.Label432.Name = "Label432"
        resources.ApplyResources(Me.Label433, "Label433")
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.Name = "Label433"
        Me.TextBoxSecondiTimer4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiTimer4, "TextBoxSecondiTimer4")
        Me.TextBoxSecondiTimer4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiTimer4.Name = "TextBoxSecondiTimer4"
        Me.TextBoxSecondiTimer4.ReadOnly = True
        Me.ComboBoxComandoTimer4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTimer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTimer4, "ComboBoxComandoTimer4")
        Me.ComboBoxComandoTimer4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTimer4.FormattingEnabled = True
        Me.ComboBoxComandoTimer4.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTimer4.Items"), resources.GetString("ComboBoxComandoTimer4.Items1"), resources.GetString("ComboBoxComandoTimer4.Items2"), resources.GetString("ComboBoxComandoTimer4.Items3"), resources.GetString("ComboBoxComandoTimer4.Items4"), resources.GetString("ComboBoxComandoTimer4.Items5"), resources.GetString("ComboBoxComandoTimer4.Items6"), resources.GetString("ComboBoxComandoTimer4.Items7"), resources.GetString("ComboBoxComandoTimer4.Items8"), resources.GetString("ComboBoxComandoTimer4.Items9"), resources.GetString("ComboBoxComandoTimer4.Items10"), resources.GetString("ComboBoxComandoTimer4.Items11"), resources.GetString("ComboBoxComandoTimer4.Items12"), resources.GetString("ComboBoxComandoTimer4.Items13"), resources.GetString("ComboBoxComandoTimer4.Items14"), resources.GetString("ComboBoxComandoTimer4.Items15"), resources.GetString("ComboBoxComandoTimer4.Items16"), resources.GetString("ComboBoxComandoTimer4.Items17"), resources.GetString("ComboBoxComandoTimer4.Items18"), resources.GetString("ComboBoxComandoTimer4.Items19"), resources.GetString("ComboBoxComandoTimer4.Items20"), resources.GetString("ComboBoxComandoTimer4.Items21"), resources.GetString("ComboBoxComandoTimer4.Items22"), resources.GetString("ComboBoxComandoTimer4.Items23"), resources.GetString("ComboBoxComandoTimer4.Items24"), resources.GetString("ComboBoxComandoTimer4.Items25"), resources.GetString("ComboBoxComandoTimer4.Items26"), resources.GetString("ComboBoxComandoTimer4.Items27"), resources.GetString("ComboBoxComandoTimer4.Items28"), resources.GetString("ComboBoxComandoTimer4.Items29"), resources.GetString("ComboBoxComandoTimer4.Items30"), resources.GetString("ComboBoxComandoTimer4.Items31"), resources.GetString("ComboBoxComandoTimer4.Items32"), resources.GetString("ComboBoxComandoTimer4.Items33"), resources.GetString("ComboBoxComandoTimer4.Items34"), resources.GetString("ComboBoxComandoTimer4.Items35"), resources.GetString("ComboBoxComandoTimer4.Items36"), resources.GetString("ComboBoxComandoTimer4.Items37"), resources.GetString("ComboBoxComandoTimer4.Items38")})
        Me.ComboBoxComandoTimer4.Name = "ComboBoxComandoTimer4"
        resources.ApplyResources(Me.LabelSeconditimer4, "LabelSeconditimer4")
        Me.LabelSeconditimer4.ForeColor = System.Drawing.Color.Black
        Me.LabelSeconditimer4.Name = "LabelSeconditimer4"
        Me.DratefenGroupBoxTimerMinuti4.Controls.Add(Me.NumericUpDownTimerMinuti4)
        Me.DratefenGroupBoxTimerMinuti4.Controls.Add(Me.Label435)
        Me.DratefenGroupBoxTimerMinuti4.Controls.Add(Me.Label436)
        resources.ApplyResources(Me.DratefenGroupBoxTimerMinuti4, "DratefenGroupBoxTimerMinuti4")
        Me.DratefenGroupBoxTimerMinuti4.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerMinuti4.Name = "DratefenGroupBoxTimerMinuti4"
        Me.DratefenGroupBoxTimerMinuti4.TabStop = False
        Me.NumericUpDownTimerMinuti4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownTimerMinuti4, "NumericUpDownTimerMinuti4")
        Me.NumericUpDownTimerMinuti4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTimerMinuti4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownTimerMinuti4.Name = "NumericUpDownTimerMinuti4"
        Me.NumericUpDownTimerMinuti4.Value = New Decimal(New Integer() {60, 0, 0, 0})
        resources.ApplyResources(Me.Label435, "Label435")
        Me.Label435.ForeColor = System.Drawing.Color.Black
        Me.Label435.Name = "Label435"
        resources.ApplyResources(Me.Label436, "Label436")
        Me.Label436.ForeColor = System.Drawing.Color.Black
        Me.Label436.Name = "Label436"
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.Label61)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.NumericUpDownMinutiTimerMensile4)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.NumericUpDownOreTimerMensile4)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.Label437)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.Label438)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.NumericUpDownGiornoTimerMensile4)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.Label439)
        Me.DratefenGroupBoxTimerMensile4.Controls.Add(Me.Label440)
        resources.ApplyResources(Me.DratefenGroupBoxTimerMensile4, "DratefenGroupBoxTimerMensile4")
        Me.DratefenGroupBoxTimerMensile4.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerMensile4.Name = "DratefenGroupBoxTimerMensile4"
        Me.DratefenGroupBoxTimerMensile4.TabStop = False
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Name = "Label61"
        Me.NumericUpDownMinutiTimerMensile4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerMensile4, "NumericUpDownMinutiTimerMensile4")
        Me.NumericUpDownMinutiTimerMensile4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerMensile4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerMensile4.Name = "NumericUpDownMinutiTimerMensile4"
        Me.NumericUpDownOreTimerMensile4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerMensile4, "NumericUpDownOreTimerMensile4")
        Me.NumericUpDownOreTimerMensile4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerMensile4.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerMensile4.Name = "NumericUpDownOreTimerMensile4"
        Me.NumericUpDownOreTimerMensile4.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label437, "Label437")
        Me.Label437.ForeColor = System.Drawing.Color.Black
        Me.Label437.Name = "Label437"
        resources.ApplyResources(Me.Label438, "Label438")
        Me.Label438.ForeColor = System.Drawing.Color.Black
        Me.Label438.Name = "Label438"
        Me.NumericUpDownGiornoTimerMensile4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownGiornoTimerMensile4, "NumericUpDownGiornoTimerMensile4")
        Me.NumericUpDownGiornoTimerMensile4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownGiornoTimerMensile4.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile4.Name = "NumericUpDownGiornoTimerMensile4"
        Me.NumericUpDownGiornoTimerMensile4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label439, "Label439")
        Me.Label439.ForeColor = System.Drawing.Color.Black
        Me.Label439.Name = "Label439"
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.ForeColor = System.Drawing.Color.Black
        Me.Label440.Name = "Label440"
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label54)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.NumericUpDownMinutiTimerSettimanale4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.NumericUpDownOreTimerSettimanale4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label442)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label443)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxLunTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxDomTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label444)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxSabTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label445)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxVenTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label446)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxGioTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label447)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxMerTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label448)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.CheckBoxMarTimer4)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label449)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label450)
        Me.DratefenGroupBoxTimerSettimanale4.Controls.Add(Me.Label441)
        resources.ApplyResources(Me.DratefenGroupBoxTimerSettimanale4, "DratefenGroupBoxTimerSettimanale4")
        Me.DratefenGroupBoxTimerSettimanale4.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerSettimanale4.Name = "DratefenGroupBoxTimerSettimanale4"
        Me.DratefenGroupBoxTimerSettimanale4.TabStop = False
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Name = "Label54"
        Me.NumericUpDownMinutiTimerSettimanale4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerSettimanale4, "NumericUpDownMinutiTimerSettimanale4")
        Me.NumericUpDownMinutiTimerSettimanale4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerSettimanale4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerSettimanale4.Name = "NumericUpDownMinutiTimerSettimanale4"
        Me.NumericUpDownOreTimerSettimanale4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerSettimanale4, "NumericUpDownOreTimerSettimanale4")
        Me.NumericUpDownOreTimerSettimanale4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerSettimanale4.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerSettimanale4.Name = "NumericUpDownOreTimerSettimanale4"
        Me.NumericUpDownOreTimerSettimanale4.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label442, "Label442")
        Me.Label442.ForeColor = System.Drawing.Color.Black
        Me.Label442.Name = "Label442"
        resources.ApplyResources(Me.Label443, "Label443")
        Me.Label443.ForeColor = System.Drawing.Color.Black
        Me.Label443.Name = "Label443"
        resources.ApplyResources(Me.CheckBoxLunTimer4, "CheckBoxLunTimer4")
        Me.CheckBoxLunTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLunTimer4.Name = "CheckBoxLunTimer4"
        Me.CheckBoxLunTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBoxDomTimer4, "CheckBoxDomTimer4")
        Me.CheckBoxDomTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDomTimer4.Name = "CheckBoxDomTimer4"
        Me.CheckBoxDomTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label444, "Label444")
        Me.Label444.ForeColor = System.Drawing.Color.Black
        Me.Label444.Name = "Label444"
        resources.ApplyResources(Me.CheckBoxSabTimer4, "CheckBoxSabTimer4")
        Me.CheckBoxSabTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSabTimer4.Name = "CheckBoxSabTimer4"
        Me.CheckBoxSabTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label445, "Label445")
        Me.Label445.ForeColor = System.Drawing.Color.Black
        Me.Label445.Name = "Label445"
        resources.ApplyResources(Me.CheckBoxVenTimer4, "CheckBoxVenTimer4")
        Me.CheckBoxVenTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxVenTimer4.Name = "CheckBoxVenTimer4"
        Me.CheckBoxVenTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label446, "Label446")
        Me.Label446.ForeColor = System.Drawing.Color.Black
        Me.Label446.Name = "Label446"
        resources.ApplyResources(Me.CheckBoxGioTimer4, "CheckBoxGioTimer4")
        Me.CheckBoxGioTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxGioTimer4.Name = "CheckBoxGioTimer4"
        Me.CheckBoxGioTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label447, "Label447")
        Me.Label447.ForeColor = System.Drawing.Color.Black
        Me.Label447.Name = "Label447"
        resources.ApplyResources(Me.CheckBoxMerTimer4, "CheckBoxMerTimer4")
        Me.CheckBoxMerTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMerTimer4.Name = "CheckBoxMerTimer4"
        Me.CheckBoxMerTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label448, "Label448")
        Me.Label448.ForeColor = System.Drawing.Color.Black
        Me.Label448.Name = "Label448"
        resources.ApplyResources(Me.CheckBoxMarTimer4, "CheckBoxMarTimer4")
        Me.CheckBoxMarTimer4.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMarTimer4.Name = "CheckBoxMarTimer4"
        Me.CheckBoxMarTimer4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label449, "Label449")
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.Name = "Label449"
        resources.ApplyResources(Me.Label450, "Label450")
        Me.Label450.ForeColor = System.Drawing.Color.Black
        Me.Label450.Name = "Label450"
        resources.ApplyResources(Me.Label441, "Label441")
        Me.Label441.ForeColor = System.Drawing.Color.Black
        Me.Label441.Name = "Label441"
        resources.ApplyResources(Me.Label451, "Label451")
        Me.Label451.ForeColor = System.Drawing.Color.Black
        Me.Label451.Name = "Label451"
        resources.ApplyResources(Me.Label452, "Label452")
        Me.Label452.ForeColor = System.Drawing.Color.Black
        Me.Label452.Name = "Label452"
        resources.ApplyResources(Me.TabPage44, "TabPage44")
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabPage45, "TabPage45")
        Me.TabPage45.Controls.Add(Me.Label560)
        Me.TabPage45.Controls.Add(Me.Label559)
        Me.TabPage45.Controls.Add(Me.Label558)
        Me.TabPage45.Controls.Add(Me.Label557)
        Me.TabPage45.Controls.Add(Me.Label556)
        Me.TabPage45.Controls.Add(Me.Label555)
        Me.TabPage45.Controls.Add(Me.Label554)
        Me.TabPage45.Controls.Add(Me.Label258)
        Me.TabPage45.Controls.Add(Me.Label237)
        Me.TabPage45.Controls.Add(Me.ButtonAvanzata)
        Me.TabPage45.Controls.Add(Me.ButtonAntifurto)
        Me.TabPage45.Controls.Add(Me.ButtonBlackout)
        Me.TabPage45.Controls.Add(Me.ButtonVending)
        Me.TabPage45.Controls.Add(Me.ButtonTimer)
        Me.TabPage45.Controls.Add(Me.ButtonCaldaie)
        Me.TabPage45.Controls.Add(Me.ButtonSolare)
        Me.TabPage45.Controls.Add(Me.ButtonCancelli)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label560, "Label560")
        Me.Label560.ForeColor = System.Drawing.Color.Black
        Me.Label560.Name = "Label560"
        resources.ApplyResources(Me.Label559, "Label559")
        Me.Label559.ForeColor = System.Drawing.Color.Black
        Me.Label559.Name = "Label559"
        resources.ApplyResources(Me.Label558, "Label558")
        Me.Label558.ForeColor = System.Drawing.Color.Black
        Me.Label558.Name = "Label558"
        resources.ApplyResources(Me.Label557, "Label557")
        Me.Label557.ForeColor = System.Drawing.Color.Black
        Me.Label557.Name = "Label557"
        resources.ApplyResources(Me.Label556, "Label556")
        Me.Label556.ForeColor = System.Drawing.Color.Black
        Me.Label556.Name = "Label556"
        resources.ApplyResources(Me.Label555, "Label555")
        Me.Label555.ForeColor = System.Drawing.Color.Black
        Me.Label555.Name = "Label555"
        resources.ApplyResources(Me.Label554, "Label554")
        Me.Label554.ForeColor = System.Drawing.Color.Black
        Me.Label554.Name = "Label554"
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.Name = "Label258"
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.Name = "Label237"
        Me.ButtonAvanzata.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonAvanzata, "ButtonAvanzata")
        Me.ButtonAvanzata.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAvanzata.ForeColor = System.Drawing.Color.Black
        Me.ButtonAvanzata.Name = "ButtonAvanzata"
        Me.ButtonAvanzata.UseVisualStyleBackColor = False
        Me.ButtonAntifurto.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonAntifurto, "ButtonAntifurto")
        Me.ButtonAntifurto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAntifurto.ForeColor = System.Drawing.Color.Black
        Me.ButtonAntifurto.Name = "ButtonAntifurto"
        Me.ButtonAntifurto.UseVisualStyleBackColor = False
        Me.ButtonBlackout.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonBlackout, "ButtonBlackout")
        Me.ButtonBlackout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBlackout.ForeColor = System.Drawing.Color.Black
        Me.ButtonBlackout.Name = "ButtonBlackout"
        Me.ButtonBlackout.UseVisualStyleBackColor = False
        Me.ButtonVending.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonVending, "ButtonVending")
        Me.ButtonVending.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVending.ForeColor = System.Drawing.Color.Black
        Me.ButtonVending.Name = "ButtonVending"
        Me.ButtonVending.UseVisualStyleBackColor = False
        Me.ButtonTimer.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonTimer, "ButtonTimer")
        Me.ButtonTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTimer.ForeColor = System.Drawing.Color.Black
        Me.ButtonTimer.Name = "ButtonTimer"
        Me.ButtonTimer.UseVisualStyleBackColor = False
        Me.ButtonCaldaie.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonCaldaie, "ButtonCaldaie")
        Me.ButtonCaldaie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCaldaie.ForeColor = System.Drawing.Color.Black
        Me.ButtonCaldaie.Name = "ButtonCaldaie"
        Me.ButtonCaldaie.UseVisualStyleBackColor = False
        Me.ButtonSolare.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonSolare, "ButtonSolare")
        Me.ButtonSolare.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSolare.ForeColor = System.Drawing.Color.Black
        Me.ButtonSolare.Name = "ButtonSolare"
        Me.ButtonSolare.UseVisualStyleBackColor = False
        Me.ButtonCancelli.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonCancelli, "ButtonCancelli")
        Me.ButtonCancelli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCancelli.ForeColor = System.Drawing.Color.Black
        Me.ButtonCancelli.Name = "ButtonCancelli"
        Me.ButtonCancelli.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TabPage46, "TabPage46")
        Me.TabPage46.Controls.Add(Me.Label572)
        Me.TabPage46.Controls.Add(Me.Label570)
        Me.TabPage46.Controls.Add(Me.Label571)
        Me.TabPage46.Controls.Add(Me.Label569)
        Me.TabPage46.Controls.Add(Me.Label568)
        Me.TabPage46.Controls.Add(Me.Label567)
        Me.TabPage46.Controls.Add(Me.Label566)
        Me.TabPage46.Controls.Add(Me.Label565)
        Me.TabPage46.Controls.Add(Me.Label564)
        Me.TabPage46.Controls.Add(Me.Label563)
        Me.TabPage46.Controls.Add(Me.PictureBox1)
        Me.TabPage46.Controls.Add(Me.Label562)
        Me.TabPage46.Controls.Add(Me.Label561)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label572, "Label572")
        Me.Label572.ForeColor = System.Drawing.Color.White
        Me.Label572.Name = "Label572"
        resources.ApplyResources(Me.Label570, "Label570")
        Me.Label570.ForeColor = System.Drawing.Color.White
        Me.Label570.Name = "Label570"
        resources.ApplyResources(Me.Label571, "Label571")
        Me.Label571.ForeColor = System.Drawing.Color.White
        Me.Label571.Name = "Label571"
        resources.ApplyResources(Me.Label569, "Label569")
        Me.Label569.ForeColor = System.Drawing.Color.White
        Me.Label569.Name = "Label569"
        resources.ApplyResources(Me.Label568, "Label568")
        Me.Label568.ForeColor = System.Drawing.Color.White
        Me.Label568.Name = "Label568"
        resources.ApplyResources(Me.Label567, "Label567")
        Me.Label567.ForeColor = System.Drawing.Color.White
        Me.Label567.Name = "Label567"
        resources.ApplyResources(Me.Label566, "Label566")
        Me.Label566.ForeColor = System.Drawing.Color.White
        Me.Label566.Name = "Label566"
        resources.ApplyResources(Me.Label565, "Label565")
        Me.Label565.ForeColor = System.Drawing.Color.White
        Me.Label565.Name = "Label565"
        resources.ApplyResources(Me.Label564, "Label564")
        Me.Label564.ForeColor = System.Drawing.Color.White
        Me.Label564.Name = "Label564"
        resources.ApplyResources(Me.Label563, "Label563")
        Me.Label563.ForeColor = System.Drawing.Color.White
        Me.Label563.Name = "Label563"
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        resources.ApplyResources(Me.Label562, "Label562")
        Me.Label562.ForeColor = System.Drawing.Color.White
        Me.Label562.Name = "Label562"
        resources.ApplyResources(Me.Label561, "Label561")
        Me.Label561.ForeColor = System.Drawing.Color.White
        Me.Label561.Name = "Label561"
        resources.ApplyResources(Me.TabPage47, "TabPage47")
        Me.TabPage47.Controls.Add(Me.Label578)
        Me.TabPage47.Controls.Add(Me.Label577)
        Me.TabPage47.Controls.Add(Me.Label576)
        Me.TabPage47.Controls.Add(Me.Label575)
        Me.TabPage47.Controls.Add(Me.PictureBox4)
        Me.TabPage47.Controls.Add(Me.PictureBox3)
        Me.TabPage47.Controls.Add(Me.Label574)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label578, "Label578")
        Me.Label578.ForeColor = System.Drawing.Color.White
        Me.Label578.Name = "Label578"
        resources.ApplyResources(Me.Label577, "Label577")
        Me.Label577.ForeColor = System.Drawing.Color.White
        Me.Label577.Name = "Label577"
        resources.ApplyResources(Me.Label576, "Label576")
        Me.Label576.ForeColor = System.Drawing.Color.White
        Me.Label576.Name = "Label576"
        resources.ApplyResources(Me.Label575, "Label575")
        Me.Label575.ForeColor = System.Drawing.Color.White
        Me.Label575.Name = "Label575"
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        resources.ApplyResources(Me.Label574, "Label574")
        Me.Label574.ForeColor = System.Drawing.Color.White
        Me.Label574.Name = "Label574"
        resources.ApplyResources(Me.TabPage48, "TabPage48")
    End Sub

End Class

Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        resources.ApplyResources(Me.Label380, "Label380")
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Name = "Label380"
        '
        'DratefenGroupBox17
        '
        Me.DratefenGroupBox17.Controls.Add(Me.ComboBoxSmsAckDati)
        Me.DratefenGroupBox17.Controls.Add(Me.Label375)
        Me.DratefenGroupBox17.Controls.Add(Me.ComboBoxSmsAckVoce)
        resources.ApplyResources(Me.DratefenGroupBox17, "DratefenGroupBox17")
        Me.DratefenGroupBox17.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox17.Name = "DratefenGroupBox17"
        Me.DratefenGroupBox17.TabStop = False
        '
        'ComboBoxSmsAckDati
        '
        Me.ComboBoxSmsAckDati.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxSmsAckDati.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxSmsAckDati, "ComboBoxSmsAckDati")
        Me.ComboBoxSmsAckDati.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxSmsAckDati.FormattingEnabled = True
        Me.ComboBoxSmsAckDati.Items.AddRange(New Object() {resources.GetString("ComboBoxSmsAckDati.Items"), resources.GetString("ComboBoxSmsAckDati.Items1")})
        Me.ComboBoxSmsAckDati.Name = "ComboBoxSmsAckDati"
        '
        'Label375
        '
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.ForeColor = System.Drawing.Color.Black
        Me.Label375.Name = "Label375"
        '
        'ComboBoxSmsAckVoce
        '
        Me.ComboBoxSmsAckVoce.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxSmsAckVoce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxSmsAckVoce, "ComboBoxSmsAckVoce")
        Me.ComboBoxSmsAckVoce.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxSmsAckVoce.FormattingEnabled = True
        Me.ComboBoxSmsAckVoce.Items.AddRange(New Object() {resources.GetString("ComboBoxSmsAckVoce.Items"), resources.GetString("ComboBoxSmsAckVoce.Items1"), resources.GetString("ComboBoxSmsAckVoce.Items2")})
        Me.ComboBoxSmsAckVoce.Name = "ComboBoxSmsAckVoce"
        '
        'DratefenGroupBoxComandoCostoZero
        '
        Me.DratefenGroupBoxComandoCostoZero.Controls.Add(Me.txtSecondiSquillo)
        Me.DratefenGroupBoxComandoCostoZero.Controls.Add(Me.LabelSecondiComandoCostoZero)
        Me.DratefenGroupBoxComandoCostoZero.Controls.Add(Me.ComboBoxComandoCostoZero)
        Me.DratefenGroupBoxComandoCostoZero.Controls.Add(Me.Label184)
        resources.ApplyResources(Me.DratefenGroupBoxComandoCostoZero, "DratefenGroupBoxComandoCostoZero")
        Me.DratefenGroupBoxComandoCostoZero.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxComandoCostoZero.Name = "DratefenGroupBoxComandoCostoZero"
        Me.DratefenGroupBoxComandoCostoZero.TabStop = False
        '
        'txtSecondiSquillo
        '
        Me.txtSecondiSquillo.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.txtSecondiSquillo, "txtSecondiSquillo")
        Me.txtSecondiSquillo.ForeColor = System.Drawing.Color.Black
        Me.txtSecondiSquillo.Name = "txtSecondiSquillo"
        Me.txtSecondiSquillo.ReadOnly = True
        '
        'LabelSecondiComandoCostoZero
        '
        resources.ApplyResources(Me.LabelSecondiComandoCostoZero, "LabelSecondiComandoCostoZero")
        Me.LabelSecondiComandoCostoZero.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiComandoCostoZero.Name = "LabelSecondiComandoCostoZero"
        '
        'ComboBoxComandoCostoZero
        '
        Me.ComboBoxComandoCostoZero.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoCostoZero.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoCostoZero, "ComboBoxComandoCostoZero")
        Me.ComboBoxComandoCostoZero.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoCostoZero.FormattingEnabled = True
        Me.ComboBoxComandoCostoZero.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoCostoZero.Items"), resources.GetString("ComboBoxComandoCostoZero.Items1"), resources.GetString("ComboBoxComandoCostoZero.Items2"), resources.GetString("ComboBoxComandoCostoZero.Items3"), resources.GetString("ComboBoxComandoCostoZero.Items4"), resources.GetString("ComboBoxComandoCostoZero.Items5"), resources.GetString("ComboBoxComandoCostoZero.Items6"), resources.GetString("ComboBoxComandoCostoZero.Items7"), resources.GetString("ComboBoxComandoCostoZero.Items8"), resources.GetString("ComboBoxComandoCostoZero.Items9"), resources.GetString("ComboBoxComandoCostoZero.Items10"), resources.GetString("ComboBoxComandoCostoZero.Items11"), resources.GetString("ComboBoxComandoCostoZero.Items12"), resources.GetString("ComboBoxComandoCostoZero.Items13"), resources.GetString("ComboBoxComandoCostoZero.Items14"), resources.GetString("ComboBoxComandoCostoZero.Items15")})
        Me.ComboBoxComandoCostoZero.Name = "ComboBoxComandoCostoZero"
        '
        'Label184
        '
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Name = "Label184"
        '
        'Label182
        '
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Name = "Label182"
        '
        'ComboBoxComandoCostoZeroEnable
        '
        Me.ComboBoxComandoCostoZeroEnable.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoCostoZeroEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoCostoZeroEnable, "ComboBoxComandoCostoZeroEnable")
        Me.ComboBoxComandoCostoZeroEnable.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoCostoZeroEnable.FormattingEnabled = True
        Me.ComboBoxComandoCostoZeroEnable.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoCostoZeroEnable.Items"), resources.GetString("ComboBoxComandoCostoZeroEnable.Items1")})
        Me.ComboBoxComandoCostoZeroEnable.Name = "ComboBoxComandoCostoZeroEnable"
        '
        'Label183
        '
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Name = "Label183"
        '
        'DratefenGroupBoxDurataSquillo
        '
        Me.DratefenGroupBoxDurataSquillo.Controls.Add(Me.Label305)
        Me.DratefenGroupBoxDurataSquillo.Controls.Add(Me.NumericUpDownDurataSquillo)
        Me.DratefenGroupBoxDurataSquillo.Controls.Add(Me.Label174)
        resources.ApplyResources(Me.DratefenGroupBoxDurataSquillo, "DratefenGroupBoxDurataSquillo")
        Me.DratefenGroupBoxDurataSquillo.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxDurataSquillo.Name = "DratefenGroupBoxDurataSquillo"
        Me.DratefenGroupBoxDurataSquillo.TabStop = False
        '
        'Label305
        '
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.ForeColor = System.Drawing.Color.Black
        Me.Label305.Name = "Label305"
        '
        'NumericUpDownDurataSquillo
        '
        Me.NumericUpDownDurataSquillo.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownDurataSquillo, "NumericUpDownDurataSquillo")
        Me.NumericUpDownDurataSquillo.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDurataSquillo.Maximum = New Decimal(New Integer() {65, 0, 0, 0})
        Me.NumericUpDownDurataSquillo.Minimum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.NumericUpDownDurataSquillo.Name = "NumericUpDownDurataSquillo"
        Me.NumericUpDownDurataSquillo.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'Label174
        '
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Name = "Label174"
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage41, "TabPage41")
        Me.TabPage41.Controls.Add(Me.Label240)
        Me.TabPage41.Controls.Add(Me.comboAbilRubrica)
        Me.TabPage41.Controls.Add(Me.Label238)
        Me.TabPage41.Controls.Add(Me.DratefenGroupBoxRubricaEstesa)
        Me.TabPage41.Name = "TabPage41"
        '
        'Label240
        '
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Name = "Label240"
        '
        'comboAbilRubrica
        '
        Me.comboAbilRubrica.BackColor = System.Drawing.Color.LightSkyBlue
        Me.comboAbilRubrica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboAbilRubrica, "comboAbilRubrica")
        Me.comboAbilRubrica.ForeColor = System.Drawing.Color.Black
        Me.comboAbilRubrica.FormattingEnabled = True
        Me.comboAbilRubrica.Items.AddRange(New Object() {resources.GetString("comboAbilRubrica.Items"), resources.GetString("comboAbilRubrica.Items1")})
        Me.comboAbilRubrica.Name = "comboAbilRubrica"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.ForeColor = System.Drawing.Color.Black
        Me.Label238.Name = "Label238"
        '
        'DratefenGroupBoxRubricaEstesa
        '
        Me.DratefenGroupBoxRubricaEstesa.Controls.Add(Me.DratefenGroupBox5)
        Me.DratefenGroupBoxRubricaEstesa.Controls.Add(Me.DratefenGroupBoxAggiungereRubrica)
        Me.DratefenGroupBoxRubricaEstesa.Controls.Add(Me.ProgressBar2)
        Me.DratefenGroupBoxRubricaEstesa.Controls.Add(Me.btnCancellaTuttaRubrica)
        Me.DratefenGroupBoxRubricaEstesa.Controls.Add(Me.DratefenGroupBox19)
        Me.DratefenGroupBoxRubricaEstesa.Controls.Add(Me.btnLeggiTuttaRubrica)
        resources.ApplyResources(Me.DratefenGroupBoxRubricaEstesa, "DratefenGroupBoxRubricaEstesa")
        Me.DratefenGroupBoxRubricaEstesa.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxRubricaEstesa.Name = "DratefenGroupBoxRubricaEstesa"
        Me.DratefenGroupBoxRubricaEstesa.TabStop = False
        '
        'DratefenGroupBox5
        '
        Me.DratefenGroupBox5.Controls.Add(Me.btnCancellaRubrica)
        Me.DratefenGroupBox5.Controls.Add(Me.numUpDownIndiceRubricaCancellare)
        Me.DratefenGroupBox5.Controls.Add(Me.Label245)
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        '
        'btnCancellaRubrica
        '
        Me.btnCancellaRubrica.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnCancellaRubrica, "btnCancellaRubrica")
        Me.btnCancellaRubrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancellaRubrica.ForeColor = System.Drawing.Color.Black
        Me.btnCancellaRubrica.Name = "btnCancellaRubrica"
        Me.btnCancellaRubrica.UseVisualStyleBackColor = False
        '
        'numUpDownIndiceRubricaCancellare
        '
        Me.numUpDownIndiceRubricaCancellare.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.numUpDownIndiceRubricaCancellare, "numUpDownIndiceRubricaCancellare")
        Me.numUpDownIndiceRubricaCancellare.ForeColor = System.Drawing.Color.Black
        Me.numUpDownIndiceRubricaCancellare.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.numUpDownIndiceRubricaCancellare.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDownIndiceRubricaCancellare.Name = "numUpDownIndiceRubricaCancellare"
        Me.numUpDownIndiceRubricaCancellare.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label245
        '
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.Name = "Label245"
        '
        'DratefenGroupBoxAggiungereRubrica
        '
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.txtCodiceInternazionaleRubrica)
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.Label244)
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.Label364)
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.txtNumeroAggiungereRubrica)
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.Label365)
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.ComboBoxPaeseRubrica)
        Me.DratefenGroupBoxAggiungereRubrica.Controls.Add(Me.btnAggiungiRubrica)
        resources.ApplyResources(Me.DratefenGroupBoxAggiungereRubrica, "DratefenGroupBoxAggiungereRubrica")
        Me.DratefenGroupBoxAggiungereRubrica.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxAggiungereRubrica.Name = "DratefenGroupBoxAggiungereRubrica"
        Me.DratefenGroupBoxAggiungereRubrica.TabStop = False
        '
        'txtCodiceInternazionaleRubrica
        '
        Me.txtCodiceInternazionaleRubrica.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.txtCodiceInternazionaleRubrica, "txtCodiceInternazionaleRubrica")
        Me.txtCodiceInternazionaleRubrica.ForeColor = System.Drawing.Color.Black
        Me.txtCodiceInternazionaleRubrica.Name = "txtCodiceInternazionaleRubrica"
        Me.txtCodiceInternazionaleRubrica.ReadOnly = True
        '
        'Label244
        '
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.ForeColor = System.Drawing.Color.Black
        Me.Label244.Name = "Label244"
        '
        'Label364
        '
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Name = "Label364"
        '
        'txtNumeroAggiungereRubrica
        '
        resources.ApplyResources(Me.txtNumeroAggiungereRubrica, "txtNumeroAggiungereRubrica")
        Me.txtNumeroAggiungereRubrica.ForeColor = System.Drawing.Color.Black
        Me.txtNumeroAggiungereRubrica.Name = "txtNumeroAggiungereRubrica"
        '
        'Label365
        '
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Name = "Label365"
        '
        'ComboBoxPaeseRubrica
        '
        Me.ComboBoxPaeseRubrica.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPaeseRubrica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPaeseRubrica, "ComboBoxPaeseRubrica")
        Me.ComboBoxPaeseRubrica.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPaeseRubrica.FormattingEnabled = True
        Me.ComboBoxPaeseRubrica.Items.AddRange(New Object() {resources.GetString("ComboBoxPaeseRubrica.Items"), resources.GetString("ComboBoxPaeseRubrica.Items1"), resources.GetString("ComboBoxPaeseRubrica.Items2"), resources.GetString("ComboBoxPaeseRubrica.Items3"), resources.GetString("ComboBoxPaeseRubrica.Items4"), resources.GetString("ComboBoxPaeseRubrica.Items5"), resources.GetString("ComboBoxPaeseRubrica.Items6"), resources.GetString("ComboBoxPaeseRubrica.Items7")})
        Me.ComboBoxPaeseRubrica.Name = "ComboBoxPaeseRubrica"
        '
        'btnAggiungiRubrica
        '
        Me.btnAggiungiRubrica.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnAggiungiRubrica, "btnAggiungiRubrica")
        Me.btnAggiungiRubrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAggiungiRubrica.ForeColor = System.Drawing.Color.Black
        Me.btnAggiungiRubrica.Name = "btnAggiungiRubrica"
        Me.btnAggiungiRubrica.UseVisualStyleBackColor = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ProgressBar2, "ProgressBar2")
        Me.ProgressBar2.Name = "ProgressBar2"
        '
        'btnCancellaTuttaRubrica
        '
        Me.btnCancellaTuttaRubrica.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnCancellaTuttaRubrica, "btnCancellaTuttaRubrica")
        Me.btnCancellaTuttaRubrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancellaTuttaRubrica.ForeColor = System.Drawing.Color.Black
        Me.btnCancellaTuttaRubrica.Name = "btnCancellaTuttaRubrica"
        Me.btnCancellaTuttaRubrica.UseVisualStyleBackColor = False
        '
        'DratefenGroupBox19
        '
        Me.DratefenGroupBox19.Controls.Add(Me.btnEsportaRubrica2)
        Me.DratefenGroupBox19.Controls.Add(Me.btnImportaRubrica2)
        Me.DratefenGroupBox19.Controls.Add(Me.btnEsportaRubrica)
        Me.DratefenGroupBox19.Controls.Add(Me.btnImportaRubrica)
        Me.DratefenGroupBox19.Controls.Add(Me.txtContenutoRubrica)
        resources.ApplyResources(Me.DratefenGroupBox19, "DratefenGroupBox19")
        Me.DratefenGroupBox19.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBox19.Name = "DratefenGroupBox19"
        Me.DratefenGroupBox19.TabStop = False
        '
        'btnEsportaRubrica2
        '
        Me.btnEsportaRubrica2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnEsportaRubrica2, "btnEsportaRubrica2")
        Me.btnEsportaRubrica2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEsportaRubrica2.ForeColor = System.Drawing.Color.Black
        Me.btnEsportaRubrica2.Name = "btnEsportaRubrica2"
        Me.btnEsportaRubrica2.UseVisualStyleBackColor = False
        '
        'btnImportaRubrica2
        '
        Me.btnImportaRubrica2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnImportaRubrica2, "btnImportaRubrica2")
        Me.btnImportaRubrica2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImportaRubrica2.ForeColor = System.Drawing.Color.Black
        Me.btnImportaRubrica2.Name = "btnImportaRubrica2"
        Me.btnImportaRubrica2.UseVisualStyleBackColor = False
        '
        'btnEsportaRubrica
        '
        Me.btnEsportaRubrica.BackColor = System.Drawing.Color.LightSteelBlue
        resources.ApplyResources(Me.btnEsportaRubrica, "btnEsportaRubrica")
        Me.btnEsportaRubrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEsportaRubrica.ForeColor = System.Drawing.Color.Black
        Me.btnEsportaRubrica.Name = "btnEsportaRubrica"
        Me.btnEsportaRubrica.UseVisualStyleBackColor = False
        '
        'btnImportaRubrica
        '
        Me.btnImportaRubrica.BackColor = System.Drawing.Color.LightSteelBlue
        resources.ApplyResources(Me.btnImportaRubrica, "btnImportaRubrica")
        Me.btnImportaRubrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImportaRubrica.ForeColor = System.Drawing.Color.Black
        Me.btnImportaRubrica.Name = "btnImportaRubrica"
        Me.btnImportaRubrica.UseVisualStyleBackColor = False
        '
        'txtContenutoRubrica
        '
        resources.ApplyResources(Me.txtContenutoRubrica, "txtContenutoRubrica")
        Me.txtContenutoRubrica.ForeColor = System.Drawing.Color.Black
        Me.txtContenutoRubrica.Name = "txtContenutoRubrica"
        Me.txtContenutoRubrica.ReadOnly = True
        '
        'btnLeggiTuttaRubrica
        '
        Me.btnLeggiTuttaRubrica.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnLeggiTuttaRubrica, "btnLeggiTuttaRubrica")
        Me.btnLeggiTuttaRubrica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLeggiTuttaRubrica.ForeColor = System.Drawing.Color.Black
        Me.btnLeggiTuttaRubrica.Name = "btnLeggiTuttaRubrica"
        Me.btnLeggiTuttaRubrica.UseVisualStyleBackColor = False
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Controls.Add(Me.DratefenGroupBoxDataOra)
        Me.TabPage33.Controls.Add(Me.Label356)
        Me.TabPage33.Name = "TabPage33"
        '
        'DratefenGroupBoxDataOra
        '
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.ButtonAggiornaDataOra)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.NumUpDownSecond)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.Label362)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.NumUpDownMinute)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.NumUpDownHour)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.Label360)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.Label361)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.NumUpDownYear)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.NumUpDownMonth)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.NumUpDownDay)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.Label358)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.Label357)
        Me.DratefenGroupBoxDataOra.Controls.Add(Me.Label355)
        resources.ApplyResources(Me.DratefenGroupBoxDataOra, "DratefenGroupBoxDataOra")
        Me.DratefenGroupBoxDataOra.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxDataOra.Name = "DratefenGroupBoxDataOra"
        Me.DratefenGroupBoxDataOra.TabStop = False
        '
        'ButtonAggiornaDataOra
        '
        Me.ButtonAggiornaDataOra.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ButtonAggiornaDataOra, "ButtonAggiornaDataOra")
        Me.ButtonAggiornaDataOra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAggiornaDataOra.ForeColor = System.Drawing.Color.Black
        Me.ButtonAggiornaDataOra.Name = "ButtonAggiornaDataOra"
        Me.ButtonAggiornaDataOra.UseVisualStyleBackColor = False
        '
        'NumUpDownSecond
        '
        Me.NumUpDownSecond.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumUpDownSecond, "NumUpDownSecond")
        Me.NumUpDownSecond.ForeColor = System.Drawing.Color.Black
        Me.NumUpDownSecond.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumUpDownSecond.Name = "NumUpDownSecond"
        '
        'Label362
        '
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Name = "Label362"
        '
        'NumUpDownMinute
        '
        Me.NumUpDownMinute.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumUpDownMinute, "NumUpDownMinute")
        Me.NumUpDownMinute.ForeColor = System.Drawing.Color.Black
        Me.NumUpDownMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumUpDownMinute.Name = "NumUpDownMinute"
        '
        'NumUpDownHour
        '
        Me.NumUpDownHour.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumUpDownHour, "NumUpDownHour")
        Me.NumUpDownHour.ForeColor = System.Drawing.Color.Black
        Me.NumUpDownHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumUpDownHour.Name = "NumUpDownHour"
        Me.NumUpDownHour.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label360
        '
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Name = "Label360"
        '
        'Label361
        '
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Name = "Label361"
        '
        'NumUpDownYear
        '
        Me.NumUpDownYear.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumUpDownYear, "NumUpDownYear")
        Me.NumUpDownYear.ForeColor = System.Drawing.Color.Black
        Me.NumUpDownYear.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumUpDownYear.Name = "NumUpDownYear"
        Me.NumUpDownYear.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'NumUpDownMonth
        '
        Me.NumUpDownMonth.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumUpDownMonth, "NumUpDownMonth")
        Me.NumUpDownMonth.ForeColor = System.Drawing.Color.Black
        Me.NumUpDownMonth.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumUpDownMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUpDownMonth.Name = "NumUpDownMonth"
        Me.NumUpDownMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumUpDownDay
        '
        Me.NumUpDownDay.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumUpDownDay, "NumUpDownDay")
        Me.NumUpDownDay.ForeColor = System.Drawing.Color.Black
        Me.NumUpDownDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumUpDownDay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUpDownDay.Name = "NumUpDownDay"
        Me.NumUpDownDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label358
        '
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Name = "Label358"
        '
        'Label357
        '
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.ForeColor = System.Drawing.Color.Black
        Me.Label357.Name = "Label357"
        '
        'Label355
        '
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Name = "Label355"
        '
        'Label356
        '
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Name = "Label356"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Controls.Add(Me.pBar33)
        Me.TabPage5.Controls.Add(Me.pBar1)
        Me.TabPage5.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.Label94)
        Me.TabPage5.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage5.ForeColor = System.Drawing.Color.LimeGreen
        Me.TabPage5.Name = "TabPage5"
        '
        'pBar33
        '
        resources.ApplyResources(Me.pBar33, "pBar33")
        Me.pBar33.Name = "pBar33"
        '
        'pBar1
        '
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.Transparent
        Me.Btn_InviaCfg.BackgroundImage = My.Resources.Resources.invia4545
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.ForeColor = System.Drawing.Color.Black
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Name = "Label94"
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.menu_cfg
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.ForeColor = System.Drawing.Color.Black
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Name = "Label42"
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSaveCfgFile.BackgroundImage = My.Resources.Resources.salva4545
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.ForeColor = System.Drawing.Color.Black
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage28.Controls.Add(Me.Label256)
        Me.TabPage28.Controls.Add(Me.DratefenGroupBoxPasswordTascabile)
        Me.TabPage28.Controls.Add(Me.Label255)
        Me.TabPage28.Controls.Add(Me.ButtonViewTascabile)
        Me.TabPage28.Controls.Add(Me.Label254)
        Me.TabPage28.Controls.Add(Me.ComboBoxPrintPassword)
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        '
        'Label256
        '
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.Name = "Label256"
        '
        'DratefenGroupBoxPasswordTascabile
        '
        Me.DratefenGroupBoxPasswordTascabile.Controls.Add(Me.TextBoxPasswordTascabile)
        Me.DratefenGroupBoxPasswordTascabile.Controls.Add(Me.Label66)
        Me.DratefenGroupBoxPasswordTascabile.Controls.Add(Me.Label253)
        Me.DratefenGroupBoxPasswordTascabile.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBoxPasswordTascabile, "DratefenGroupBoxPasswordTascabile")
        Me.DratefenGroupBoxPasswordTascabile.Name = "DratefenGroupBoxPasswordTascabile"
        Me.DratefenGroupBoxPasswordTascabile.TabStop = False
        '
        'TextBoxPasswordTascabile
        '
        resources.ApplyResources(Me.TextBoxPasswordTascabile, "TextBoxPasswordTascabile")
        Me.TextBoxPasswordTascabile.ForeColor = System.Drawing.Color.Black
        Me.TextBoxPasswordTascabile.Name = "TextBoxPasswordTascabile"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Name = "Label66"
        '
        'Label253
        '
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.ForeColor = System.Drawing.Color.Black
        Me.Label253.Name = "Label253"
        '
        'Label255
        '
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.Name = "Label255"
        '
        'ButtonViewTascabile
        '
        Me.ButtonViewTascabile.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonViewTascabile, "ButtonViewTascabile")
        Me.ButtonViewTascabile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonViewTascabile.ForeColor = System.Drawing.Color.Black
        Me.ButtonViewTascabile.Name = "ButtonViewTascabile"
        Me.ButtonViewTascabile.UseVisualStyleBackColor = False
        '
        'Label254
        '
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.ForeColor = System.Drawing.Color.Black
        Me.Label254.Name = "Label254"
        '
        'ComboBoxPrintPassword
        '
        Me.ComboBoxPrintPassword.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPrintPassword.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPrintPassword, "ComboBoxPrintPassword")
        Me.ComboBoxPrintPassword.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPrintPassword.FormattingEnabled = True
        Me.ComboBoxPrintPassword.Items.AddRange(New Object() {resources.GetString("ComboBoxPrintPassword.Items"), resources.GetString("ComboBoxPrintPassword.Items1")})
        Me.ComboBoxPrintPassword.Name = "ComboBoxPrintPassword"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage26.Controls.Add(Me.cmbModbusCom)
        Me.TabPage26.Controls.Add(Me.Label280)
        Me.TabPage26.Name = "TabPage26"
        '
        'DratefenGroupBox18
        '
        Me.DratefenGroupBox18.Controls.Add(Me.Label79)
        Me.DratefenGroupBox18.Controls.Add(Me.Label146)
        Me.DratefenGroupBox18.Controls.Add(Me.Label279)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Name = "Label79"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Name = "Label146"
        '
        'Label279
        '
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.ForeColor = System.Drawing.Color.Black
        Me.Label279.Name = "Label279"
        '
        'cmbModbusParity
        '
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        '
        'cmbModbusBaud
        '
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        '
        'numModbusAddr
        '
        Me.numModbusAddr.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbModbusCom
        '
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label280
        '
        resources.ApplyResources(Me.Label280, "Label280")
        Me.Label280.ForeColor = System.Drawing.Color.Black
        Me.Label280.Name = "Label280"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Controls.Add(Me.ComboBoxAbilitaTimer1)
        Me.TabPage27.Controls.Add(Me.DratefenGroupBoxCfgTimer1)
        Me.TabPage27.Controls.Add(Me.DratefenGroupBoxTimerMinuti1)
        Me.TabPage27.Controls.Add(Me.DratefenGroupBoxTimerMensile1)
        Me.TabPage27.Controls.Add(Me.DratefenGroupBoxTimerSettimanale1)
        Me.TabPage27.Controls.Add(Me.Label367)
        Me.TabPage27.Controls.Add(Me.Label366)
        Me.TabPage27.Name = "TabPage27"
        '
        'ComboBoxAbilitaTimer1
        '
        Me.ComboBoxAbilitaTimer1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaTimer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaTimer1, "ComboBoxAbilitaTimer1")
        Me.ComboBoxAbilitaTimer1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaTimer1.FormattingEnabled = True
        Me.ComboBoxAbilitaTimer1.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaTimer1.Items"), resources.GetString("ComboBoxAbilitaTimer1.Items1")})
        Me.ComboBoxAbilitaTimer1.Name = "ComboBoxAbilitaTimer1"
        '
        'DratefenGroupBoxCfgTimer1
        '
        Me.DratefenGroupBoxCfgTimer1.Controls.Add(Me.ComboBoxTipoTimer1)
        Me.DratefenGroupBoxCfgTimer1.Controls.Add(Me.Label369)
        Me.DratefenGroupBoxCfgTimer1.Controls.Add(Me.Label385)
        Me.DratefenGroupBoxCfgTimer1.Controls.Add(Me.TextBoxSecondiTimer1)
        Me.DratefenGroupBoxCfgTimer1.Controls.Add(Me.ComboBoxComandoTimer1)
        Me.DratefenGroupBoxCfgTimer1.Controls.Add(Me.LabelSecondiTimer1)
        resources.ApplyResources(Me.DratefenGroupBoxCfgTimer1, "DratefenGroupBoxCfgTimer1")
        Me.DratefenGroupBoxCfgTimer1.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxCfgTimer1.Name = "DratefenGroupBoxCfgTimer1"
        Me.DratefenGroupBoxCfgTimer1.TabStop = False
        '
        'ComboBoxTipoTimer1
        '
        Me.ComboBoxTipoTimer1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoTimer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoTimer1, "ComboBoxTipoTimer1")
        Me.ComboBoxTipoTimer1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoTimer1.FormattingEnabled = True
        Me.ComboBoxTipoTimer1.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoTimer1.Items")})
        Me.ComboBoxTipoTimer1.Name = "ComboBoxTipoTimer1"
        '
        'Label369
        '
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Name = "Label369"
        '
        'Label385
        '
        resources.ApplyResources(Me.Label385, "Label385")
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Name = "Label385"
        '
        'TextBoxSecondiTimer1
        '
        Me.TextBoxSecondiTimer1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiTimer1, "TextBoxSecondiTimer1")
        Me.TextBoxSecondiTimer1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiTimer1.Name = "TextBoxSecondiTimer1"
        Me.TextBoxSecondiTimer1.ReadOnly = True
        '
        'ComboBoxComandoTimer1
        '
        Me.ComboBoxComandoTimer1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTimer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTimer1, "ComboBoxComandoTimer1")
        Me.ComboBoxComandoTimer1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTimer1.FormattingEnabled = True
        Me.ComboBoxComandoTimer1.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTimer1.Items"), resources.GetString("ComboBoxComandoTimer1.Items1"), resources.GetString("ComboBoxComandoTimer1.Items2"), resources.GetString("ComboBoxComandoTimer1.Items3"), resources.GetString("ComboBoxComandoTimer1.Items4"), resources.GetString("ComboBoxComandoTimer1.Items5"), resources.GetString("ComboBoxComandoTimer1.Items6"), resources.GetString("ComboBoxComandoTimer1.Items7"), resources.GetString("ComboBoxComandoTimer1.Items8"), resources.GetString("ComboBoxComandoTimer1.Items9"), resources.GetString("ComboBoxComandoTimer1.Items10"), resources.GetString("ComboBoxComandoTimer1.Items11"), resources.GetString("ComboBoxComandoTimer1.Items12"), resources.GetString("ComboBoxComandoTimer1.Items13"), resources.GetString("ComboBoxComandoTimer1.Items14"), resources.GetString("ComboBoxComandoTimer1.Items15"), resources.GetString("ComboBoxComandoTimer1.Items16"), resources.GetString("ComboBoxComandoTimer1.Items17"), resources.GetString("ComboBoxComandoTimer1.Items18"), resources.GetString("ComboBoxComandoTimer1.Items19"), resources.GetString("ComboBoxComandoTimer1.Items20"), resources.GetString("ComboBoxComandoTimer1.Items21"), resources.GetString("ComboBoxComandoTimer1.Items22"), resources.GetString("ComboBoxComandoTimer1.Items23"), resources.GetString("ComboBoxComandoTimer1.Items24"), resources.GetString("ComboBoxComandoTimer1.Items25"), resources.GetString("ComboBoxComandoTimer1.Items26"), resources.GetString("ComboBoxComandoTimer1.Items27"), resources.GetString("ComboBoxComandoTimer1.Items28"), resources.GetString("ComboBoxComandoTimer1.Items29"), resources.GetString("ComboBoxComandoTimer1.Items30"), resources.GetString("ComboBoxComandoTimer1.Items31"), resources.GetString("ComboBoxComandoTimer1.Items32"), resources.GetString("ComboBoxComandoTimer1.Items33"), resources.GetString("ComboBoxComandoTimer1.Items34"), resources.GetString("ComboBoxComandoTimer1.Items35"), resources.GetString("ComboBoxComandoTimer1.Items36"), resources.GetString("ComboBoxComandoTimer1.Items37"), resources.GetString("ComboBoxComandoTimer1.Items38")})
        Me.ComboBoxComandoTimer1.Name = "ComboBoxComandoTimer1"
        '
        'LabelSecondiTimer1
        '
        resources.ApplyResources(Me.LabelSecondiTimer1, "LabelSecondiTimer1")
        Me.LabelSecondiTimer1.ForeColor = System.Drawing.Color.Black
        Me.LabelSecondiTimer1.Name = "LabelSecondiTimer1"
        '
        'DratefenGroupBoxTimerMinuti1
        '
        Me.DratefenGroupBoxTimerMinuti1.Controls.Add(Me.NumericUpDownTimerMinuti1)
        Me.DratefenGroupBoxTimerMinuti1.Controls.Add(Me.Label390)
        Me.DratefenGroupBoxTimerMinuti1.Controls.Add(Me.Label393)
        resources.ApplyResources(Me.DratefenGroupBoxTimerMinuti1, "DratefenGroupBoxTimerMinuti1")
        Me.DratefenGroupBoxTimerMinuti1.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerMinuti1.Name = "DratefenGroupBoxTimerMinuti1"
        Me.DratefenGroupBoxTimerMinuti1.TabStop = False
        '
        'NumericUpDownTimerMinuti1
        '
        Me.NumericUpDownTimerMinuti1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownTimerMinuti1, "NumericUpDownTimerMinuti1")
        Me.NumericUpDownTimerMinuti1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTimerMinuti1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownTimerMinuti1.Name = "NumericUpDownTimerMinuti1"
        Me.NumericUpDownTimerMinuti1.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label390
        '
        resources.ApplyResources(Me.Label390, "Label390")
        Me.Label390.ForeColor = System.Drawing.Color.Black
        Me.Label390.Name = "Label390"
        '
        'Label393
        '
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.ForeColor = System.Drawing.Color.Black
        Me.Label393.Name = "Label393"
        '
        'DratefenGroupBoxTimerMensile1
        '
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.Label8)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.NumericUpDownMinutiTimerMensile1)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.NumericUpDownOreTimerMensile1)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.Label351)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.Label352)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.NumericUpDownGiornoTimerMensile1)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.Label391)
        Me.DratefenGroupBoxTimerMensile1.Controls.Add(Me.Label392)
        resources.ApplyResources(Me.DratefenGroupBoxTimerMensile1, "DratefenGroupBoxTimerMensile1")
        Me.DratefenGroupBoxTimerMensile1.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerMensile1.Name = "DratefenGroupBoxTimerMensile1"
        Me.DratefenGroupBoxTimerMensile1.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'NumericUpDownMinutiTimerMensile1
        '
        Me.NumericUpDownMinutiTimerMensile1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerMensile1, "NumericUpDownMinutiTimerMensile1")
        Me.NumericUpDownMinutiTimerMensile1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerMensile1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerMensile1.Name = "NumericUpDownMinutiTimerMensile1"
        '
        'NumericUpDownOreTimerMensile1
        '
        Me.NumericUpDownOreTimerMensile1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerMensile1, "NumericUpDownOreTimerMensile1")
        Me.NumericUpDownOreTimerMensile1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerMensile1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerMensile1.Name = "NumericUpDownOreTimerMensile1"
        Me.NumericUpDownOreTimerMensile1.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label351
        '
        resources.ApplyResources(Me.Label351, "Label351")
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Name = "Label351"
        '
        'Label352
        '
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Name = "Label352"
        '
        'NumericUpDownGiornoTimerMensile1
        '
        Me.NumericUpDownGiornoTimerMensile1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownGiornoTimerMensile1, "NumericUpDownGiornoTimerMensile1")
        Me.NumericUpDownGiornoTimerMensile1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownGiornoTimerMensile1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownGiornoTimerMensile1.Name = "NumericUpDownGiornoTimerMensile1"
        Me.NumericUpDownGiornoTimerMensile1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label391
        '
        resources.ApplyResources(Me.Label391, "Label391")
        Me.Label391.ForeColor = System.Drawing.Color.Black
        Me.Label391.Name = "Label391"
        '
        'Label392
        '
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.ForeColor = System.Drawing.Color.Black
        Me.Label392.Name = "Label392"
        '
        'DratefenGroupBoxTimerSettimanale1
        '
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label15)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.NumericUpDownMinutiTimerSettimanale1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.NumericUpDownOreTimerSettimanale1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label387)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label388)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxLunTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxDomTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label370)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxSabTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label371)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxVenTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label373)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxGioTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label381)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxMerTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label379)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.CheckBoxMarTimer1)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label378)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label377)
        Me.DratefenGroupBoxTimerSettimanale1.Controls.Add(Me.Label350)
        resources.ApplyResources(Me.DratefenGroupBoxTimerSettimanale1, "DratefenGroupBoxTimerSettimanale1")
        Me.DratefenGroupBoxTimerSettimanale1.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxTimerSettimanale1.Name = "DratefenGroupBoxTimerSettimanale1"
        Me.DratefenGroupBoxTimerSettimanale1.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'NumericUpDownMinutiTimerSettimanale1
        '
        Me.NumericUpDownMinutiTimerSettimanale1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownMinutiTimerSettimanale1, "NumericUpDownMinutiTimerSettimanale1")
        Me.NumericUpDownMinutiTimerSettimanale1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownMinutiTimerSettimanale1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMinutiTimerSettimanale1.Name = "NumericUpDownMinutiTimerSettimanale1"
        '
        'NumericUpDownOreTimerSettimanale1
        '
        Me.NumericUpDownOreTimerSettimanale1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.NumericUpDownOreTimerSettimanale1, "NumericUpDownOreTimerSettimanale1")
        Me.NumericUpDownOreTimerSettimanale1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOreTimerSettimanale1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownOreTimerSettimanale1.Name = "NumericUpDownOreTimerSettimanale1"
        Me.NumericUpDownOreTimerSettimanale1.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label387
        '
        resources.ApplyResources(Me.Label387, "Label387")
        Me.Label387.ForeColor = System.Drawing.Color.Black
        Me.Label387.Name = "Label387"
        '
        'Label388
        '
        resources.ApplyResources(Me.Label388, "Label388")
        Me.Label388.ForeColor = System.Drawing.Color.Black
        Me.Label388.Name = "Label388"
        '
        'CheckBoxLunTimer1
        '
        resources.ApplyResources(Me.CheckBoxLunTimer1, "CheckBoxLunTimer1")
        Me.CheckBoxLunTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxLunTimer1.Name = "CheckBoxLunTimer1"
        Me.CheckBoxLunTimer1.UseVisualStyleBackColor = True
        '
        'CheckBoxDomTimer1
        '
        resources.ApplyResources(Me.CheckBoxDomTimer1, "CheckBoxDomTimer1")
        Me.CheckBoxDomTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDomTimer1.Name = "CheckBoxDomTimer1"
        Me.CheckBoxDomTimer1.UseVisualStyleBackColor = True
        '
        'Label370
        '
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Name = "Label370"
        '
        'CheckBoxSabTimer1
        '
        resources.ApplyResources(Me.CheckBoxSabTimer1, "CheckBoxSabTimer1")
        Me.CheckBoxSabTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSabTimer1.Name = "CheckBoxSabTimer1"
        Me.CheckBoxSabTimer1.UseVisualStyleBackColor = True
        '
        'Label371
        '
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Name = "Label371"
        '
        'CheckBoxVenTimer1
        '
        resources.ApplyResources(Me.CheckBoxVenTimer1, "CheckBoxVenTimer1")
        Me.CheckBoxVenTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxVenTimer1.Name = "CheckBoxVenTimer1"
        Me.CheckBoxVenTimer1.UseVisualStyleBackColor = True
        '
        'Label373
        '
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Name = "Label373"
        '
        'CheckBoxGioTimer1
        '
        resources.ApplyResources(Me.CheckBoxGioTimer1, "CheckBoxGioTimer1")
        Me.CheckBoxGioTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxGioTimer1.Name = "CheckBoxGioTimer1"
        Me.CheckBoxGioTimer1.UseVisualStyleBackColor = True
        '
        'Label381
        '
        resources.ApplyResources(Me.Label381, "Label381")
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Name = "Label381"
        '
        'CheckBoxMerTimer1
        '
        resources.ApplyResources(Me.CheckBoxMerTimer1, "CheckBoxMerTimer1")
        Me.CheckBoxMerTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMerTimer1.Name = "CheckBoxMerTimer1"
        Me.CheckBoxMerTimer1.UseVisualStyleBackColor = True
        '
        'Label379
        '
        resources.ApplyResources(Me.Label379, "Label379")
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Name = "Label379"
        '
        'CheckBoxMarTimer1
        '
        resources.ApplyResources(Me.CheckBoxMarTimer1, "CheckBoxMarTimer1")
        Me.CheckBoxMarTimer1.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxMarTimer1.Name = "CheckBoxMarTimer1"
        Me.CheckBoxMarTimer1.UseVisualStyleBackColor = True
        '
        'Label378
        '
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Name = "Label378"
        '
        'Label377
        '
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.ForeColor = System.Drawing.Color.Black
        Me.Label377.Name = "Label377"
        '
        'Label350
        '
        resources.ApplyResources(Me.Label350, "Label350")
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Name = "Label350"
        '
        'Label367
        '
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Name = "Label367"
        '
        'Label366
        '
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Name = "Label366"
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.Controls.Add(Me.ComboBoxAbilitaTimer2)
        Me.TabPage34.Controls.Add(Me.DratefenGroupBoxCfgTimer2)
        Me.TabPage34.Controls.Add(Me.DratefenGroupBoxTimerMinuti2)
        Me.TabPage34.Controls.Add(Me.DratefenGroupBoxTimerMensile2)
        Me.TabPage34.Controls.Add(Me.DratefenGroupBoxTimerSettimanale2)
        Me.TabPage34.Controls.Add(Me.Label409)
        Me.TabPage34.Controls.Add(Me.Label410)
        Me.TabPage34.Name = "TabPage34"
        '
        'ComboBoxAbilitaTimer2
        '
        Me.ComboBoxAbilitaTimer2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilitaTimer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilitaTimer2, "ComboBoxAbilitaTimer2")
        Me.ComboBoxAbilitaTimer2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilitaTimer2.FormattingEnabled = True
        Me.ComboBoxAbilitaTimer2.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilitaTimer2.Items"), resources.GetString("ComboBoxAbilitaTimer2.Items1")})
        Me.ComboBoxAbilitaTimer2.Name = "ComboBoxAbilitaTimer2"
        '
        'DratefenGroupBoxCfgTimer2
        '
        Me.DratefenGroupBoxCfgTimer2.Controls.Add(Me.ComboBoxTipoTimer2)
        Me.DratefenGroupBoxCfgTimer2.Controls.Add(Me.Label353)
        Me.DratefenGroupBoxCfgTimer2.Controls.Add(Me.Label354)
        Me.DratefenGroupBoxCfgTimer2.Controls.Add(Me.TextBoxSecondiTimer2)
        Me.DratefenGroupBoxCfgTimer2.Controls.Add(Me.ComboBoxComandoTimer2)
        Me.DratefenGroupBoxCfgTimer2.Controls.Add(Me.LabelSeconditimer2)
        resources.ApplyResources(Me.DratefenGroupBoxCfgTimer2, "DratefenGroupBoxCfgTimer2")
        Me.DratefenGroupBoxCfgTimer2.ForeColor = System.Drawing.Color.Black
        Me.DratefenGroupBoxCfgTimer2.Name = "DratefenGroupBoxCfgTimer2"
        Me.DratefenGroupBoxCfgTimer2.TabStop = False
        '
        'ComboBoxTipoTimer2
        '
        Me.ComboBoxTipoTimer2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoTimer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoTimer2, "ComboBoxTipoTimer2")
        Me.ComboBoxTipoTimer2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoTimer2.FormattingEnabled = True
        Me.ComboBoxTipoTimer2.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoTimer2.Items")})
        Me.ComboBoxTipoTimer2.Name = "ComboBoxTipoTimer2"
        '
        'Label353
        '
        resources.ApplyResources(Me.Label353, "Label353")
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Name = "Label353"
        '
        'Label354
        '
        resources.ApplyResources(Me.Label354, "Label354")
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Name = "Label354"
        '
        'TextBoxSecondiTimer2
        '
        Me.TextBoxSecondiTimer2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TextBoxSecondiTimer2, "TextBoxSecondiTimer2")
        Me.TextBoxSecondiTimer2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSecondiTimer2.Name = "TextBoxSecondiTimer2"
        Me.TextBoxSecondiTimer2.ReadOnly = True
        '
        'ComboBoxComandoTimer2
        '
        Me.ComboBoxComandoTimer2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComandoTimer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxComandoTimer2, "ComboBoxComandoTimer2")
        Me.ComboBoxComandoTimer2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComandoTimer2.FormattingEnabled = True
        Me.ComboBoxComandoTimer2.Items.AddRange(New Object() {resources.GetString("ComboBoxComandoTimer2.Items"), resources.GetString("ComboBoxComandoTimer2.Items1"), resources.GetString("ComboBoxComandoTimer2.Items2"), resources.GetString("ComboBoxComandoTimer2.Items3"), resources.GetString("ComboBoxComandoTimer2.Items4"), resources.GetString("ComboBoxComandoTimer2.Items5"), resources.GetString("ComboBoxComandoTimer2.Items6"), resources.GetString("ComboBoxComandoTimer2.Items7"), resources.GetString("ComboBoxComandoTimer2.Items8"), resources.GetString("ComboBoxComandoTimer2.Items9"), resources.GetString("ComboBoxComandoTimer2.Items10"), resources.GetString("ComboBoxComandoTimer2.Items11"), resources.GetString("ComboBoxComandoTimer2.Items12"), resources.GetString("ComboBoxComandoTimer2.Items13"), resources.GetString("ComboBoxComandoTimer2.Items14"), resources.GetString("ComboBoxComandoTimer2.Items15"), resources.GetString("ComboBoxComandoTimer2.Items16"), resources.GetString("ComboBoxComandoTimer2.Items17"), resources.GetString("ComboBoxComandoTimer2.Items18"), resources.GetString("ComboBoxComandoTimer2.Items19"), resources.GetString("ComboBoxComandoTimer2.Items20"), resources.GetString("ComboBoxComandoTimer2.Items21"), resources.GetString("ComboBoxComandoTimer2.Items22"), resources.GetString("ComboBoxComandoTimer2.Items23"), resources.GetString("ComboBoxComandoTimer2.Items24"), resources.GetString("ComboBoxComandoTimer2.Items25"), resources.GetString("ComboBoxComandoTimer2.Items26"), resources.GetString("ComboBoxComandoTimer2.Items27"), resources.GetString("ComboBoxComandoTimer2.Items28"), resources.GetString("ComboBoxComandoTimer2.Items29"), resources.GetString("ComboBoxComandoTimer2.Items30"), resources.GetString("ComboBoxComandoTimer2.Items31"), resources.GetString("ComboBoxComandoTimer2.Items32"), resources.GetString("ComboBoxComandoTimer2.Items33"), resources.GetString("ComboBoxComandoTimer2.Items34"), resources.GetString("ComboBoxComandoTimer2.Items35"), resources.GetString("ComboBoxComandoTimer2.Items36"), resources.GetString("ComboBoxComandoTimer2.Items37"), resources.GetString("ComboBoxComandoTimer2.Items38")})
        Me.ComboBoxComandoTimer2.Name = "ComboBoxComandoTimer2"
        '
        'LabelSeconditimer2
        '
        resources.ApplyResources(Me.LabelSeconditimer2, "LabelSeconditimer2")
        Me.LabelSeconditimer2.ForeColor = System.Drawing.Color.Black
        Me.LabelSeconditimer2.Name = "LabelSeconditimer2"
        '
        'DratefenGroupBoxTimerMinuti2
        '
        Me.DratefenGroupBoxTimerMinuti2.Controls.Add(Me.NumericUpDownTimerMinuti2)
        Me.DratefenGroupBoxTimerMinuti2.Controls.Add(Me.Label386)
        Me.DratefenGroupBoxTimerMinuti2.Controls.Add(Me.Label394)
        Me.DratefenGroupBoxTimerMinuti2.ForeColor = System.Drawing.Color.Black
    End Sub

End Class

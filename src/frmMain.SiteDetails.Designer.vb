Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim KennzeichnungLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim MaschinenartIDLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FunktionLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AntriebsartIDLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim WellenkupplungLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NenndrehzahlLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AufstellungLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NennleistungLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AntriebskonfigurationIDLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim ProjektNrLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim LfdNrLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim BezeichnungLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim BemerkungLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.gbMesssorteDetails.Controls.Add(ProjektNrLabel)
        Me.gbMesssorteDetails.Controls.Add(Me.dgvMessort_Messstellen)
        Me.gbMesssorteDetails.Controls.Add(Me.cbxMessorte_ProjektNr)
        Me.gbMesssorteDetails.Controls.Add(LfdNrLabel)
        Me.gbMesssorteDetails.Controls.Add(Me.TextboxMesstellenlfdNr)
        Me.gbMesssorteDetails.Controls.Add(BezeichnungLabel)
        Me.gbMesssorteDetails.Controls.Add(Me.txtMessstellenbezeichnung)
        Me.gbMesssorteDetails.Controls.Add(BemerkungLabel)
        Me.gbMesssorteDetails.Controls.Add(Me.txtMessstellenbeschreibung)
        Me.gbMesssorteDetails.Controls.Add(Me.btnOpenProject)
        Me.gbMesssorteDetails.Controls.Add(Me.ProjektNrTextBox)
        resources.ApplyResources(Me.gbMesssorteDetails, "gbMesssorteDetails")
        Me.gbMesssorteDetails.Name = "gbMesssorteDetails"
        Me.hpMain.SetShowHelp(Me.gbMesssorteDetails, CType(resources.GetObject("gbMesssorteDetails.ShowHelp"), Boolean))
        Me.gbMesssorteDetails.TabStop = False
        Me.ttMain.SetToolTip(Me.gbMesssorteDetails, resources.GetString("gbMesssorteDetails.ToolTip"))
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        Me.hpMain.SetShowHelp(Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.cbxAntriebskonfiguration)
        Me.gbMeasuringSiteDINISO.Controls.Add(KennzeichnungLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.NennleistungTextBox)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.cbxMaschinenart)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.KennzeichnungTextBox)
        Me.gbMeasuringSiteDINISO.Controls.Add(MaschinenartIDLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(FunktionLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.cbxAntriebsart)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.FunktionTextBox)
        Me.gbMeasuringSiteDINISO.Controls.Add(AntriebsartIDLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(WellenkupplungLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.NenndrehzahlTextBox)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.WellenkupplungCheckBox)
        Me.gbMeasuringSiteDINISO.Controls.Add(NenndrehzahlLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(AufstellungLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(NennleistungLabel)
        Me.gbMeasuringSiteDINISO.Controls.Add(Me.AufstellungCheckBox)
        Me.gbMeasuringSiteDINISO.Controls.Add(AntriebskonfigurationIDLabel)
        resources.ApplyResources(Me.gbMeasuringSiteDINISO, "gbMeasuringSiteDINISO")
        Me.gbMeasuringSiteDINISO.Name = "gbMeasuringSiteDINISO"
        Me.hpMain.SetShowHelp(Me.gbMeasuringSiteDINISO, CType(resources.GetObject("gbMeasuringSiteDINISO.ShowHelp"), Boolean))
        Me.gbMeasuringSiteDINISO.TabStop = False
        Me.ttMain.SetToolTip(Me.gbMeasuringSiteDINISO, resources.GetString("gbMeasuringSiteDINISO.ToolTip"))
        '
        'cbxAntriebskonfiguration
        '
        Me.cbxAntriebskonfiguration.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MessorteBindingSource, "AntriebskonfigurationID", True))
        Me.cbxAntriebskonfiguration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAntriebskonfiguration.FormattingEnabled = True
        resources.ApplyResources(Me.cbxAntriebskonfiguration, "cbxAntriebskonfiguration")
        Me.cbxAntriebskonfiguration.Name = "cbxAntriebskonfiguration"
        Me.hpMain.SetShowHelp(Me.cbxAntriebskonfiguration, CType(resources.GetObject("cbxAntriebskonfiguration.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.cbxAntriebskonfiguration, resources.GetString("cbxAntriebskonfiguration.ToolTip"))
        '
        'KennzeichnungLabel
        '
        resources.ApplyResources(KennzeichnungLabel, "KennzeichnungLabel")
        KennzeichnungLabel.Name = "KennzeichnungLabel"
        Me.hpMain.SetShowHelp(KennzeichnungLabel, CType(resources.GetObject("KennzeichnungLabel.ShowHelp"), Boolean))
        '
        'NennleistungTextBox
        '
        Me.NennleistungTextBox.AcceptsReturn = True
        Me.NennleistungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Nennleistung", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.NennleistungTextBox, "NennleistungTextBox")
        Me.NennleistungTextBox.Name = "NennleistungTextBox"
        Me.hpMain.SetShowHelp(Me.NennleistungTextBox, CType(resources.GetObject("NennleistungTextBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.NennleistungTextBox, resources.GetString("NennleistungTextBox.ToolTip"))
        '
        'cbxMaschinenart
        '
        Me.cbxMaschinenart.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MessorteBindingSource, "MaschinenartID", True))
        Me.cbxMaschinenart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMaschinenart.FormattingEnabled = True
        resources.ApplyResources(Me.cbxMaschinenart, "cbxMaschinenart")
        Me.cbxMaschinenart.Name = "cbxMaschinenart"
        Me.hpMain.SetShowHelp(Me.cbxMaschinenart, CType(resources.GetObject("cbxMaschinenart.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.cbxMaschinenart, resources.GetString("cbxMaschinenart.ToolTip"))
        '
        'KennzeichnungTextBox
        '
        Me.KennzeichnungTextBox.AcceptsReturn = True
        Me.KennzeichnungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Kennzeichnung", True))
        resources.ApplyResources(Me.KennzeichnungTextBox, "KennzeichnungTextBox")
        Me.KennzeichnungTextBox.Name = "KennzeichnungTextBox"
        Me.hpMain.SetShowHelp(Me.KennzeichnungTextBox, CType(resources.GetObject("KennzeichnungTextBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.KennzeichnungTextBox, resources.GetString("KennzeichnungTextBox.ToolTip"))
        '
        'MaschinenartIDLabel
        '
        resources.ApplyResources(MaschinenartIDLabel, "MaschinenartIDLabel")
        MaschinenartIDLabel.Name = "MaschinenartIDLabel"
        Me.hpMain.SetShowHelp(MaschinenartIDLabel, CType(resources.GetObject("MaschinenartIDLabel.ShowHelp"), Boolean))
        '
        'FunktionLabel
        '
        resources.ApplyResources(FunktionLabel, "FunktionLabel")
        FunktionLabel.Name = "FunktionLabel"
        Me.hpMain.SetShowHelp(FunktionLabel, CType(resources.GetObject("FunktionLabel.ShowHelp"), Boolean))
        '
        'cbxAntriebsart
        '
        Me.cbxAntriebsart.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MessorteBindingSource, "AntriebsartID", True))
        Me.cbxAntriebsart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAntriebsart.FormattingEnabled = True
        resources.ApplyResources(Me.cbxAntriebsart, "cbxAntriebsart")
        Me.cbxAntriebsart.Name = "cbxAntriebsart"
        Me.hpMain.SetShowHelp(Me.cbxAntriebsart, CType(resources.GetObject("cbxAntriebsart.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.cbxAntriebsart, resources.GetString("cbxAntriebsart.ToolTip"))
        '
        'FunktionTextBox
        '
        Me.FunktionTextBox.AcceptsReturn = True
        Me.FunktionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Funktion", True))
        resources.ApplyResources(Me.FunktionTextBox, "FunktionTextBox")
        Me.FunktionTextBox.Name = "FunktionTextBox"
        Me.hpMain.SetShowHelp(Me.FunktionTextBox, CType(resources.GetObject("FunktionTextBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.FunktionTextBox, resources.GetString("FunktionTextBox.ToolTip"))
        '
        'AntriebsartIDLabel
        '
        resources.ApplyResources(AntriebsartIDLabel, "AntriebsartIDLabel")
        AntriebsartIDLabel.Name = "AntriebsartIDLabel"
        Me.hpMain.SetShowHelp(AntriebsartIDLabel, CType(resources.GetObject("AntriebsartIDLabel.ShowHelp"), Boolean))
        '
        'WellenkupplungLabel
        '
        resources.ApplyResources(WellenkupplungLabel, "WellenkupplungLabel")
        WellenkupplungLabel.Name = "WellenkupplungLabel"
        Me.hpMain.SetShowHelp(WellenkupplungLabel, CType(resources.GetObject("WellenkupplungLabel.ShowHelp"), Boolean))
        '
        'NenndrehzahlTextBox
        '
        Me.NenndrehzahlTextBox.AcceptsReturn = True
        Me.NenndrehzahlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Nenndrehzahl", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.NenndrehzahlTextBox, "NenndrehzahlTextBox")
        Me.NenndrehzahlTextBox.Name = "NenndrehzahlTextBox"
        Me.hpMain.SetShowHelp(Me.NenndrehzahlTextBox, CType(resources.GetObject("NenndrehzahlTextBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.NenndrehzahlTextBox, resources.GetString("NenndrehzahlTextBox.ToolTip"))
        '
        'WellenkupplungCheckBox
        '
        Me.WellenkupplungCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MessorteBindingSource, "Wellenkupplung", True))
        resources.ApplyResources(Me.WellenkupplungCheckBox, "WellenkupplungCheckBox")
        Me.WellenkupplungCheckBox.Name = "WellenkupplungCheckBox"
        Me.hpMain.SetShowHelp(Me.WellenkupplungCheckBox, CType(resources.GetObject("WellenkupplungCheckBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.WellenkupplungCheckBox, resources.GetString("WellenkupplungCheckBox.ToolTip"))
        Me.WellenkupplungCheckBox.UseVisualStyleBackColor = True
        '
        'NenndrehzahlLabel
        '
        resources.ApplyResources(NenndrehzahlLabel, "NenndrehzahlLabel")
        NenndrehzahlLabel.Name = "NenndrehzahlLabel"
        Me.hpMain.SetShowHelp(NenndrehzahlLabel, CType(resources.GetObject("NenndrehzahlLabel.ShowHelp"), Boolean))
        '
        'AufstellungLabel
        '
        resources.ApplyResources(AufstellungLabel, "AufstellungLabel")
        AufstellungLabel.Name = "AufstellungLabel"
        Me.hpMain.SetShowHelp(AufstellungLabel, CType(resources.GetObject("AufstellungLabel.ShowHelp"), Boolean))
        '
        'NennleistungLabel
        '
        resources.ApplyResources(NennleistungLabel, "NennleistungLabel")
        NennleistungLabel.Name = "NennleistungLabel"
        Me.hpMain.SetShowHelp(NennleistungLabel, CType(resources.GetObject("NennleistungLabel.ShowHelp"), Boolean))
        '
        'AufstellungCheckBox
        '
        Me.AufstellungCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MessorteBindingSource, "Aufstellung", True))
        resources.ApplyResources(Me.AufstellungCheckBox, "AufstellungCheckBox")
        Me.AufstellungCheckBox.Name = "AufstellungCheckBox"
        Me.hpMain.SetShowHelp(Me.AufstellungCheckBox, CType(resources.GetObject("AufstellungCheckBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.AufstellungCheckBox, resources.GetString("AufstellungCheckBox.ToolTip"))
        Me.AufstellungCheckBox.UseVisualStyleBackColor = True
        '
        'AntriebskonfigurationIDLabel
        '
        resources.ApplyResources(AntriebskonfigurationIDLabel, "AntriebskonfigurationIDLabel")
        AntriebskonfigurationIDLabel.Name = "AntriebskonfigurationIDLabel"
        Me.hpMain.SetShowHelp(AntriebskonfigurationIDLabel, CType(resources.GetObject("AntriebskonfigurationIDLabel.ShowHelp"), Boolean))
        '
        'ProjektNrLabel
        '
        resources.ApplyResources(ProjektNrLabel, "ProjektNrLabel")
        ProjektNrLabel.Name = "ProjektNrLabel"
        Me.hpMain.SetShowHelp(ProjektNrLabel, CType(resources.GetObject("ProjektNrLabel.ShowHelp"), Boolean))
        '
        'dgvMessort_Messstellen
        '
        Me.dgvMessort_Messstellen.AllowUserToAddRows = False
        Me.dgvMessort_Messstellen.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvMessort_Messstellen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.dgvMessort_Messstellen, "dgvMessort_Messstellen")
        Me.dgvMessort_Messstellen.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMessort_Messstellen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMessort_Messstellen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMessort_Messstellen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LfdNrDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.Settings, Me.Bezeichnung1DataGridViewTextBoxColumn, Me.Bezeichnung2DataGridViewTextBoxColumn, Me.BemerkungenDataGridViewTextBoxColumn, Me.MessmodusDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn21})
        Me.dgvMessort_Messstellen.DataSource = Me.MessorteMesstellenBindingSource
        Me.dgvMessort_Messstellen.Name = "dgvMessort_Messstellen"
        Me.dgvMessort_Messstellen.ReadOnly = True
        Me.dgvMessort_Messstellen.RowHeadersVisible = False
        Me.hpMain.SetShowHelp(Me.dgvMessort_Messstellen, CType(resources.GetObject("dgvMessort_Messstellen.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.dgvMessort_Messstellen, resources.GetString("dgvMessort_Messstellen.ToolTip"))
        '
        'LfdNrDataGridViewTextBoxColumn
        '
        Me.LfdNrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.LfdNrDataGridViewTextBoxColumn.DataPropertyName = "lfdNr"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LfdNrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.LfdNrDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.LfdNrDataGridViewTextBoxColumn, "LfdNrDataGridViewTextBoxColumn")
        Me.LfdNrDataGridViewTextBoxColumn.Name = "LfdNrDataGridViewTextBoxColumn"
        Me.LfdNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.IDDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Settings
        '
        Me.Settings.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Settings.DividerWidth = 2
        Me.Settings.Frozen = True
        resources.ApplyResources(Me.Settings, "Settings")
        Me.Settings.Name = "Settings"
        Me.Settings.ReadOnly = True
        Me.Settings.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Settings.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Settings.Text = "Details"
        Me.Settings.UseColumnTextForButtonValue = True
        '
        'Bezeichnung1DataGridViewTextBoxColumn
        '
        Me.Bezeichnung1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Bezeichnung1DataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung_1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bezeichnung1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Bezeichnung1DataGridViewTextBoxColumn, "Bezeichnung1DataGridViewTextBoxColumn")
        Me.Bezeichnung1DataGridViewTextBoxColumn.Name = "Bezeichnung1DataGridViewTextBoxColumn"
        Me.Bezeichnung1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Bezeichnung2DataGridViewTextBoxColumn
        '
        Me.Bezeichnung2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Bezeichnung2DataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung_2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bezeichnung2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Bezeichnung2DataGridViewTextBoxColumn, "Bezeichnung2DataGridViewTextBoxColumn")
        Me.Bezeichnung2DataGridViewTextBoxColumn.Name = "Bezeichnung2DataGridViewTextBoxColumn"
        Me.Bezeichnung2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'BemerkungenDataGridViewTextBoxColumn
        '
        Me.BemerkungenDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.BemerkungenDataGridViewTextBoxColumn.DataPropertyName = "Bemerkungen"
        DataGridViewTextBoxCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.BemerkungenDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewTextBoxCellStyle1
        resources.ApplyResources(Me.BemerkungenDataGridViewTextBoxColumn, "BemerkungenDataGridViewTextBoxColumn")
        Me.BemerkungenDataGridViewTextBoxColumn.MaxInputLength = 50
        Me.BemerkungenDataGridViewTextBoxColumn.Name = "BemerkungenDataGridViewTextBoxColumn"
        Me.BemerkungenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MessmodusDataGridViewTextBoxColumn
        '
        Me.MessmodusDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.MessmodusDataGridViewTextBoxColumn.DataPropertyName = "Messmodus"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MessmodusDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.MessmodusDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.MessmodusDataGridViewTextBoxColumn, "MessmodusDataGridViewTextBoxColumn")
        Me.MessmodusDataGridViewTextBoxColumn.Name = "MessmodusDataGridViewTextBoxColumn"
        Me.MessmodusDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessmodusDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MessmodusDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Bauteil"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'MessorteMesstellenBindingSource
        '
        Me.MessorteMesstellenBindingSource.DataMember = "Messorte_Messtellen"
        Me.MessorteMesstellenBindingSource.DataSource = Me.MessorteBindingSource
        '
        'cbxMessorte_ProjektNr
        '
        Me.cbxMessorte_ProjektNr.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MessorteBindingSource, "ProjektNr", True))
        Me.cbxMessorte_ProjektNr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMessorte_ProjektNr.FormattingEnabled = True
        resources.ApplyResources(Me.cbxMessorte_ProjektNr, "cbxMessorte_ProjektNr")
        Me.cbxMessorte_ProjektNr.Name = "cbxMessorte_ProjektNr"
        Me.hpMain.SetShowHelp(Me.cbxMessorte_ProjektNr, CType(resources.GetObject("cbxMessorte_ProjektNr.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.cbxMessorte_ProjektNr, resources.GetString("cbxMessorte_ProjektNr.ToolTip"))
        '
        'LfdNrLabel
        '
        resources.ApplyResources(LfdNrLabel, "LfdNrLabel")
        LfdNrLabel.Name = "LfdNrLabel"
        Me.hpMain.SetShowHelp(LfdNrLabel, CType(resources.GetObject("LfdNrLabel.ShowHelp"), Boolean))
        '
        'TextboxMesstellenlfdNr
        '
        Me.TextboxMesstellenlfdNr.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextboxMesstellenlfdNr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "lfdNr", True))
        resources.ApplyResources(Me.TextboxMesstellenlfdNr, "TextboxMesstellenlfdNr")
        Me.TextboxMesstellenlfdNr.Name = "TextboxMesstellenlfdNr"
        Me.TextboxMesstellenlfdNr.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.TextboxMesstellenlfdNr, CType(resources.GetObject("TextboxMesstellenlfdNr.ShowHelp"), Boolean))
        Me.TextboxMesstellenlfdNr.TabStop = False
        '
        'BezeichnungLabel
        '
        resources.ApplyResources(BezeichnungLabel, "BezeichnungLabel")
        BezeichnungLabel.Name = "BezeichnungLabel"
        Me.hpMain.SetShowHelp(BezeichnungLabel, CType(resources.GetObject("BezeichnungLabel.ShowHelp"), Boolean))
        '
        'txtMessstellenbezeichnung
        '
        Me.txtMessstellenbezeichnung.AcceptsReturn = True
        Me.txtMessstellenbezeichnung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Bezeichnung", True))
        resources.ApplyResources(Me.txtMessstellenbezeichnung, "txtMessstellenbezeichnung")
        Me.txtMessstellenbezeichnung.Name = "txtMessstellenbezeichnung"
        Me.hpMain.SetShowHelp(Me.txtMessstellenbezeichnung, CType(resources.GetObject("txtMessstellenbezeichnung.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtMessstellenbezeichnung, resources.GetString("txtMessstellenbezeichnung.ToolTip"))
        '
        'BemerkungLabel
        '
        resources.ApplyResources(BemerkungLabel, "BemerkungLabel")
        BemerkungLabel.Name = "BemerkungLabel"
        Me.hpMain.SetShowHelp(BemerkungLabel, CType(resources.GetObject("BemerkungLabel.ShowHelp"), Boolean))
        '
        'txtMessstellenbeschreibung
        '
        Me.txtMessstellenbeschreibung.AcceptsReturn = True
        Me.txtMessstellenbeschreibung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "Bemerkung", True))
        resources.ApplyResources(Me.txtMessstellenbeschreibung, "txtMessstellenbeschreibung")
        Me.txtMessstellenbeschreibung.Name = "txtMessstellenbeschreibung"
        Me.hpMain.SetShowHelp(Me.txtMessstellenbeschreibung, CType(resources.GetObject("txtMessstellenbeschreibung.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtMessstellenbeschreibung, resources.GetString("txtMessstellenbeschreibung.ToolTip"))
        '
        'btnOpenProject
        '
        resources.ApplyResources(Me.btnOpenProject, "btnOpenProject")
        Me.btnOpenProject.Name = "btnOpenProject"
        Me.hpMain.SetShowHelp(Me.btnOpenProject, CType(resources.GetObject("btnOpenProject.ShowHelp"), Boolean))
        Me.btnOpenProject.TabStop = False
        Me.btnOpenProject.UseVisualStyleBackColor = True
        '
        'ProjektNrTextBox
        '
        Me.ProjektNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MessorteBindingSource, "ProjektNr", True))
        resources.ApplyResources(Me.ProjektNrTextBox, "ProjektNrTextBox")
        Me.ProjektNrTextBox.Name = "ProjektNrTextBox"
        Me.hpMain.SetShowHelp(Me.ProjektNrTextBox, CType(resources.GetObject("ProjektNrTextBox.ShowHelp"), Boolean))
    End Sub
End Class

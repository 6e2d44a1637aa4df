Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ProjektIDLabel As System.Windows.Forms.Label
        Dim BezeichnungLabel1 As System.Windows.Forms.Label
        Dim BeschreibungLabel As System.Windows.Forms.Label
        Dim ProjektverantwortlicherLabel As System.Windows.Forms.Label
        Dim FirmaLabel As System.Windows.Forms.Label
        Dim KontaktLabel As System.Windows.Forms.Label
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim PostleitzahlLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim MessdurchfuehrungLabel As System.Windows.Forms.Label
        Dim StandortLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim GrenzwertOKLabel As System.Windows.Forms.Label
        Dim GrenzwertAlarmLabel As System.Windows.Forms.Label
        Dim GrenzwertWarnungLabel As System.Windows.Forms.Label
        Dim BewegungsrichtungLabel As System.Windows.Forms.Label
        Dim AchslageLabel As System.Windows.Forms.Label
        Dim WinkellageLabel As System.Windows.Forms.Label
        Dim MesspunktNrLabel As System.Windows.Forms.Label
        Dim BauteilLabel As System.Windows.Forms.Label
        Dim MessOrtIDLabel As System.Windows.Forms.Label
        Dim MessmodusLabel As System.Windows.Forms.Label
        Dim BemerkungenLabel1 As System.Windows.Forms.Label
        Dim Bezeichnung_2Label As System.Windows.Forms.Label
        Dim LfdNrLabel1 As System.Windows.Forms.Label
        Dim Bezeichnung_1Label As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim CalDateLabel As System.Windows.Forms.Label
        Dim NrLabel As System.Windows.Forms.Label
        Dim BemerkungenLabel As System.Windows.Forms.Label
        Dim COMLabel As System.Windows.Forms.Label
        Dim TypLabel As System.Windows.Forms.Label
        Dim LizenzLabel As System.Windows.Forms.Label
        Dim SeriennummerLabel As System.Windows.Forms.Label
        Dim VersionLabel As System.Windows.Forms.Label
        ProjektIDLabel = New System.Windows.Forms.Label()
        BezeichnungLabel1 = New System.Windows.Forms.Label()
        BeschreibungLabel = New System.Windows.Forms.Label()
        ProjektverantwortlicherLabel = New System.Windows.Forms.Label()
        FirmaLabel = New System.Windows.Forms.Label()
        KontaktLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        PostleitzahlLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        MessdurchfuehrungLabel = New System.Windows.Forms.Label()
        StandortLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        GrenzwertOKLabel = New System.Windows.Forms.Label()
        GrenzwertAlarmLabel = New System.Windows.Forms.Label()
        GrenzwertWarnungLabel = New System.Windows.Forms.Label()
        BewegungsrichtungLabel = New System.Windows.Forms.Label()
        AchslageLabel = New System.Windows.Forms.Label()
        WinkellageLabel = New System.Windows.Forms.Label()
        MesspunktNrLabel = New System.Windows.Forms.Label()
        BauteilLabel = New System.Windows.Forms.Label()
        MessOrtIDLabel = New System.Windows.Forms.Label()
        MessmodusLabel = New System.Windows.Forms.Label()
        BemerkungenLabel1 = New System.Windows.Forms.Label()
        Bezeichnung_2Label = New System.Windows.Forms.Label()
        LfdNrLabel1 = New System.Windows.Forms.Label()
        Bezeichnung_1Label = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        CalDateLabel = New System.Windows.Forms.Label()
        NrLabel = New System.Windows.Forms.Label()
        BemerkungenLabel = New System.Windows.Forms.Label()
        COMLabel = New System.Windows.Forms.Label()
        TypLabel = New System.Windows.Forms.Label()
        LizenzLabel = New System.Windows.Forms.Label()
        SeriennummerLabel = New System.Windows.Forms.Label()
        VersionLabel = New System.Windows.Forms.Label()
        '
        'ProjektIDLabel
        '
        resources.ApplyResources(ProjektIDLabel, "ProjektIDLabel")
        ProjektIDLabel.Name = "ProjektIDLabel"
        Me.hpMain.SetShowHelp(ProjektIDLabel, CType(resources.GetObject("ProjektIDLabel.ShowHelp"), Boolean))
        '
        'BezeichnungLabel1
        '
        resources.ApplyResources(BezeichnungLabel1, "BezeichnungLabel1")
        BezeichnungLabel1.Name = "BezeichnungLabel1"
        Me.hpMain.SetShowHelp(BezeichnungLabel1, CType(resources.GetObject("BezeichnungLabel1.ShowHelp"), Boolean))
        '
        'BeschreibungLabel
        '
        resources.ApplyResources(BeschreibungLabel, "BeschreibungLabel")
        BeschreibungLabel.Name = "BeschreibungLabel"
        Me.hpMain.SetShowHelp(BeschreibungLabel, CType(resources.GetObject("BeschreibungLabel.ShowHelp"), Boolean))
        '
        'ProjektverantwortlicherLabel
        '
        resources.ApplyResources(ProjektverantwortlicherLabel, "ProjektverantwortlicherLabel")
        ProjektverantwortlicherLabel.Name = "ProjektverantwortlicherLabel"
        Me.hpMain.SetShowHelp(ProjektverantwortlicherLabel, CType(resources.GetObject("ProjektverantwortlicherLabel.ShowHelp"), Boolean))
        '
        'FirmaLabel
        '
        resources.ApplyResources(FirmaLabel, "FirmaLabel")
        FirmaLabel.Name = "FirmaLabel"
        Me.hpMain.SetShowHelp(FirmaLabel, CType(resources.GetObject("FirmaLabel.ShowHelp"), Boolean))
        '
        'KontaktLabel
        '
        resources.ApplyResources(KontaktLabel, "KontaktLabel")
        KontaktLabel.Name = "KontaktLabel"
        Me.hpMain.SetShowHelp(KontaktLabel, CType(resources.GetObject("KontaktLabel.ShowHelp"), Boolean))
        '
        'AdresseLabel
        '
        resources.ApplyResources(AdresseLabel, "AdresseLabel")
        AdresseLabel.Name = "AdresseLabel"
        Me.hpMain.SetShowHelp(AdresseLabel, CType(resources.GetObject("AdresseLabel.ShowHelp"), Boolean))
        '
        'PostleitzahlLabel
        '
        resources.ApplyResources(PostleitzahlLabel, "PostleitzahlLabel")
        PostleitzahlLabel.Name = "PostleitzahlLabel"
        Me.hpMain.SetShowHelp(PostleitzahlLabel, CType(resources.GetObject("PostleitzahlLabel.ShowHelp"), Boolean))
        '
        'TelefonLabel
        '
        resources.ApplyResources(TelefonLabel, "TelefonLabel")
        TelefonLabel.Name = "TelefonLabel"
        Me.hpMain.SetShowHelp(TelefonLabel, CType(resources.GetObject("TelefonLabel.ShowHelp"), Boolean))
        '
        'MessdurchfuehrungLabel
        '
        resources.ApplyResources(MessdurchfuehrungLabel, "MessdurchfuehrungLabel")
        MessdurchfuehrungLabel.Name = "MessdurchfuehrungLabel"
        Me.hpMain.SetShowHelp(MessdurchfuehrungLabel, CType(resources.GetObject("MessdurchfuehrungLabel.ShowHelp"), Boolean))
        '
        'StandortLabel
        '
        resources.ApplyResources(StandortLabel, "StandortLabel")
        StandortLabel.Name = "StandortLabel"
        Me.hpMain.SetShowHelp(StandortLabel, CType(resources.GetObject("StandortLabel.ShowHelp"), Boolean))
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        Me.hpMain.SetShowHelp(Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'GrenzwertOKLabel
        '
        resources.ApplyResources(GrenzwertOKLabel, "GrenzwertOKLabel")
        GrenzwertOKLabel.Name = "GrenzwertOKLabel"
        Me.hpMain.SetShowHelp(GrenzwertOKLabel, CType(resources.GetObject("GrenzwertOKLabel.ShowHelp"), Boolean))
        '
        'GrenzwertAlarmLabel
        '
        resources.ApplyResources(GrenzwertAlarmLabel, "GrenzwertAlarmLabel")
        GrenzwertAlarmLabel.Name = "GrenzwertAlarmLabel"
        Me.hpMain.SetShowHelp(GrenzwertAlarmLabel, CType(resources.GetObject("GrenzwertAlarmLabel.ShowHelp"), Boolean))
        '
        'GrenzwertWarnungLabel
        '
        resources.ApplyResources(GrenzwertWarnungLabel, "GrenzwertWarnungLabel")
        GrenzwertWarnungLabel.Name = "GrenzwertWarnungLabel"
        Me.hpMain.SetShowHelp(GrenzwertWarnungLabel, CType(resources.GetObject("GrenzwertWarnungLabel.ShowHelp"), Boolean))
        '
        'BewegungsrichtungLabel
        '
        resources.ApplyResources(BewegungsrichtungLabel, "BewegungsrichtungLabel")
        BewegungsrichtungLabel.Name = "BewegungsrichtungLabel"
        Me.hpMain.SetShowHelp(BewegungsrichtungLabel, CType(resources.GetObject("BewegungsrichtungLabel.ShowHelp"), Boolean))
        '
        'AchslageLabel
        '
        resources.ApplyResources(AchslageLabel, "AchslageLabel")
        AchslageLabel.Name = "AchslageLabel"
        Me.hpMain.SetShowHelp(AchslageLabel, CType(resources.GetObject("AchslageLabel.ShowHelp"), Boolean))
        '
        'WinkellageLabel
        '
        resources.ApplyResources(WinkellageLabel, "WinkellageLabel")
        WinkellageLabel.Name = "WinkellageLabel"
        Me.hpMain.SetShowHelp(WinkellageLabel, CType(resources.GetObject("WinkellageLabel.ShowHelp"), Boolean))
        '
        'MesspunktNrLabel
        '
        resources.ApplyResources(MesspunktNrLabel, "MesspunktNrLabel")
        MesspunktNrLabel.Name = "MesspunktNrLabel"
        Me.hpMain.SetShowHelp(MesspunktNrLabel, CType(resources.GetObject("MesspunktNrLabel.ShowHelp"), Boolean))
        '
        'BauteilLabel
        '
        resources.ApplyResources(BauteilLabel, "BauteilLabel")
        BauteilLabel.Name = "BauteilLabel"
        Me.hpMain.SetShowHelp(BauteilLabel, CType(resources.GetObject("BauteilLabel.ShowHelp"), Boolean))
        '
        'MessOrtIDLabel
        '
        resources.ApplyResources(MessOrtIDLabel, "MessOrtIDLabel")
        MessOrtIDLabel.Name = "MessOrtIDLabel"
        Me.hpMain.SetShowHelp(MessOrtIDLabel, CType(resources.GetObject("MessOrtIDLabel.ShowHelp"), Boolean))
        '
        'MessmodusLabel
        '
        resources.ApplyResources(MessmodusLabel, "MessmodusLabel")
        MessmodusLabel.Name = "MessmodusLabel"
        Me.hpMain.SetShowHelp(MessmodusLabel, CType(resources.GetObject("MessmodusLabel.ShowHelp"), Boolean))
        '
        'BemerkungenLabel1
        '
        resources.ApplyResources(BemerkungenLabel1, "BemerkungenLabel1")
        BemerkungenLabel1.Name = "BemerkungenLabel1"
        Me.hpMain.SetShowHelp(BemerkungenLabel1, CType(resources.GetObject("BemerkungenLabel1.ShowHelp"), Boolean))
        '
        'Bezeichnung_2Label
        '
        resources.ApplyResources(Bezeichnung_2Label, "Bezeichnung_2Label")
        Bezeichnung_2Label.Name = "Bezeichnung_2Label"
        Me.hpMain.SetShowHelp(Bezeichnung_2Label, CType(resources.GetObject("Bezeichnung_2Label.ShowHelp"), Boolean))
        '
        'LfdNrLabel1
        '
        resources.ApplyResources(LfdNrLabel1, "LfdNrLabel1")
        LfdNrLabel1.Name = "LfdNrLabel1"
        Me.hpMain.SetShowHelp(LfdNrLabel1, CType(resources.GetObject("LfdNrLabel1.ShowHelp"), Boolean))
        '
        'Bezeichnung_1Label
        '
        resources.ApplyResources(Bezeichnung_1Label, "Bezeichnung_1Label")
        Bezeichnung_1Label.Name = "Bezeichnung_1Label"
        Me.hpMain.SetShowHelp(Bezeichnung_1Label, CType(resources.GetObject("Bezeichnung_1Label.ShowHelp"), Boolean))
        '
        'IDLabel
        '
        resources.ApplyResources(IDLabel, "IDLabel")
        IDLabel.Name = "IDLabel"
        Me.hpMain.SetShowHelp(IDLabel, CType(resources.GetObject("IDLabel.ShowHelp"), Boolean))
        '
        'CalDateLabel
        '
        resources.ApplyResources(CalDateLabel, "CalDateLabel")
        CalDateLabel.Name = "CalDateLabel"
        Me.hpMain.SetShowHelp(CalDateLabel, CType(resources.GetObject("CalDateLabel.ShowHelp"), Boolean))
        '
        'NrLabel
        '
        resources.ApplyResources(NrLabel, "NrLabel")
        NrLabel.Name = "NrLabel"
        Me.hpMain.SetShowHelp(NrLabel, CType(resources.GetObject("NrLabel.ShowHelp"), Boolean))
        '
        'BemerkungenLabel
        '
        resources.ApplyResources(BemerkungenLabel, "BemerkungenLabel")
        BemerkungenLabel.Name = "BemerkungenLabel"
        Me.hpMain.SetShowHelp(BemerkungenLabel, CType(resources.GetObject("BemerkungenLabel.ShowHelp"), Boolean))
        '
        'COMLabel
        '
        resources.ApplyResources(COMLabel, "COMLabel")
        COMLabel.Name = "COMLabel"
        Me.hpMain.SetShowHelp(COMLabel, CType(resources.GetObject("COMLabel.ShowHelp"), Boolean))
        '
        'TypLabel
        '
        resources.ApplyResources(TypLabel, "TypLabel")
        TypLabel.Name = "TypLabel"
        Me.hpMain.SetShowHelp(TypLabel, CType(resources.GetObject("TypLabel.ShowHelp"), Boolean))
        '
        'LizenzLabel
        '
        resources.ApplyResources(LizenzLabel, "LizenzLabel")
        LizenzLabel.Name = "LizenzLabel"
        Me.hpMain.SetShowHelp(LizenzLabel, CType(resources.GetObject("LizenzLabel.ShowHelp"), Boolean))
        '
        'SeriennummerLabel
        '
        resources.ApplyResources(SeriennummerLabel, "SeriennummerLabel")
        SeriennummerLabel.Name = "SeriennummerLabel"
        Me.hpMain.SetShowHelp(SeriennummerLabel, CType(resources.GetObject("SeriennummerLabel.ShowHelp"), Boolean))
        '
        'VersionLabel
        '
        resources.ApplyResources(VersionLabel, "VersionLabel")
        VersionLabel.Name = "VersionLabel"
        Me.hpMain.SetShowHelp(VersionLabel, CType(resources.GetObject("VersionLabel.ShowHelp"), Boolean))
        '
        'scProjekte
        '
        resources.ApplyResources(Me.scProjekte, "scProjekte")
        Me.scProjekte.Name = "scProjekte"
        '
        'scProjekte.Panel1
        '
        Me.scProjekte.Panel1.Controls.Add(Me.lbProjekte)
        Me.hpMain.SetShowHelp(Me.scProjekte.Panel1, CType(resources.GetObject("scProjekte.Panel1.ShowHelp"), Boolean))
        '
        'scProjekte.Panel2
        '
        Me.scProjekte.Panel2.Controls.Add(Me.gbProjektdetails)
        Me.hpMain.SetShowHelp(Me.scProjekte.Panel2, CType(resources.GetObject("scProjekte.Panel2.ShowHelp"), Boolean))
        Me.hpMain.SetShowHelp(Me.scProjekte, CType(resources.GetObject("scProjekte.ShowHelp"), Boolean))
        '
        'lbProjekte
        '
        Me.lbProjekte.DataSource = Me.ProjekteBindingSource
        Me.lbProjekte.DisplayMember = "Bezeichnung"
        resources.ApplyResources(Me.lbProjekte, "lbProjekte")
        Me.lbProjekte.FormattingEnabled = True
        Me.lbProjekte.Name = "lbProjekte"
        Me.hpMain.SetShowHelp(Me.lbProjekte, CType(resources.GetObject("lbProjekte.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.lbProjekte, resources.GetString("lbProjekte.ToolTip"))
        Me.lbProjekte.ValueMember = "ProjektID"
        '
        'ProjekteBindingSource
        '
        Me.ProjekteBindingSource.DataMember = "Projekte"
        Me.ProjekteBindingSource.DataSource = Me.VM2XDataSet
        '
        'gbProjektdetails
        '
        Me.gbProjektdetails.Controls.Add(Label5)
        Me.gbProjektdetails.Controls.Add(Me.dgvProjekte_Messorte)
        Me.gbProjektdetails.Controls.Add(ProjektIDLabel)
        Me.gbProjektdetails.Controls.Add(Me.ProjektIDTextBox)
        Me.gbProjektdetails.Controls.Add(BezeichnungLabel1)
        Me.gbProjektdetails.Controls.Add(Me.txtProjektBezeichnung)
        Me.gbProjektdetails.Controls.Add(BeschreibungLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtProjektbeschreibung)
        Me.gbProjektdetails.Controls.Add(ProjektverantwortlicherLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtProjektverantwortlicher)
        Me.gbProjektdetails.Controls.Add(FirmaLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtFirma)
        Me.gbProjektdetails.Controls.Add(KontaktLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtKontakt)
        Me.gbProjektdetails.Controls.Add(AdresseLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtAdresse)
        Me.gbProjektdetails.Controls.Add(PostleitzahlLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtPostleitzahl)
        Me.gbProjektdetails.Controls.Add(Me.txtOrt)
        Me.gbProjektdetails.Controls.Add(Me.txtLand)
        Me.gbProjektdetails.Controls.Add(TelefonLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtTelefon)
        Me.gbProjektdetails.Controls.Add(Me.txtFax)
        Me.gbProjektdetails.Controls.Add(Me.txtEmail)
        Me.gbProjektdetails.Controls.Add(MessdurchfuehrungLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtMessdurchfuehrung)
        Me.gbProjektdetails.Controls.Add(StandortLabel)
        Me.gbProjektdetails.Controls.Add(Me.txtStandort)
        resources.ApplyResources(Me.gbProjektdetails, "gbProjektdetails")
        Me.gbProjektdetails.Name = "gbProjektdetails"
        Me.hpMain.SetShowHelp(Me.gbProjektdetails, CType(resources.GetObject("gbProjektdetails.ShowHelp"), Boolean))
        Me.gbProjektdetails.TabStop = False
        Me.ttMain.SetToolTip(Me.gbProjektdetails, resources.GetString("gbProjektdetails.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        Me.hpMain.SetShowHelp(Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        '
        'dgvProjekte_Messorte
        '
        Me.dgvProjekte_Messorte.AllowUserToAddRows = False
        Me.dgvProjekte_Messorte.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvProjekte_Messorte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.dgvProjekte_Messorte, "dgvProjekte_Messorte")
        Me.dgvProjekte_Messorte.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProjekte_Messorte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvProjekte_Messorte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProjekte_Messorte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, Me.dgvProjekte_Messorte_Settings, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, Me.dgvProjekte_Messorte_Maschinenart, Me.dgvProjekte_Messorte_Antriebsart, Me.dgvProjekte_Messorte_Antriebskonfiguration, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn50})
        Me.dgvProjekte_Messorte.DataSource = Me.Projekte_MessorteBindingSource
        Me.dgvProjekte_Messorte.Name = "dgvProjekte_Messorte"
        Me.dgvProjekte_Messorte.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.dgvProjekte_Messorte, CType(resources.GetObject("dgvProjekte_Messorte.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.dgvProjekte_Messorte, resources.GetString("dgvProjekte_Messorte.ToolTip"))
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn22.DataPropertyName = "lfdNr"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle3
        DataGridViewTextBoxColumn22.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn23.DataPropertyName = "Bezeichnung"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle4
        DataGridViewTextBoxColumn23.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'dgvProjekte_Messorte_Settings
        '
        Me.dgvProjekte_Messorte_Settings.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgvProjekte_Messorte_Settings.DividerWidth = 2
        Me.dgvProjekte_Messorte_Settings.Frozen = True
        resources.ApplyResources(Me.dgvProjekte_Messorte_Settings, "dgvProjekte_Messorte_Settings")
        Me.dgvProjekte_Messorte_Settings.Name = "dgvProjekte_Messorte_Settings"
        Me.dgvProjekte_Messorte_Settings.ReadOnly = True
        Me.dgvProjekte_Messorte_Settings.Text = "Details"
        Me.dgvProjekte_Messorte_Settings.UseColumnTextForButtonValue = True
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewTextBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn37.DataPropertyName = "Bemerkung"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewTextBoxColumn38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn38.DataPropertyName = "Kennzeichnung"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'dgvProjekte_Messorte_Maschinenart
        '
        Me.dgvProjekte_Messorte_Maschinenart.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgvProjekte_Messorte_Maschinenart.DataPropertyName = "MaschinenartID"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.NullValue = "-"
        Me.dgvProjekte_Messorte_Maschinenart.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvProjekte_Messorte_Maschinenart.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.dgvProjekte_Messorte_Maschinenart, "dgvProjekte_Messorte_Maschinenart")
        Me.dgvProjekte_Messorte_Maschinenart.Name = "dgvProjekte_Messorte_Maschinenart"
        Me.dgvProjekte_Messorte_Maschinenart.ReadOnly = True
        Me.dgvProjekte_Messorte_Maschinenart.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProjekte_Messorte_Maschinenart.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'dgvProjekte_Messorte_Antriebsart
        '
        Me.dgvProjekte_Messorte_Antriebsart.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgvProjekte_Messorte_Antriebsart.DataPropertyName = "AntriebsartID"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.NullValue = "-"
        Me.dgvProjekte_Messorte_Antriebsart.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvProjekte_Messorte_Antriebsart.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.dgvProjekte_Messorte_Antriebsart, "dgvProjekte_Messorte_Antriebsart")
        Me.dgvProjekte_Messorte_Antriebsart.Name = "dgvProjekte_Messorte_Antriebsart"
        Me.dgvProjekte_Messorte_Antriebsart.ReadOnly = True
        Me.dgvProjekte_Messorte_Antriebsart.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProjekte_Messorte_Antriebsart.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'dgvProjekte_Messorte_Antriebskonfiguration
        '
        Me.dgvProjekte_Messorte_Antriebskonfiguration.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dgvProjekte_Messorte_Antriebskonfiguration.DataPropertyName = "AntriebskonfigurationID"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.NullValue = "-"
        Me.dgvProjekte_Messorte_Antriebskonfiguration.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvProjekte_Messorte_Antriebskonfiguration.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.dgvProjekte_Messorte_Antriebskonfiguration, "dgvProjekte_Messorte_Antriebskonfiguration")
        Me.dgvProjekte_Messorte_Antriebskonfiguration.Name = "dgvProjekte_Messorte_Antriebskonfiguration"
        Me.dgvProjekte_Messorte_Antriebskonfiguration.ReadOnly = True
        Me.dgvProjekte_Messorte_Antriebskonfiguration.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProjekte_Messorte_Antriebskonfiguration.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewTextBoxColumn39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn39.DataPropertyName = "Nenndrehzahl"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        DataGridViewTextBoxColumn48.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn48.DataPropertyName = "Nennleistung"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(DataGridViewTextBoxColumn48, "DataGridViewTextBoxColumn48")
        DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        DataGridViewTextBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn50.DataPropertyName = "Funktion"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(DataGridViewTextBoxColumn50, "DataGridViewTextBoxColumn50")
        DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'Projekte_MessorteBindingSource
        '
        Me.Projekte_MessorteBindingSource.DataMember = "Projekte_Messorte"
        Me.Projekte_MessorteBindingSource.DataSource = Me.ProjekteBindingSource
        '
        'ProjektIDTextBox
        '
        Me.ProjektIDTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProjektIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "ProjektID", True))
        resources.ApplyResources(Me.ProjektIDTextBox, "ProjektIDTextBox")
        Me.ProjektIDTextBox.Name = "ProjektIDTextBox"
        Me.ProjektIDTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.ProjektIDTextBox, CType(resources.GetObject("ProjektIDTextBox.ShowHelp"), Boolean))
        Me.ProjektIDTextBox.TabStop = False
        '
        'txtProjektBezeichnung
        '
        Me.txtProjektBezeichnung.AcceptsReturn = True
        Me.txtProjektBezeichnung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Bezeichnung", True))
        resources.ApplyResources(Me.txtProjektBezeichnung, "txtProjektBezeichnung")
        Me.txtProjektBezeichnung.Name = "txtProjektBezeichnung"
        Me.hpMain.SetShowHelp(Me.txtProjektBezeichnung, CType(resources.GetObject("txtProjektBezeichnung.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtProjektBezeichnung, resources.GetString("txtProjektBezeichnung.ToolTip"))
        '
        'txtProjektbeschreibung
        '
        Me.txtProjektbeschreibung.AcceptsReturn = True
        Me.txtProjektbeschreibung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Beschreibung", True))
        resources.ApplyResources(Me.txtProjektbeschreibung, "txtProjektbeschreibung")
        Me.txtProjektbeschreibung.Name = "txtProjektbeschreibung"
        Me.hpMain.SetShowHelp(Me.txtProjektbeschreibung, CType(resources.GetObject("txtProjektbeschreibung.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtProjektbeschreibung, resources.GetString("txtProjektbeschreibung.ToolTip"))
        '
        'txtProjektverantwortlicher
        '
        Me.txtProjektverantwortlicher.AcceptsReturn = True
        Me.txtProjektverantwortlicher.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Projektverantwortlicher", True))
        resources.ApplyResources(Me.txtProjektverantwortlicher, "txtProjektverantwortlicher")
        Me.txtProjektverantwortlicher.Name = "txtProjektverantwortlicher"
        Me.hpMain.SetShowHelp(Me.txtProjektverantwortlicher, CType(resources.GetObject("txtProjektverantwortlicher.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtProjektverantwortlicher, resources.GetString("txtProjektverantwortlicher.ToolTip"))
        '
        'txtFirma
        '
        Me.txtFirma.AcceptsReturn = True
        Me.txtFirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Firma", True))
        resources.ApplyResources(Me.txtFirma, "txtFirma")
        Me.txtFirma.Name = "txtFirma"
        Me.hpMain.SetShowHelp(Me.txtFirma, CType(resources.GetObject("txtFirma.ShowHelp"), Boolean))
        '
        'txtKontakt
        '
        Me.txtKontakt.AcceptsReturn = True
        Me.txtKontakt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Kontakt", True))
        resources.ApplyResources(Me.txtKontakt, "txtKontakt")
        Me.txtKontakt.Name = "txtKontakt"
        Me.hpMain.SetShowHelp(Me.txtKontakt, CType(resources.GetObject("txtKontakt.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtKontakt, resources.GetString("txtKontakt.ToolTip"))
        '
        'txtAdresse
        '
        Me.txtAdresse.AcceptsReturn = True
        Me.txtAdresse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Adresse", True))
        resources.ApplyResources(Me.txtAdresse, "txtAdresse")
        Me.txtAdresse.Name = "txtAdresse"
        Me.hpMain.SetShowHelp(Me.txtAdresse, CType(resources.GetObject("txtAdresse.ShowHelp"), Boolean))
        '
        'txtPostleitzahl
        '
        Me.txtPostleitzahl.AcceptsReturn = True
        Me.txtPostleitzahl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Postleitzahl", True))
        resources.ApplyResources(Me.txtPostleitzahl, "txtPostleitzahl")
        Me.txtPostleitzahl.Name = "txtPostleitzahl"
        Me.hpMain.SetShowHelp(Me.txtPostleitzahl, CType(resources.GetObject("txtPostleitzahl.ShowHelp"), Boolean))
        '
        'txtOrt
        '
        Me.txtOrt.AcceptsReturn = True
        Me.txtOrt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Ort", True))
        resources.ApplyResources(Me.txtOrt, "txtOrt")
        Me.txtOrt.Name = "txtOrt"
        Me.hpMain.SetShowHelp(Me.txtOrt, CType(resources.GetObject("txtOrt.ShowHelp"), Boolean))
        '
        'txtLand
        '
        Me.txtLand.AcceptsReturn = True
        Me.txtLand.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Land", True))
        resources.ApplyResources(Me.txtLand, "txtLand")
        Me.txtLand.Name = "txtLand"
        Me.hpMain.SetShowHelp(Me.txtLand, CType(resources.GetObject("txtLand.ShowHelp"), Boolean))
        '
        'txtTelefon
        '
        Me.txtTelefon.AcceptsReturn = True
        Me.txtTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Telefon", True))
        resources.ApplyResources(Me.txtTelefon, "txtTelefon")
        Me.txtTelefon.Name = "txtTelefon"
        Me.hpMain.SetShowHelp(Me.txtTelefon, CType(resources.GetObject("txtTelefon.ShowHelp"), Boolean))
        '
        'txtFax
        '
        Me.txtFax.AcceptsReturn = True
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Fax", True))
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.Name = "txtFax"
        Me.hpMain.SetShowHelp(Me.txtFax, CType(resources.GetObject("txtFax.ShowHelp"), Boolean))
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Email", True))
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.Name = "txtEmail"
        Me.hpMain.SetShowHelp(Me.txtEmail, CType(resources.GetObject("txtEmail.ShowHelp"), Boolean))
        '
        'txtMessdurchfuehrung
        '
        Me.txtMessdurchfuehrung.AcceptsReturn = True
        Me.txtMessdurchfuehrung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Messdurchfuehrung", True))
        resources.ApplyResources(Me.txtMessdurchfuehrung, "txtMessdurchfuehrung")
        Me.txtMessdurchfuehrung.Name = "txtMessdurchfuehrung"
        Me.hpMain.SetShowHelp(Me.txtMessdurchfuehrung, CType(resources.GetObject("txtMessdurchfuehrung.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtMessdurchfuehrung, resources.GetString("txtMessdurchfuehrung.ToolTip"))
        '
        'txtStandort
        '
        Me.txtStandort.AcceptsReturn = True
        Me.txtStandort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjekteBindingSource, "Standort", True))
        resources.ApplyResources(Me.txtStandort, "txtStandort")
        Me.txtStandort.Name = "txtStandort"
        Me.hpMain.SetShowHelp(Me.txtStandort, CType(resources.GetObject("txtStandort.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtStandort, resources.GetString("txtStandort.ToolTip"))
        '
        'scMesspunkte
        '
        resources.ApplyResources(Me.scMesspunkte, "scMesspunkte")
        Me.scMesspunkte.Name = "scMesspunkte"
        '
        'scMesspunkte.Panel1
        '
        Me.scMesspunkte.Panel1.Controls.Add(Me.dgvMesstellen)
        Me.hpMain.SetShowHelp(Me.scMesspunkte.Panel1, CType(resources.GetObject("scMesspunkte.Panel1.ShowHelp"), Boolean))
        '
        'scMesspunkte.Panel2
        '
        Me.scMesspunkte.Panel2.Controls.Add(Me.gbMesspunkteDetails)
        Me.hpMain.SetShowHelp(Me.scMesspunkte.Panel2, CType(resources.GetObject("scMesspunkte.Panel2.ShowHelp"), Boolean))
        Me.hpMain.SetShowHelp(Me.scMesspunkte, CType(resources.GetObject("scMesspunkte.ShowHelp"), Boolean))
        '
        'dgvMesstellen
        '
        Me.dgvMesstellen.AllowUserToAddRows = False
        Me.dgvMesstellen.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvMesstellen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvMesstellen.AutoGenerateColumns = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMesstellen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvMesstellen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMesstellen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17})
        Me.dgvMesstellen.ContextMenuStrip = Me.cmsMesstellen
        Me.dgvMesstellen.DataSource = Me.MesstellenBindingSource
        resources.ApplyResources(Me.dgvMesstellen, "dgvMesstellen")
        Me.dgvMesstellen.Name = "dgvMesstellen"
        Me.dgvMesstellen.ReadOnly = True
        Me.dgvMesstellen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.hpMain.SetShowHelp(Me.dgvMesstellen, CType(resources.GetObject("dgvMesstellen.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.dgvMesstellen, resources.GetString("dgvMesstellen.ToolTip"))
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn11.DataPropertyName = "lfdNr"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle15
        DataGridViewTextBoxColumn11.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn12.DataPropertyName = "ID"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle16
        DataGridViewTextBoxColumn12.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        DataGridViewTextBoxColumn12.MaxInputLength = 16
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn13.DataPropertyName = "Bezeichnung_1"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle17
        DataGridViewTextBoxColumn13.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        DataGridViewTextBoxColumn13.MaxInputLength = 10
        DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn14.DataPropertyName = "Bezeichnung_2"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle18
        DataGridViewTextBoxColumn14.DividerWidth = 2
        DataGridViewTextBoxColumn14.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        DataGridViewTextBoxColumn14.MaxInputLength = 10
        DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn16.DataPropertyName = "Messmodus"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle19
        DataGridViewTextBoxColumn16.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        DataGridViewTextBoxColumn16.ReadOnly = True
        DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn17.DataPropertyName = "MessOrtID"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle20.NullValue = "-"
        DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle20
        DataGridViewTextBoxColumn17.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        DataGridViewTextBoxColumn17.ReadOnly = True
        DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'cmsMesstellen
        '
        Me.cmsMesstellen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDeleteSelection, Me.ToolStripSeparator10, Me.tsmiMesstelleDrucken, Me.tssMesstelle1, Me.tsmiNeuerMessort, Me.tscbxNeuerMessort})
        Me.cmsMesstellen.Name = "cmsMesstellen"
        Me.hpMain.SetShowHelp(Me.cmsMesstellen, CType(resources.GetObject("cmsMesstellen.ShowHelp"), Boolean))
        resources.ApplyResources(Me.cmsMesstellen, "cmsMesstellen")
        '
        'tsmiDeleteSelection
        '
        Me.tsmiDeleteSelection.Image = My.Resources.Resources.Delete_black_32x32
        Me.tsmiDeleteSelection.Name = "tsmiDeleteSelection"
        resources.ApplyResources(Me.tsmiDeleteSelection, "tsmiDeleteSelection")
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'tsmiMesstelleDrucken
        '
        resources.ApplyResources(Me.tsmiMesstelleDrucken, "tsmiMesstelleDrucken")
        Me.tsmiMesstelleDrucken.Name = "tsmiMesstelleDrucken"
        '
        'tssMesstelle1
        '
        Me.tssMesstelle1.Name = "tssMesstelle1"
        resources.ApplyResources(Me.tssMesstelle1, "tssMesstelle1")
        '
        'tsmiNeuerMessort
        '
        resources.ApplyResources(Me.tsmiNeuerMessort, "tsmiNeuerMessort")
        Me.tsmiNeuerMessort.Name = "tsmiNeuerMessort"
        '
        'tscbxNeuerMessort
        '
        Me.tscbxNeuerMessort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscbxNeuerMessort.Name = "tscbxNeuerMessort"
        resources.ApplyResources(Me.tscbxNeuerMessort, "tscbxNeuerMessort")
        '
        'MesstellenBindingSource
        '
        Me.MesstellenBindingSource.DataMember = "Messtellen"
        Me.MesstellenBindingSource.DataSource = Me.VM2XDataSet
        '
        'gbMesspunkteDetails
        '
        Me.gbMesspunkteDetails.Controls.Add(Me.btnToggleView)
        Me.gbMesspunkteDetails.Controls.Add(Me.dtpEnde)
        Me.gbMesspunkteDetails.Controls.Add(Label4)
        Me.gbMesspunkteDetails.Controls.Add(Me.dtpStart)
        Me.gbMesspunkteDetails.Controls.Add(Label3)
        Me.gbMesspunkteDetails.Controls.Add(Label2)
        Me.gbMesspunkteDetails.Controls.Add(GrenzwertOKLabel)
        Me.gbMesspunkteDetails.Controls.Add(Me.txtZoneLimitAB)
        Me.gbMesspunkteDetails.Controls.Add(GrenzwertAlarmLabel)
        Me.gbMesspunkteDetails.Controls.Add(Me.txtZoneLimitCD)
        Me.gbMesspunkteDetails.Controls.Add(GrenzwertWarnungLabel)
        Me.gbMesspunkteDetails.Controls.Add(Me.txtZoneLimitBC)
        Me.gbMesspunkteDetails.Controls.Add(Me.gbMeasuringPointDINISO)
        Me.gbMesspunkteDetails.Controls.Add(Me.MessOrtIDComboBox)
        Me.gbMesspunkteDetails.Controls.Add(MessOrtIDLabel)
        Me.gbMesspunkteDetails.Controls.Add(Me.txtIDPart2)
        Me.gbMesspunkteDetails.Controls.Add(MessmodusLabel)
        Me.gbMesspunkteDetails.Controls.Add(Me.BemerkungenTextBox1)
        Me.gbMesspunkteDetails.Controls.Add(Me.MessmodusComboBox)
        Me.gbMesspunkteDetails.Controls.Add(BemerkungenLabel1)
        Me.gbMesspunkteDetails.Controls.Add(Bezeichnung_2Label)
        Me.gbMesspunkteDetails.Controls.Add(Me.txtIDPart1)
        Me.gbMesspunkteDetails.Controls.Add(LfdNrLabel1)
        Me.gbMesspunkteDetails.Controls.Add(Bezeichnung_1Label)
        Me.gbMesspunkteDetails.Controls.Add(Me.LfdNrTextBox1)
        Me.gbMesspunkteDetails.Controls.Add(Me.IDTextBox)
        Me.gbMesspunkteDetails.Controls.Add(IDLabel)
        Me.gbMesspunkteDetails.Controls.Add(Me.dgvMessstellen_Messwerte)
        Me.gbMesspunkteDetails.Controls.Add(Me.MesswerteChart)
        resources.ApplyResources(Me.gbMesspunkteDetails, "gbMesspunkteDetails")
        Me.gbMesspunkteDetails.Name = "gbMesspunkteDetails"
        Me.hpMain.SetShowHelp(Me.gbMesspunkteDetails, CType(resources.GetObject("gbMesspunkteDetails.ShowHelp"), Boolean))
        Me.gbMesspunkteDetails.TabStop = False
        Me.ttMain.SetToolTip(Me.gbMesspunkteDetails, resources.GetString("gbMesspunkteDetails.ToolTip"))
        '
        'btnToggleView
        '
        resources.ApplyResources(Me.btnToggleView, "btnToggleView")
        Me.btnToggleView.Name = "btnToggleView"
        Me.hpMain.SetShowHelp(Me.btnToggleView, CType(resources.GetObject("btnToggleView.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.btnToggleView, resources.GetString("btnToggleView.ToolTip"))
        Me.btnToggleView.UseVisualStyleBackColor = True
        '
        'dtpEnde
        '
        Me.dtpEnde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpEnde, "dtpEnde")
        Me.dtpEnde.MinDate = New Date(2011, 1, 1, 0, 0, 0, 0)
        Me.dtpEnde.Name = "dtpEnde"
        Me.hpMain.SetShowHelp(Me.dtpEnde, CType(resources.GetObject("dtpEnde.ShowHelp"), Boolean))
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        Me.hpMain.SetShowHelp(Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        '
        'dtpStart
        '
        Me.dtpStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpStart, "dtpStart")
        Me.dtpStart.MinDate = New Date(2011, 1, 1, 0, 0, 0, 0)
        Me.dtpStart.Name = "dtpStart"
        Me.hpMain.SetShowHelp(Me.dtpStart, CType(resources.GetObject("dtpStart.ShowHelp"), Boolean))
        Me.dtpStart.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        Me.hpMain.SetShowHelp(Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Label3, resources.GetString("Label3.ToolTip"))
        '
        'txtZoneLimitAB
        '
        Me.txtZoneLimitAB.BackColor = System.Drawing.Color.White
        Me.txtZoneLimitAB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "GrenzwertOK", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.txtZoneLimitAB, "txtZoneLimitAB")
        Me.txtZoneLimitAB.Name = "txtZoneLimitAB"
        Me.hpMain.SetShowHelp(Me.txtZoneLimitAB, CType(resources.GetObject("txtZoneLimitAB.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtZoneLimitAB, resources.GetString("txtZoneLimitAB.ToolTip"))
        '
        'txtZoneLimitCD
        '
        Me.txtZoneLimitCD.BackColor = System.Drawing.Color.White
        Me.txtZoneLimitCD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "GrenzwertAlarm", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.txtZoneLimitCD, "txtZoneLimitCD")
        Me.txtZoneLimitCD.Name = "txtZoneLimitCD"
        Me.hpMain.SetShowHelp(Me.txtZoneLimitCD, CType(resources.GetObject("txtZoneLimitCD.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtZoneLimitCD, resources.GetString("txtZoneLimitCD.ToolTip"))
        '
        'txtZoneLimitBC
        '
        Me.txtZoneLimitBC.BackColor = System.Drawing.Color.White
        Me.txtZoneLimitBC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "GrenzwertWarnung", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.txtZoneLimitBC, "txtZoneLimitBC")
        Me.txtZoneLimitBC.Name = "txtZoneLimitBC"
        Me.hpMain.SetShowHelp(Me.txtZoneLimitBC, CType(resources.GetObject("txtZoneLimitBC.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtZoneLimitBC, resources.GetString("txtZoneLimitBC.ToolTip"))
        '
        'gbMeasuringPointDINISO
        '
        Me.gbMeasuringPointDINISO.Controls.Add(Label1)
        Me.gbMeasuringPointDINISO.Controls.Add(Me.txtMIMOSA)
        Me.gbMeasuringPointDINISO.Controls.Add(BewegungsrichtungLabel)
        Me.gbMeasuringPointDINISO.Controls.Add(Me.BewegungsrichtungCheckBox)
        Me.gbMeasuringPointDINISO.Controls.Add(AchslageLabel)
        Me.gbMeasuringPointDINISO.Controls.Add(Me.cbxAchslage)
        Me.gbMeasuringPointDINISO.Controls.Add(WinkellageLabel)
        Me.gbMeasuringPointDINISO.Controls.Add(Me.txtWinkellage)
        Me.gbMeasuringPointDINISO.Controls.Add(MesspunktNrLabel)
        Me.gbMeasuringPointDINISO.Controls.Add(Me.txtMesspunktNr)
        Me.gbMeasuringPointDINISO.Controls.Add(BauteilLabel)
        Me.gbMeasuringPointDINISO.Controls.Add(Me.BauteilTextBox)
        resources.ApplyResources(Me.gbMeasuringPointDINISO, "gbMeasuringPointDINISO")
        Me.gbMeasuringPointDINISO.Name = "gbMeasuringPointDINISO"
        Me.hpMain.SetShowHelp(Me.gbMeasuringPointDINISO, CType(resources.GetObject("gbMeasuringPointDINISO.ShowHelp"), Boolean))
        Me.gbMeasuringPointDINISO.TabStop = False
        Me.ttMain.SetToolTip(Me.gbMeasuringPointDINISO, resources.GetString("gbMeasuringPointDINISO.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        Me.hpMain.SetShowHelp(Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'txtMIMOSA
        '
        resources.ApplyResources(Me.txtMIMOSA, "txtMIMOSA")
        Me.txtMIMOSA.Name = "txtMIMOSA"
        Me.txtMIMOSA.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.txtMIMOSA, CType(resources.GetObject("txtMIMOSA.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtMIMOSA, resources.GetString("txtMIMOSA.ToolTip"))
        '
        'BewegungsrichtungCheckBox
        '
        Me.BewegungsrichtungCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MesstellenBindingSource, "Bewegungsrichtung", True))
        resources.ApplyResources(Me.BewegungsrichtungCheckBox, "BewegungsrichtungCheckBox")
        Me.BewegungsrichtungCheckBox.Name = "BewegungsrichtungCheckBox"
        Me.hpMain.SetShowHelp(Me.BewegungsrichtungCheckBox, CType(resources.GetObject("BewegungsrichtungCheckBox.ShowHelp"), Boolean))
        Me.BewegungsrichtungCheckBox.UseVisualStyleBackColor = True
        '
        'cbxAchslage
        '
        Me.cbxAchslage.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MesstellenBindingSource, "Achslage", True))
        Me.cbxAchslage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAchslage.FormattingEnabled = True
        Me.cbxAchslage.Items.AddRange(New Object() {resources.GetString("cbxAchslage.Items"), resources.GetString("cbxAchslage.Items1"), resources.GetString("cbxAchslage.Items2"), resources.GetString("cbxAchslage.Items3"), resources.GetString("cbxAchslage.Items4")})
        resources.ApplyResources(Me.cbxAchslage, "cbxAchslage")
        Me.cbxAchslage.Name = "cbxAchslage"
        Me.hpMain.SetShowHelp(Me.cbxAchslage, CType(resources.GetObject("cbxAchslage.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.cbxAchslage, resources.GetString("cbxAchslage.ToolTip"))
        '
        'txtWinkellage
        '
        Me.txtWinkellage.AcceptsReturn = True
        Me.txtWinkellage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "Winkellage", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.txtWinkellage, "txtWinkellage")
        Me.txtWinkellage.Name = "txtWinkellage"
        Me.hpMain.SetShowHelp(Me.txtWinkellage, CType(resources.GetObject("txtWinkellage.ShowHelp"), Boolean))
        '
        'txtMesspunktNr
        '
        Me.txtMesspunktNr.AcceptsReturn = True
        Me.txtMesspunktNr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "MesspunktNr", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "-"))
        resources.ApplyResources(Me.txtMesspunktNr, "txtMesspunktNr")
        Me.txtMesspunktNr.Name = "txtMesspunktNr"
        Me.hpMain.SetShowHelp(Me.txtMesspunktNr, CType(resources.GetObject("txtMesspunktNr.ShowHelp"), Boolean))
        '
        'BauteilTextBox
        '
        Me.BauteilTextBox.AcceptsReturn = True
        Me.BauteilTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BauteilTextBox.ContextMenuStrip = Me.cmsBauteilauswahl
        Me.BauteilTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "Bauteil", True))
        resources.ApplyResources(Me.BauteilTextBox, "BauteilTextBox")
        Me.BauteilTextBox.Name = "BauteilTextBox"
        Me.hpMain.SetShowHelp(Me.BauteilTextBox, CType(resources.GetObject("BauteilTextBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.BauteilTextBox, resources.GetString("BauteilTextBox.ToolTip"))
        '
        'cmsBauteilauswahl
        '
        Me.cmsBauteilauswahl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrontToolStripMenuItem, Me.BackToolStripMenuItem, Me.MTRMotorToolStripMenuItem, Me.GENGeneratorToolStripMenuItem, Me.TURTurbineToolStripMenuItem, Me.VENVentilatorToolStripMenuItem, Me.PMPPumpToolStripMenuItem, Me.GBXGearboxToolStripMenuItem, Me.BARToolStripMenuItem, Me.ROLLToolStripMenuItem})
        Me.cmsBauteilauswahl.Name = "cmsBauteilauswahl"
        Me.hpMain.SetShowHelp(Me.cmsBauteilauswahl, CType(resources.GetObject("cmsBauteilauswahl.ShowHelp"), Boolean))
        resources.ApplyResources(Me.cmsBauteilauswahl, "cmsBauteilauswahl")
        '
        'FrontToolStripMenuItem
        '
        Me.FrontToolStripMenuItem.Name = "FrontToolStripMenuItem"
        resources.ApplyResources(Me.FrontToolStripMenuItem, "FrontToolStripMenuItem")
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        resources.ApplyResources(Me.BackToolStripMenuItem, "BackToolStripMenuItem")
        '
        'MTRMotorToolStripMenuItem
        '
        Me.MTRMotorToolStripMenuItem.Name = "MTRMotorToolStripMenuItem"
        resources.ApplyResources(Me.MTRMotorToolStripMenuItem, "MTRMotorToolStripMenuItem")
        '
        'GENGeneratorToolStripMenuItem
        '
        Me.GENGeneratorToolStripMenuItem.Name = "GENGeneratorToolStripMenuItem"
        resources.ApplyResources(Me.GENGeneratorToolStripMenuItem, "GENGeneratorToolStripMenuItem")
        '
        'TURTurbineToolStripMenuItem
        '
        Me.TURTurbineToolStripMenuItem.Name = "TURTurbineToolStripMenuItem"
        resources.ApplyResources(Me.TURTurbineToolStripMenuItem, "TURTurbineToolStripMenuItem")
        '
        'VENVentilatorToolStripMenuItem
        '
        Me.VENVentilatorToolStripMenuItem.Name = "VENVentilatorToolStripMenuItem"
        resources.ApplyResources(Me.VENVentilatorToolStripMenuItem, "VENVentilatorToolStripMenuItem")
        '
        'PMPPumpToolStripMenuItem
        '
        Me.PMPPumpToolStripMenuItem.Name = "PMPPumpToolStripMenuItem"
        resources.ApplyResources(Me.PMPPumpToolStripMenuItem, "PMPPumpToolStripMenuItem")
        '
        'GBXGearboxToolStripMenuItem
        '
        Me.GBXGearboxToolStripMenuItem.Name = "GBXGearboxToolStripMenuItem"
        resources.ApplyResources(Me.GBXGearboxToolStripMenuItem, "GBXGearboxToolStripMenuItem")
        '
        'BARToolStripMenuItem
        '
        Me.BARToolStripMenuItem.Name = "BARToolStripMenuItem"
        resources.ApplyResources(Me.BARToolStripMenuItem, "BARToolStripMenuItem")
        '
        'ROLLToolStripMenuItem
        '
        Me.ROLLToolStripMenuItem.Name = "ROLLToolStripMenuItem"
        resources.ApplyResources(Me.ROLLToolStripMenuItem, "ROLLToolStripMenuItem")
        '
        'MessOrtIDComboBox
        '
        Me.MessOrtIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MesstellenBindingSource, "MessOrtID", True))
        Me.MessOrtIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MessOrtIDComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.MessOrtIDComboBox, "MessOrtIDComboBox")
        Me.MessOrtIDComboBox.Name = "MessOrtIDComboBox"
        Me.hpMain.SetShowHelp(Me.MessOrtIDComboBox, CType(resources.GetObject("MessOrtIDComboBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.MessOrtIDComboBox, resources.GetString("MessOrtIDComboBox.ToolTip"))
        '
        'txtIDPart2
        '
        Me.txtIDPart2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIDPart2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "Bezeichnung_2", True))
        resources.ApplyResources(Me.txtIDPart2, "txtIDPart2")
        Me.txtIDPart2.Name = "txtIDPart2"
        Me.hpMain.SetShowHelp(Me.txtIDPart2, CType(resources.GetObject("txtIDPart2.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtIDPart2, resources.GetString("txtIDPart2.ToolTip"))
        '
        'BemerkungenTextBox1
        '
        Me.BemerkungenTextBox1.AcceptsReturn = True
        Me.BemerkungenTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "Bemerkungen", True))
        resources.ApplyResources(Me.BemerkungenTextBox1, "BemerkungenTextBox1")
        Me.BemerkungenTextBox1.Name = "BemerkungenTextBox1"
        Me.hpMain.SetShowHelp(Me.BemerkungenTextBox1, CType(resources.GetObject("BemerkungenTextBox1.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.BemerkungenTextBox1, resources.GetString("BemerkungenTextBox1.ToolTip"))
        '
        'MessmodusComboBox
        '
        Me.MessmodusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MesstellenBindingSource, "Messmodus", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "NONE"))
        Me.MessmodusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MessmodusComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.MessmodusComboBox, "MessmodusComboBox")
        Me.MessmodusComboBox.Name = "MessmodusComboBox"
        Me.hpMain.SetShowHelp(Me.MessmodusComboBox, CType(resources.GetObject("MessmodusComboBox.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.MessmodusComboBox, resources.GetString("MessmodusComboBox.ToolTip"))
        '
        'txtIDPart1
        '
        Me.txtIDPart1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIDPart1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "Bezeichnung_1", True))
        resources.ApplyResources(Me.txtIDPart1, "txtIDPart1")
        Me.txtIDPart1.Name = "txtIDPart1"
        Me.hpMain.SetShowHelp(Me.txtIDPart1, CType(resources.GetObject("txtIDPart1.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtIDPart1, resources.GetString("txtIDPart1.ToolTip"))
        '
        'LfdNrTextBox1
        '
        Me.LfdNrTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LfdNrTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "lfdNr", True))
        resources.ApplyResources(Me.LfdNrTextBox1, "LfdNrTextBox1")
        Me.LfdNrTextBox1.Name = "LfdNrTextBox1"
        Me.LfdNrTextBox1.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.LfdNrTextBox1, CType(resources.GetObject("LfdNrTextBox1.ShowHelp"), Boolean))
        Me.LfdNrTextBox1.TabStop = False
        '
        'IDTextBox
        '
        Me.IDTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MesstellenBindingSource, "ID", True))
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.IDTextBox, CType(resources.GetObject("IDTextBox.ShowHelp"), Boolean))
        Me.IDTextBox.TabStop = False
        '
        'dgvMessstellen_Messwerte
        '
        Me.dgvMessstellen_Messwerte.AllowUserToAddRows = False
        Me.dgvMessstellen_Messwerte.AllowUserToDeleteRows = False
        Me.dgvMessstellen_Messwerte.AllowUserToOrderColumns = True
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvMessstellen_Messwerte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.dgvMessstellen_Messwerte, "dgvMessstellen_Messwerte")
        Me.dgvMessstellen_Messwerte.AutoGenerateColumns = False
        Me.dgvMessstellen_Messwerte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMessstellen_Messwerte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.dgvMessstellen_Messwerte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMessstellen_Messwerte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45, Me.BasisKt, Me.Notiz, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.dgvMessstellen_Messwerte.ContextMenuStrip = Me.cmsMesswerte_Messtellen
        Me.dgvMessstellen_Messwerte.DataSource = Me.Messstellen_MesswerteBindingSource
        Me.dgvMessstellen_Messwerte.Name = "dgvMessstellen_Messwerte"
        Me.dgvMessstellen_Messwerte.RowHeadersVisible = False
        Me.dgvMessstellen_Messwerte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.hpMain.SetShowHelp(Me.dgvMessstellen_Messwerte, CType(resources.GetObject("dgvMessstellen_Messwerte.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.dgvMessstellen_Messwerte, resources.GetString("dgvMessstellen_Messwerte.ToolTip"))
        '
        'DataGridViewTextBoxColumn49
        '
        DataGridViewTextBoxColumn49.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn49.DataPropertyName = "lfdNr"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle23
        DataGridViewTextBoxColumn49.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn49, "DataGridViewTextBoxColumn49")
        DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewTextBoxColumn40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn40.DataPropertyName = "Datum"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle24
        DataGridViewTextBoxColumn40.DividerWidth = 2
        DataGridViewTextBoxColumn40.Frozen = True
        resources.ApplyResources(DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewTextBoxColumn41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn41.DataPropertyName = "Effektivwert"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(DataGridViewTextBoxColumn41, "DataGridViewTextBoxColumn41")
        DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn42.DataPropertyName = "Spitzenwert"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle26
        resources.ApplyResources(DataGridViewTextBoxColumn42, "DataGridViewTextBoxColumn42")
        DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewTextBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn43.DataPropertyName = "Einheit"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(DataGridViewTextBoxColumn43, "DataGridViewTextBoxColumn43")
        DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn44.DataPropertyName = "Hochpass"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle28
        resources.ApplyResources(DataGridViewTextBoxColumn44, "DataGridViewTextBoxColumn44")
        DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn45.DataPropertyName = "Tiefpass"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(DataGridViewTextBoxColumn45, "DataGridViewTextBoxColumn45")
        DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'BasisKt
        '
        Me.BasisKt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.BasisKt.DataPropertyName = "BasisKt"
        resources.ApplyResources(Me.BasisKt, "BasisKt")
        Me.BasisKt.Name = "BasisKt"
        Me.BasisKt.ReadOnly = True
        '
        'Notiz
        '
        Me.Notiz.DataPropertyName = "Notiz"
        resources.ApplyResources(Me.Notiz, "Notiz")
        Me.Notiz.MaxInputLength = 55
        Me.Notiz.Name = "Notiz"
        '
        'DataGridViewTextBoxColumn46
        '
        DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn46.DataPropertyName = "Gerät"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle30
        resources.ApplyResources(DataGridViewTextBoxColumn46, "DataGridViewTextBoxColumn46")
        DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewTextBoxColumn47.DataPropertyName = "Gerätenummer"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle31
        resources.ApplyResources(DataGridViewTextBoxColumn47, "DataGridViewTextBoxColumn47")
        DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'cmsMesswerte_Messtellen
        '
        Me.cmsMesswerte_Messtellen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiToggle, Me.tsmiDisplayZones, Me.tsmiPrintChart, Me.tsmiSaveChartAs, Me.AssingMeasurementToToolStripMenuItem})
        Me.cmsMesswerte_Messtellen.Name = "cmsMesswerte_Messtellen"
        Me.hpMain.SetShowHelp(Me.cmsMesswerte_Messtellen, CType(resources.GetObject("cmsMesswerte_Messtellen.ShowHelp"), Boolean))
        resources.ApplyResources(Me.cmsMesswerte_Messtellen, "cmsMesswerte_Messtellen")
        '
        'tsmiToggle
        '
        resources.ApplyResources(Me.tsmiToggle, "tsmiToggle")
        Me.tsmiToggle.Name = "tsmiToggle"
        '
        'tsmiDisplayZones
        '
        Me.tsmiDisplayZones.CheckOnClick = True
        resources.ApplyResources(Me.tsmiDisplayZones, "tsmiDisplayZones")
        Me.tsmiDisplayZones.Name = "tsmiDisplayZones"
        '
        'tsmiPrintChart
        '
        resources.ApplyResources(Me.tsmiPrintChart, "tsmiPrintChart")
        Me.tsmiPrintChart.Name = "tsmiPrintChart"
        '
        'tsmiSaveChartAs
        '
        Me.tsmiSaveChartAs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiBMP, Me.tsmiEMF, Me.tsmiJPEG, Me.tsmiPNG})
        resources.ApplyResources(Me.tsmiSaveChartAs, "tsmiSaveChartAs")
        Me.tsmiSaveChartAs.Name = "tsmiSaveChartAs"
        '
        'tsmiBMP
        '
        Me.tsmiBMP.Name = "tsmiBMP"
        resources.ApplyResources(Me.tsmiBMP, "tsmiBMP")
        '
        'tsmiEMF
        '
        Me.tsmiEMF.Name = "tsmiEMF"
        resources.ApplyResources(Me.tsmiEMF, "tsmiEMF")
        '
        'tsmiJPEG
        '
        Me.tsmiJPEG.Name = "tsmiJPEG"
        resources.ApplyResources(Me.tsmiJPEG, "tsmiJPEG")
        '
        'tsmiPNG
        '
        Me.tsmiPNG.Name = "tsmiPNG"
        resources.ApplyResources(Me.tsmiPNG, "tsmiPNG")
        '
        'AssingMeasurementToToolStripMenuItem
        '
        Me.AssingMeasurementToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tscbxVirtualVMiD})
        Me.AssingMeasurementToToolStripMenuItem.Name = "AssingMeasurementToToolStripMenuItem"
        resources.ApplyResources(Me.AssingMeasurementToToolStripMenuItem, "AssingMeasurementToToolStripMenuItem")
        '
        'tscbxVirtualVMiD
        '
        Me.tscbxVirtualVMiD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscbxVirtualVMiD.Name = "tscbxVirtualVMiD"
        resources.ApplyResources(Me.tscbxVirtualVMiD, "tscbxVirtualVMiD")
        '
        'Messstellen_MesswerteBindingSource
        '
        Me.Messstellen_MesswerteBindingSource.DataMember = "Messtellen_Messwerte"
        Me.Messstellen_MesswerteBindingSource.DataSource = Me.MesstellenBindingSource
        '
        'MesswerteChart
        '
        resources.ApplyResources(Me.MesswerteChart, "MesswerteChart")
        Me.MesswerteChart.BorderlineColor = System.Drawing.Color.Black
        Me.MesswerteChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.AxisX.Title = "Zeitpunkt"
        ChartArea3.CursorX.Interval = 0.01R
        ChartArea3.CursorX.IsUserEnabled = True
        ChartArea3.CursorX.IsUserSelectionEnabled = True
        ChartArea3.CursorY.Interval = 0.01R
        ChartArea3.CursorY.IsUserEnabled = True
        ChartArea3.CursorY.IsUserSelectionEnabled = True
        ChartArea3.Name = "ChartArea1"
        Me.MesswerteChart.ChartAreas.Add(ChartArea3)
        Me.MesswerteChart.ContextMenuStrip = Me.cmsMesswerte_Messtellen
        Me.MesswerteChart.DataSource = Me.Messstellen_MesswerteBindingSource
        Legend1.Name = "Legend1"
        Legend1.Title = "Legende"
        Me.MesswerteChart.Legends.Add(Legend1)
        Me.MesswerteChart.Name = "MesswerteChart"
        Me.MesswerteChart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series7.Color = System.Drawing.Color.OrangeRed
        Series7.Legend = "Legend1"
        Series7.Name = "Zone D"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series8.Color = System.Drawing.Color.Orange
        Series8.Legend = "Legend1"
        Series8.Name = "Zone C"
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series9.Color = System.Drawing.Color.LimeGreen
        Series9.Legend = "Legend1"
        Series9.Name = "Zone B"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series10.Color = System.Drawing.Color.GreenYellow
        Series10.Legend = "Legend1"
        Series10.Name = "Zone A"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.Color = System.Drawing.Color.Black
        Series11.Legend = "Legend1"
        Series11.LegendText = "Spitzenwert"
        Series11.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Triangle
        Series11.Name = "PEAK value"
        Series11.XValueMember = "Datum"
        Series11.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
        Series11.YValueMembers = "Spitzenwert"
        Series11.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Double]
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.Color = System.Drawing.Color.Blue
        Series12.Legend = "Legend1"
        Series12.LegendText = "Effektivwert"
        Series12.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Cross
        Series12.Name = "RMS value"
        Series12.XValueMember = "Datum"
        Series12.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.DateTime
        Series12.YValueMembers = "Effektivwert"
        Series12.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Double]
        Me.MesswerteChart.Series.Add(Series7)
        Me.MesswerteChart.Series.Add(Series8)
        Me.MesswerteChart.Series.Add(Series9)
        Me.MesswerteChart.Series.Add(Series10)
        Me.MesswerteChart.Series.Add(Series11)
        Me.MesswerteChart.Series.Add(Series12)
        Me.hpMain.SetShowHelp(Me.MesswerteChart, CType(resources.GetObject("MesswerteChart.ShowHelp"), Boolean))
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Measurement Chart"
        Me.MesswerteChart.Titles.Add(Title1)
        '
        'scMain
        '
        resources.ApplyResources(Me.scMain, "scMain")
        Me.scMain.Name = "scMain"
        '
        'scMain.Panel1
        '
        Me.scMain.Panel1.Controls.Add(Me.scSubMain)
        Me.hpMain.SetShowHelp(Me.scMain.Panel1, CType(resources.GetObject("scMain.Panel1.ShowHelp"), Boolean))
        '
        'scMain.Panel2
        '
        Me.scMain.Panel2.Controls.Add(Me.tcMain)
        Me.hpMain.SetShowHelp(Me.scMain.Panel2, CType(resources.GetObject("scMain.Panel2.ShowHelp"), Boolean))
        Me.hpMain.SetShowHelp(Me.scMain, CType(resources.GetObject("scMain.ShowHelp"), Boolean))
        '
        'scSubMain
        '
        resources.ApplyResources(Me.scSubMain, "scSubMain")
        Me.scSubMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.scSubMain.Name = "scSubMain"
        '
        'scSubMain.Panel1
        '
        Me.scSubMain.Panel1.Controls.Add(Me.tvMain)
        Me.hpMain.SetShowHelp(Me.scSubMain.Panel1, CType(resources.GetObject("scSubMain.Panel1.ShowHelp"), Boolean))
        '
        'scSubMain.Panel2
        '
        Me.scSubMain.Panel2.Controls.Add(Me.btnFind)
        Me.scSubMain.Panel2.Controls.Add(Me.txtSuchfeld)
        Me.hpMain.SetShowHelp(Me.scSubMain.Panel2, CType(resources.GetObject("scSubMain.Panel2.ShowHelp"), Boolean))
        Me.hpMain.SetShowHelp(Me.scSubMain, CType(resources.GetObject("scSubMain.ShowHelp"), Boolean))
        '
        'tvMain
        '
        Me.tvMain.CausesValidation = False
        resources.ApplyResources(Me.tvMain, "tvMain")
        Me.tvMain.HideSelection = False
        Me.tvMain.ItemHeight = 18
        Me.tvMain.Name = "tvMain"
        Me.hpMain.SetShowHelp(Me.tvMain, CType(resources.GetObject("tvMain.ShowHelp"), Boolean))
        Me.tvMain.ShowNodeToolTips = True
        Me.tvMain.StateImageList = Me.ilMain
        Me.tvMain.TabStop = False
        '
        'ilMain
        '
        Me.ilMain.ImageStream = CType(resources.GetObject("ilMain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilMain.TransparentColor = System.Drawing.Color.Fuchsia
        Me.ilMain.Images.SetKeyName(0, "OK.bmp")
        Me.ilMain.Images.SetKeyName(1, "Warning.bmp")
        Me.ilMain.Images.SetKeyName(2, "Critical.bmp")
        Me.ilMain.Images.SetKeyName(3, "Serious.bmp")
        '
        'btnFind
        '
        resources.ApplyResources(Me.btnFind, "btnFind")
        Me.btnFind.Image = My.Resources.Resources.Find_VS
        Me.btnFind.Name = "btnFind"
        Me.hpMain.SetShowHelp(Me.btnFind, CType(resources.GetObject("btnFind.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.btnFind, resources.GetString("btnFind.ToolTip"))
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtSuchfeld
        '
        resources.ApplyResources(Me.txtSuchfeld, "txtSuchfeld")
        Me.txtSuchfeld.Name = "txtSuchfeld"
        Me.hpMain.SetShowHelp(Me.txtSuchfeld, CType(resources.GetObject("txtSuchfeld.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.txtSuchfeld, resources.GetString("txtSuchfeld.ToolTip"))
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(Me.tpDevices)
        Me.tcMain.Controls.Add(Me.tpProjects)
        Me.tcMain.Controls.Add(Me.tpMessort)
        Me.tcMain.Controls.Add(Me.tpMesspunkte)
        Me.tcMain.Controls.Add(Me.tpMesswerte)
        resources.ApplyResources(Me.tcMain, "tcMain")
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.hpMain.SetShowHelp(Me.tcMain, CType(resources.GetObject("tcMain.ShowHelp"), Boolean))
        '
        'tpDevices
        '
        resources.ApplyResources(Me.tpDevices, "tpDevices")
        Me.tpDevices.Controls.Add(Me.gbGerätedetails)
        Me.tpDevices.Controls.Add(Me.GeräteBindingNavigator)
        Me.tpDevices.Controls.Add(Me.dgvGeräte)
        Me.tpDevices.Name = "tpDevices"
        Me.hpMain.SetShowHelp(Me.tpDevices, CType(resources.GetObject("tpDevices.ShowHelp"), Boolean))
        Me.tpDevices.UseVisualStyleBackColor = True
        '
        'gbGerätedetails
        '
        Me.gbGerätedetails.Controls.Add(Me.btnActivate)
        Me.gbGerätedetails.Controls.Add(CalDateLabel)
        Me.gbGerätedetails.Controls.Add(Me.CalDateTextBox)
        Me.gbGerätedetails.Controls.Add(Me.BemerkungenTextBox)
        Me.gbGerätedetails.Controls.Add(NrLabel)
        Me.gbGerätedetails.Controls.Add(BemerkungenLabel)
        Me.gbGerätedetails.Controls.Add(COMLabel)
        Me.gbGerätedetails.Controls.Add(Me.NrTextBox)
        Me.gbGerätedetails.Controls.Add(Me.SeriennummerTextBox)
        Me.gbGerätedetails.Controls.Add(TypLabel)
        Me.gbGerätedetails.Controls.Add(LizenzLabel)
        Me.gbGerätedetails.Controls.Add(SeriennummerLabel)
        Me.gbGerätedetails.Controls.Add(Me.TypTextBox)
        Me.gbGerätedetails.Controls.Add(Me.LizenzTextBox)
        Me.gbGerätedetails.Controls.Add(Me.VersionTextBox)
        Me.gbGerätedetails.Controls.Add(VersionLabel)
    End Sub
End Class

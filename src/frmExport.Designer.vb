<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExport
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExport))
        Me.gbOptions = New System.Windows.Forms.GroupBox()
        Me.rbMeasuringSite = New System.Windows.Forms.RadioButton()
        Me.rbProject = New System.Windows.Forms.RadioButton()
        Me.rbVMiD = New System.Windows.Forms.RadioButton()
        Me.lvProjekte = New System.Windows.Forms.ListView()
        Me.chProjects = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.lvMessorte = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.lvMesspunkte = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.gbSelectionOption = New System.Windows.Forms.GroupBox()
        Me.rbManuell = New System.Windows.Forms.RadioButton()
        Me.rbAlle = New System.Windows.Forms.RadioButton()
        Me.gbMeasurements = New System.Windows.Forms.GroupBox()
        Me.rbWithoutMeas = New System.Windows.Forms.RadioButton()
        Me.rbWithMeas = New System.Windows.Forms.RadioButton()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.btnAbort = New System.Windows.Forms.Button()
        Me.gbDevice = New System.Windows.Forms.GroupBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.cbxDevices = New System.Windows.Forms.ComboBox()
        Me.tcOptions = New System.Windows.Forms.TabControl()
        Me.tpDevice = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbChecklist = New System.Windows.Forms.GroupBox()
        Me.chbxChecklist = New System.Windows.Forms.CheckBox()
        Me.tpReport = New System.Windows.Forms.TabPage()
        Me.gbPeriod = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnde = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chbxDiagramm = New System.Windows.Forms.CheckBox()
        Me.chbxWerte = New System.Windows.Forms.CheckBox()
        Me.chbxBarcode = New System.Windows.Forms.CheckBox()
        Me.chbxOpenSubreports = New System.Windows.Forms.CheckBox()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.tpExport = New System.Windows.Forms.TabPage()
        Me.gbTables = New System.Windows.Forms.GroupBox()
        Me.rbMeasuringPoints = New System.Windows.Forms.RadioButton()
        Me.rbMeasuringSites = New System.Windows.Forms.RadioButton()
        Me.rbMeasurements = New System.Windows.Forms.RadioButton()
        Me.rbProjects = New System.Windows.Forms.RadioButton()
        Me.gbFormat = New System.Windows.Forms.GroupBox()
        Me.rbPDF = New System.Windows.Forms.RadioButton()
        Me.rbWord = New System.Windows.Forms.RadioButton()
        Me.rbXML = New System.Windows.Forms.RadioButton()
        Me.rbExcel = New System.Windows.Forms.RadioButton()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.sfdExport = New System.Windows.Forms.SaveFileDialog()
        Me.hpExport = New System.Windows.Forms.HelpProvider()
        Me.gbOptions.SuspendLayout
        Me.gbSelectionOption.SuspendLayout
        Me.gbMeasurements.SuspendLayout
        Me.gbDevice.SuspendLayout
        Me.tcOptions.SuspendLayout
        Me.tpDevice.SuspendLayout
        Me.gbChecklist.SuspendLayout
        Me.tpReport.SuspendLayout
        Me.gbPeriod.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.tpExport.SuspendLayout
        Me.gbTables.SuspendLayout
        Me.gbFormat.SuspendLayout
        Me.SuspendLayout
        '
        'gbOptions
        '
        Me.gbOptions.Controls.Add(Me.rbMeasuringSite)
        Me.gbOptions.Controls.Add(Me.rbProject)
        Me.gbOptions.Controls.Add(Me.rbVMiD)
        resources.ApplyResources(Me.gbOptions, "gbOptions")
        Me.gbOptions.Name = "gbOptions"
        Me.hpExport.SetShowHelp(Me.gbOptions, CType(resources.GetObject("gbOptions.ShowHelp"),Boolean))
        Me.gbOptions.TabStop = false
        '
        'rbMeasuringSite
        '
        resources.ApplyResources(Me.rbMeasuringSite, "rbMeasuringSite")
        Me.rbMeasuringSite.Name = "rbMeasuringSite"
        Me.hpExport.SetShowHelp(Me.rbMeasuringSite, CType(resources.GetObject("rbMeasuringSite.ShowHelp"),Boolean))
        Me.rbMeasuringSite.UseVisualStyleBackColor = true
        '
        'rbProject
        '
        resources.ApplyResources(Me.rbProject, "rbProject")
        Me.rbProject.Name = "rbProject"
        Me.hpExport.SetShowHelp(Me.rbProject, CType(resources.GetObject("rbProject.ShowHelp"),Boolean))
        Me.rbProject.UseVisualStyleBackColor = true
        '
        'rbVMiD
        '
        resources.ApplyResources(Me.rbVMiD, "rbVMiD")
        Me.rbVMiD.Checked = true
        Me.rbVMiD.Name = "rbVMiD"
        Me.hpExport.SetShowHelp(Me.rbVMiD, CType(resources.GetObject("rbVMiD.ShowHelp"),Boolean))
        Me.rbVMiD.TabStop = true
        Me.rbVMiD.UseVisualStyleBackColor = true
        '
        'lvProjekte
        '
        Me.lvProjekte.CheckBoxes = true
        Me.lvProjekte.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProjects})
        resources.ApplyResources(Me.lvProjekte, "lvProjekte")
        Me.lvProjekte.Name = "lvProjekte"
        Me.hpExport.SetShowHelp(Me.lvProjekte, CType(resources.GetObject("lvProjekte.ShowHelp"),Boolean))
        Me.lvProjekte.UseCompatibleStateImageBehavior = false
        Me.lvProjekte.View = System.Windows.Forms.View.Details
        '
        'chProjects
        '
        resources.ApplyResources(Me.chProjects, "chProjects")
        '
        'lvMessorte
        '
        resources.ApplyResources(Me.lvMessorte, "lvMessorte")
        Me.lvMessorte.CheckBoxes = true
        Me.lvMessorte.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvMessorte.Name = "lvMessorte"
        Me.hpExport.SetShowHelp(Me.lvMessorte, CType(resources.GetObject("lvMessorte.ShowHelp"),Boolean))
        Me.lvMessorte.UseCompatibleStateImageBehavior = false
        Me.lvMessorte.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'ColumnHeader2
        '
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        '
        'lvMesspunkte
        '
        resources.ApplyResources(Me.lvMesspunkte, "lvMesspunkte")
        Me.lvMesspunkte.CheckBoxes = true
        Me.lvMesspunkte.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvMesspunkte.Name = "lvMesspunkte"
        Me.hpExport.SetShowHelp(Me.lvMesspunkte, CType(resources.GetObject("lvMesspunkte.ShowHelp"),Boolean))
        Me.lvMesspunkte.UseCompatibleStateImageBehavior = false
        Me.lvMesspunkte.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        resources.ApplyResources(Me.ColumnHeader3, "ColumnHeader3")
        '
        'ColumnHeader4
        '
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        '
        'ColumnHeader5
        '
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        '
        'gbSelectionOption
        '
        Me.gbSelectionOption.Controls.Add(Me.rbManuell)
        Me.gbSelectionOption.Controls.Add(Me.rbAlle)
        resources.ApplyResources(Me.gbSelectionOption, "gbSelectionOption")
        Me.gbSelectionOption.Name = "gbSelectionOption"
        Me.hpExport.SetShowHelp(Me.gbSelectionOption, CType(resources.GetObject("gbSelectionOption.ShowHelp"),Boolean))
        Me.gbSelectionOption.TabStop = false
        '
        'rbManuell
        '
        resources.ApplyResources(Me.rbManuell, "rbManuell")
        Me.rbManuell.Name = "rbManuell"
        Me.hpExport.SetShowHelp(Me.rbManuell, CType(resources.GetObject("rbManuell.ShowHelp"),Boolean))
        Me.rbManuell.TabStop = true
        Me.rbManuell.UseVisualStyleBackColor = true
        '
        'rbAlle
        '
        resources.ApplyResources(Me.rbAlle, "rbAlle")
        Me.rbAlle.Name = "rbAlle"
        Me.hpExport.SetShowHelp(Me.rbAlle, CType(resources.GetObject("rbAlle.ShowHelp"),Boolean))
        Me.rbAlle.TabStop = true
        Me.rbAlle.UseVisualStyleBackColor = true
        '
        'gbMeasurements
        '
        Me.gbMeasurements.Controls.Add(Me.rbWithoutMeas)
        Me.gbMeasurements.Controls.Add(Me.rbWithMeas)
        resources.ApplyResources(Me.gbMeasurements, "gbMeasurements")
        Me.gbMeasurements.Name = "gbMeasurements"
        Me.hpExport.SetShowHelp(Me.gbMeasurements, CType(resources.GetObject("gbMeasurements.ShowHelp"),Boolean))
        Me.gbMeasurements.TabStop = false
        '
        'rbWithoutMeas
        '
        resources.ApplyResources(Me.rbWithoutMeas, "rbWithoutMeas")
        Me.rbWithoutMeas.Name = "rbWithoutMeas"
        Me.hpExport.SetShowHelp(Me.rbWithoutMeas, CType(resources.GetObject("rbWithoutMeas.ShowHelp"),Boolean))
        Me.rbWithoutMeas.TabStop = true
        Me.rbWithoutMeas.UseVisualStyleBackColor = true
        '
        'rbWithMeas
        '
        resources.ApplyResources(Me.rbWithMeas, "rbWithMeas")
        Me.rbWithMeas.Name = "rbWithMeas"
        Me.hpExport.SetShowHelp(Me.rbWithMeas, CType(resources.GetObject("rbWithMeas.ShowHelp"),Boolean))
        Me.rbWithMeas.TabStop = true
        Me.rbWithMeas.UseVisualStyleBackColor = true
        '
        'btnSend
        '
        resources.ApplyResources(Me.btnSend, "btnSend")
        Me.btnSend.Name = "btnSend"
        Me.hpExport.SetShowHelp(Me.btnSend, CType(resources.GetObject("btnSend.ShowHelp"),Boolean))
        Me.btnSend.UseVisualStyleBackColor = true
        '
        'btnAbort
        '
        resources.ApplyResources(Me.btnAbort, "btnAbort")
        Me.btnAbort.Name = "btnAbort"
        Me.hpExport.SetShowHelp(Me.btnAbort, CType(resources.GetObject("btnAbort.ShowHelp"),Boolean))
        Me.btnAbort.UseVisualStyleBackColor = true
        '
        'gbDevice
        '
        Me.gbDevice.Controls.Add(Me.BtnRefresh)
        Me.gbDevice.Controls.Add(Me.cbxDevices)
        resources.ApplyResources(Me.gbDevice, "gbDevice")
        Me.gbDevice.Name = "gbDevice"
        Me.hpExport.SetShowHelp(Me.gbDevice, CType(resources.GetObject("gbDevice.ShowHelp"),Boolean))
        Me.gbDevice.TabStop = false
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Image = My.Resources.RefreshArrow_Blue_16x16
        resources.ApplyResources(Me.BtnRefresh, "BtnRefresh")
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.hpExport.SetShowHelp(Me.BtnRefresh, CType(resources.GetObject("BtnRefresh.ShowHelp"),Boolean))
        Me.BtnRefresh.UseVisualStyleBackColor = true
        '
        'cbxDevices
        '
        Me.cbxDevices.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDevices.FormattingEnabled = true
        resources.ApplyResources(Me.cbxDevices, "cbxDevices")
        Me.cbxDevices.Name = "cbxDevices"
        Me.hpExport.SetShowHelp(Me.cbxDevices, CType(resources.GetObject("cbxDevices.ShowHelp"),Boolean))
        '
        'tcOptions
        '
        Me.tcOptions.Controls.Add(Me.tpDevice)
        Me.tcOptions.Controls.Add(Me.tpReport)
        Me.tcOptions.Controls.Add(Me.tpExport)
        resources.ApplyResources(Me.tcOptions, "tcOptions")
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 0
        Me.hpExport.SetShowHelp(Me.tcOptions, CType(resources.GetObject("tcOptions.ShowHelp"),Boolean))
        '
        'tpDevice
        '
        Me.tpDevice.BackColor = System.Drawing.SystemColors.Control
        Me.tpDevice.Controls.Add(Me.Label3)
        Me.tpDevice.Controls.Add(Me.gbChecklist)
        Me.tpDevice.Controls.Add(Me.gbMeasurements)
        Me.tpDevice.Controls.Add(Me.gbDevice)
        Me.tpDevice.Controls.Add(Me.btnSend)
        resources.ApplyResources(Me.tpDevice, "tpDevice")
        Me.tpDevice.Name = "tpDevice"
        Me.hpExport.SetShowHelp(Me.tpDevice, CType(resources.GetObject("tpDevice.ShowHelp"),Boolean))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Name = "Label3"
        Me.hpExport.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"),Boolean))
        '
        'gbChecklist
        '
        Me.gbChecklist.Controls.Add(Me.chbxChecklist)
        resources.ApplyResources(Me.gbChecklist, "gbChecklist")
        Me.gbChecklist.Name = "gbChecklist"
        Me.hpExport.SetShowHelp(Me.gbChecklist, CType(resources.GetObject("gbChecklist.ShowHelp"),Boolean))
        Me.gbChecklist.TabStop = false
        '
        'chbxChecklist
        '
        resources.ApplyResources(Me.chbxChecklist, "chbxChecklist")
        Me.chbxChecklist.Name = "chbxChecklist"
        Me.hpExport.SetShowHelp(Me.chbxChecklist, CType(resources.GetObject("chbxChecklist.ShowHelp"),Boolean))
        Me.chbxChecklist.UseVisualStyleBackColor = true
        '
        'tpReport
        '
        Me.tpReport.BackColor = System.Drawing.SystemColors.Control
        Me.tpReport.Controls.Add(Me.gbPeriod)
        Me.tpReport.Controls.Add(Me.GroupBox1)
        Me.tpReport.Controls.Add(Me.btnReport)
        resources.ApplyResources(Me.tpReport, "tpReport")
        Me.tpReport.Name = "tpReport"
        Me.hpExport.SetShowHelp(Me.tpReport, CType(resources.GetObject("tpReport.ShowHelp"),Boolean))
        '
        'gbPeriod
        '
        Me.gbPeriod.Controls.Add(Me.Label2)
        Me.gbPeriod.Controls.Add(Me.Label1)
        Me.gbPeriod.Controls.Add(Me.dtpStart)
        Me.gbPeriod.Controls.Add(Me.dtpEnde)
        resources.ApplyResources(Me.gbPeriod, "gbPeriod")
        Me.gbPeriod.Name = "gbPeriod"
        Me.hpExport.SetShowHelp(Me.gbPeriod, CType(resources.GetObject("gbPeriod.ShowHelp"),Boolean))
        Me.gbPeriod.TabStop = false
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.hpExport.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"),Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.hpExport.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"),Boolean))
        '
        'dtpStart
        '
        Me.dtpStart.Format = System.Windows.Forms.DateTimePickerFormat.Short
        resources.ApplyResources(Me.dtpStart, "dtpStart")
        Me.dtpStart.MinDate = New Date(2011, 1, 1, 0, 0, 0, 0)
        Me.dtpStart.Name = "dtpStart"
        Me.hpExport.SetShowHelp(Me.dtpStart, CType(resources.GetObject("dtpStart.ShowHelp"),Boolean))
        Me.dtpStart.Value = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'dtpEnde
        '
        Me.dtpEnde.Format = System.Windows.Forms.DateTimePickerFormat.Short
        resources.ApplyResources(Me.dtpEnde, "dtpEnde")
        Me.dtpEnde.MinDate = New Date(2011, 1, 1, 0, 0, 0, 0)
        Me.dtpEnde.Name = "dtpEnde"
        Me.hpExport.SetShowHelp(Me.dtpEnde, CType(resources.GetObject("dtpEnde.ShowHelp"),Boolean))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chbxDiagramm)
        Me.GroupBox1.Controls.Add(Me.chbxWerte)
        Me.GroupBox1.Controls.Add(Me.chbxBarcode)
        Me.GroupBox1.Controls.Add(Me.chbxOpenSubreports)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.hpExport.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"),Boolean))
        Me.GroupBox1.TabStop = false
        '
        'chbxDiagramm
        '
        resources.ApplyResources(Me.chbxDiagramm, "chbxDiagramm")
        Me.chbxDiagramm.Name = "chbxDiagramm"
        Me.hpExport.SetShowHelp(Me.chbxDiagramm, CType(resources.GetObject("chbxDiagramm.ShowHelp"),Boolean))
        Me.chbxDiagramm.UseVisualStyleBackColor = true
        '
        'chbxWerte
        '
        resources.ApplyResources(Me.chbxWerte, "chbxWerte")
        Me.chbxWerte.Name = "chbxWerte"
        Me.hpExport.SetShowHelp(Me.chbxWerte, CType(resources.GetObject("chbxWerte.ShowHelp"),Boolean))
        Me.chbxWerte.UseVisualStyleBackColor = true
        '
        'chbxBarcode
        '
        resources.ApplyResources(Me.chbxBarcode, "chbxBarcode")
        Me.chbxBarcode.Name = "chbxBarcode"
        Me.hpExport.SetShowHelp(Me.chbxBarcode, CType(resources.GetObject("chbxBarcode.ShowHelp"),Boolean))
        Me.chbxBarcode.UseVisualStyleBackColor = true
        '
        'chbxOpenSubreports
        '
        resources.ApplyResources(Me.chbxOpenSubreports, "chbxOpenSubreports")
        Me.chbxOpenSubreports.Name = "chbxOpenSubreports"
        Me.hpExport.SetShowHelp(Me.chbxOpenSubreports, CType(resources.GetObject("chbxOpenSubreports.ShowHelp"),Boolean))
        Me.chbxOpenSubreports.UseVisualStyleBackColor = true
        '
        'btnReport
        '
        resources.ApplyResources(Me.btnReport, "btnReport")
        Me.btnReport.Name = "btnReport"
        Me.hpExport.SetShowHelp(Me.btnReport, CType(resources.GetObject("btnReport.ShowHelp"),Boolean))
        Me.btnReport.UseVisualStyleBackColor = true
        '
        'tpExport
        '
        Me.tpExport.BackColor = System.Drawing.SystemColors.Control
        Me.tpExport.Controls.Add(Me.gbTables)
        Me.tpExport.Controls.Add(Me.gbFormat)
        Me.tpExport.Controls.Add(Me.btnExport)
        resources.ApplyResources(Me.tpExport, "tpExport")
        Me.tpExport.Name = "tpExport"
        Me.hpExport.SetShowHelp(Me.tpExport, CType(resources.GetObject("tpExport.ShowHelp"),Boolean))
        '
        'gbTables
        '
        Me.gbTables.Controls.Add(Me.rbMeasuringPoints)
        Me.gbTables.Controls.Add(Me.rbMeasuringSites)
        Me.gbTables.Controls.Add(Me.rbMeasurements)
        Me.gbTables.Controls.Add(Me.rbProjects)
        resources.ApplyResources(Me.gbTables, "gbTables")
        Me.gbTables.Name = "gbTables"
        Me.hpExport.SetShowHelp(Me.gbTables, CType(resources.GetObject("gbTables.ShowHelp"),Boolean))
        Me.gbTables.TabStop = false
        '
        'rbMeasuringPoints
        '
        resources.ApplyResources(Me.rbMeasuringPoints, "rbMeasuringPoints")
        Me.rbMeasuringPoints.Name = "rbMeasuringPoints"
        Me.hpExport.SetShowHelp(Me.rbMeasuringPoints, CType(resources.GetObject("rbMeasuringPoints.ShowHelp"),Boolean))
        Me.rbMeasuringPoints.TabStop = true
        Me.rbMeasuringPoints.UseVisualStyleBackColor = true
        '
        'rbMeasuringSites
        '
        resources.ApplyResources(Me.rbMeasuringSites, "rbMeasuringSites")
        Me.rbMeasuringSites.Name = "rbMeasuringSites"
        Me.hpExport.SetShowHelp(Me.rbMeasuringSites, CType(resources.GetObject("rbMeasuringSites.ShowHelp"),Boolean))
        Me.rbMeasuringSites.TabStop = true
        Me.rbMeasuringSites.UseVisualStyleBackColor = true
        '
        'rbMeasurements
        '
        resources.ApplyResources(Me.rbMeasurements, "rbMeasurements")
        Me.rbMeasurements.Name = "rbMeasurements"
        Me.hpExport.SetShowHelp(Me.rbMeasurements, CType(resources.GetObject("rbMeasurements.ShowHelp"),Boolean))
        Me.rbMeasurements.TabStop = true
        Me.rbMeasurements.UseVisualStyleBackColor = true
        '
        'rbProjects
        '
        resources.ApplyResources(Me.rbProjects, "rbProjects")
        Me.rbProjects.Name = "rbProjects"
        Me.hpExport.SetShowHelp(Me.rbProjects, CType(resources.GetObject("rbProjects.ShowHelp"),Boolean))
        Me.rbProjects.TabStop = true
        Me.rbProjects.UseVisualStyleBackColor = true
        '
        'gbFormat
        '
        Me.gbFormat.Controls.Add(Me.rbPDF)
        Me.gbFormat.Controls.Add(Me.rbWord)
        Me.gbFormat.Controls.Add(Me.rbXML)
        Me.gbFormat.Controls.Add(Me.rbExcel)
        resources.ApplyResources(Me.gbFormat, "gbFormat")
        Me.gbFormat.Name = "gbFormat"
        Me.hpExport.SetShowHelp(Me.gbFormat, CType(resources.GetObject("gbFormat.ShowHelp"),Boolean))
        Me.gbFormat.TabStop = false
        '
        'rbPDF
        '
        resources.ApplyResources(Me.rbPDF, "rbPDF")
        Me.rbPDF.Name = "rbPDF"
        Me.hpExport.SetShowHelp(Me.rbPDF, CType(resources.GetObject("rbPDF.ShowHelp"),Boolean))
        Me.rbPDF.TabStop = true
        Me.rbPDF.UseVisualStyleBackColor = true
        '
        'rbWord
        '
        resources.ApplyResources(Me.rbWord, "rbWord")
        Me.rbWord.Name = "rbWord"
        Me.hpExport.SetShowHelp(Me.rbWord, CType(resources.GetObject("rbWord.ShowHelp"),Boolean))
        Me.rbWord.TabStop = true
        Me.rbWord.UseVisualStyleBackColor = true
        '
        'rbXML
        '
        resources.ApplyResources(Me.rbXML, "rbXML")
        Me.rbXML.Name = "rbXML"
        Me.hpExport.SetShowHelp(Me.rbXML, CType(resources.GetObject("rbXML.ShowHelp"),Boolean))
        Me.rbXML.TabStop = true
        Me.rbXML.UseVisualStyleBackColor = true
        '
        'rbExcel
        '
        resources.ApplyResources(Me.rbExcel, "rbExcel")
        Me.rbExcel.Name = "rbExcel"
        Me.hpExport.SetShowHelp(Me.rbExcel, CType(resources.GetObject("rbExcel.ShowHelp"),Boolean))
        Me.rbExcel.TabStop = true
        Me.rbExcel.UseVisualStyleBackColor = true
        '
        'btnExport
        '
        resources.ApplyResources(Me.btnExport, "btnExport")
        Me.btnExport.Name = "btnExport"
        Me.hpExport.SetShowHelp(Me.btnExport, CType(resources.GetObject("btnExport.ShowHelp"),Boolean))
        Me.btnExport.UseVisualStyleBackColor = true
        '
        'frmExport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tcOptions)
        Me.Controls.Add(Me.btnAbort)
        Me.Controls.Add(Me.gbSelectionOption)
        Me.Controls.Add(Me.lvProjekte)
        Me.Controls.Add(Me.gbOptions)
        Me.Controls.Add(Me.lvMesspunkte)
        Me.Controls.Add(Me.lvMessorte)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = true
        Me.hpExport.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"),System.Windows.Forms.HelpNavigator))
        Me.Name = "frmExport"
        Me.hpExport.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"),Boolean))
        Me.ShowIcon = false
        Me.gbOptions.ResumeLayout(false)
        Me.gbOptions.PerformLayout
        Me.gbSelectionOption.ResumeLayout(false)
        Me.gbSelectionOption.PerformLayout
        Me.gbMeasurements.ResumeLayout(false)
        Me.gbMeasurements.PerformLayout
        Me.gbDevice.ResumeLayout(false)
        Me.tcOptions.ResumeLayout(false)
        Me.tpDevice.ResumeLayout(false)
        Me.tpDevice.PerformLayout
        Me.gbChecklist.ResumeLayout(false)
        Me.gbChecklist.PerformLayout
        Me.tpReport.ResumeLayout(false)
        Me.gbPeriod.ResumeLayout(false)
        Me.gbPeriod.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.tpExport.ResumeLayout(false)
        Me.gbTables.ResumeLayout(false)
        Me.gbTables.PerformLayout
        Me.gbFormat.ResumeLayout(false)
        Me.gbFormat.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents gbOptions As System.Windows.Forms.GroupBox
    Friend WithEvents rbMeasuringSite As System.Windows.Forms.RadioButton
    Friend WithEvents rbProject As System.Windows.Forms.RadioButton
    Friend WithEvents rbVMiD As System.Windows.Forms.RadioButton
    Friend WithEvents lvProjekte As System.Windows.Forms.ListView
    Friend WithEvents lvMessorte As System.Windows.Forms.ListView
    Friend WithEvents lvMesspunkte As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chProjects As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents gbSelectionOption As System.Windows.Forms.GroupBox
    Friend WithEvents rbManuell As System.Windows.Forms.RadioButton
    Friend WithEvents rbAlle As System.Windows.Forms.RadioButton
    Friend WithEvents gbMeasurements As System.Windows.Forms.GroupBox
    Friend WithEvents rbWithoutMeas As System.Windows.Forms.RadioButton
    Friend WithEvents rbWithMeas As System.Windows.Forms.RadioButton
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btnAbort As System.Windows.Forms.Button
    Friend WithEvents gbDevice As System.Windows.Forms.GroupBox
    Friend WithEvents cbxDevices As System.Windows.Forms.ComboBox
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents tcOptions As System.Windows.Forms.TabControl
    Friend WithEvents tpDevice As System.Windows.Forms.TabPage
    Friend WithEvents tpReport As System.Windows.Forms.TabPage
    Friend WithEvents tpExport As System.Windows.Forms.TabPage
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chbxBarcode As System.Windows.Forms.CheckBox
    Friend WithEvents chbxOpenSubreports As System.Windows.Forms.CheckBox
    Friend WithEvents chbxDiagramm As System.Windows.Forms.CheckBox
    Friend WithEvents chbxWerte As System.Windows.Forms.CheckBox
    Friend WithEvents gbPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents dtpStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEnde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbFormat As System.Windows.Forms.GroupBox
    Friend WithEvents rbExcel As System.Windows.Forms.RadioButton
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents rbXML As System.Windows.Forms.RadioButton
    Friend WithEvents sfdExport As System.Windows.Forms.SaveFileDialog
    Friend WithEvents rbPDF As System.Windows.Forms.RadioButton
    Friend WithEvents rbWord As System.Windows.Forms.RadioButton
    Friend WithEvents gbTables As System.Windows.Forms.GroupBox
    Friend WithEvents rbMeasuringPoints As System.Windows.Forms.RadioButton
    Friend WithEvents rbMeasuringSites As System.Windows.Forms.RadioButton
    Friend WithEvents rbMeasurements As System.Windows.Forms.RadioButton
    Friend WithEvents rbProjects As System.Windows.Forms.RadioButton
    Friend WithEvents gbChecklist As System.Windows.Forms.GroupBox
    Friend WithEvents chbxChecklist As System.Windows.Forms.CheckBox
    Friend WithEvents hpExport As System.Windows.Forms.HelpProvider
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class

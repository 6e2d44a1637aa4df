<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.components = New System.ComponentModel.Container()
        Dim MaschinenartIDLabel As System.Windows.Forms.Label
        Dim MaschinenartLabel As System.Windows.Forms.Label
        Dim AntriebsIDLabel As System.Windows.Forms.Label
        Dim AntriebsartLabel As System.Windows.Forms.Label
        Dim KonfigurationsIDLabel As System.Windows.Forms.Label
        Dim AntriebskonfigurationLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.gbMaschinentyp = New System.Windows.Forms.GroupBox()
        Me.MaschinenartenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.MaschinenartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VM2XDataSet = New VM2x_Measurement_Management.VM2XDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MaschinenartIDTextBox = New System.Windows.Forms.TextBox()
        Me.MaschinenartTextBox = New System.Windows.Forms.TextBox()
        Me.MaschinenartenTableAdapter = New VM2x_Measurement_Management.VM2XDataSetTableAdapters.MaschinenartenTableAdapter()
        Me.TableAdapterManager = New VM2x_Measurement_Management.VM2XDataSetTableAdapters.TableAdapterManager()
        Me.AntriebsartenTableAdapter = New VM2x_Measurement_Management.VM2XDataSetTableAdapters.AntriebsartenTableAdapter()
        Me.AntriebskonfigurationTableAdapter = New VM2x_Measurement_Management.VM2XDataSetTableAdapters.AntriebskonfigurationTableAdapter()
        Me.gbTypeofDrive = New System.Windows.Forms.GroupBox()
        Me.AntriebsartenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.AntriebsartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AntriebsIDTextBox = New System.Windows.Forms.TextBox()
        Me.AntriebsartTextBox = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnÜbernehmen = New System.Windows.Forms.Button()
        Me.gbAntriebskonfigutation = New System.Windows.Forms.GroupBox()
        Me.AntriebskonfigurationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.AntriebskonfigurationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.KonfigurationsIDTextBox = New System.Windows.Forms.TextBox()
        Me.AntriebskonfigurationTextBox = New System.Windows.Forms.TextBox()
        Me.gbDINISOCharakteristics = New System.Windows.Forms.GroupBox()
        Me.ttSettings = New System.Windows.Forms.ToolTip(Me.components)
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.gbCompany = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtWeb = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.txtTelefon = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtLand = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtOrt = New System.Windows.Forms.TextBox()
        Me.txtPLZ = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtStrasse = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFirma = New System.Windows.Forms.TextBox()
        Me.gbWarningVisualization = New System.Windows.Forms.GroupBox()
        Me.rbPEAK = New System.Windows.Forms.RadioButton()
        Me.rbRMS = New System.Windows.Forms.RadioButton()
        Me.ofdLogo = New System.Windows.Forms.OpenFileDialog()
        Me.hpSettings = New System.Windows.Forms.HelpProvider()
        MaschinenartIDLabel = New System.Windows.Forms.Label()
        MaschinenartLabel = New System.Windows.Forms.Label()
        AntriebsIDLabel = New System.Windows.Forms.Label()
        AntriebsartLabel = New System.Windows.Forms.Label()
        KonfigurationsIDLabel = New System.Windows.Forms.Label()
        AntriebskonfigurationLabel = New System.Windows.Forms.Label()
        Me.gbMaschinentyp.SuspendLayout()
        CType(Me.MaschinenartenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaschinenartenBindingNavigator.SuspendLayout()
        CType(Me.MaschinenartenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VM2XDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTypeofDrive.SuspendLayout()
        CType(Me.AntriebsartenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AntriebsartenBindingNavigator.SuspendLayout()
        CType(Me.AntriebsartenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAntriebskonfigutation.SuspendLayout()
        CType(Me.AntriebskonfigurationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AntriebskonfigurationsBindingNavigator.SuspendLayout()
        CType(Me.AntriebskonfigurationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDINISOCharakteristics.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCompany.SuspendLayout()
        Me.gbWarningVisualization.SuspendLayout()
        Me.SuspendLayout()
        '
        'MaschinenartIDLabel
        '
        resources.ApplyResources(MaschinenartIDLabel, "MaschinenartIDLabel")
        MaschinenartIDLabel.Name = "MaschinenartIDLabel"
        Me.hpSettings.SetShowHelp(MaschinenartIDLabel, CType(resources.GetObject("MaschinenartIDLabel.ShowHelp"), Boolean))
        '
        'MaschinenartLabel
        '
        resources.ApplyResources(MaschinenartLabel, "MaschinenartLabel")
        MaschinenartLabel.Name = "MaschinenartLabel"
        Me.hpSettings.SetShowHelp(MaschinenartLabel, CType(resources.GetObject("MaschinenartLabel.ShowHelp"), Boolean))
        '
        'AntriebsIDLabel
        '
        resources.ApplyResources(AntriebsIDLabel, "AntriebsIDLabel")
        AntriebsIDLabel.Name = "AntriebsIDLabel"
        Me.hpSettings.SetShowHelp(AntriebsIDLabel, CType(resources.GetObject("AntriebsIDLabel.ShowHelp"), Boolean))
        '
        'AntriebsartLabel
        '
        resources.ApplyResources(AntriebsartLabel, "AntriebsartLabel")
        AntriebsartLabel.Name = "AntriebsartLabel"
        Me.hpSettings.SetShowHelp(AntriebsartLabel, CType(resources.GetObject("AntriebsartLabel.ShowHelp"), Boolean))
        '
        'KonfigurationsIDLabel
        '
        resources.ApplyResources(KonfigurationsIDLabel, "KonfigurationsIDLabel")
        KonfigurationsIDLabel.Name = "KonfigurationsIDLabel"
        Me.hpSettings.SetShowHelp(KonfigurationsIDLabel, CType(resources.GetObject("KonfigurationsIDLabel.ShowHelp"), Boolean))
        '
        'AntriebskonfigurationLabel
        '
        resources.ApplyResources(AntriebskonfigurationLabel, "AntriebskonfigurationLabel")
        AntriebskonfigurationLabel.Name = "AntriebskonfigurationLabel"
        Me.hpSettings.SetShowHelp(AntriebskonfigurationLabel, CType(resources.GetObject("AntriebskonfigurationLabel.ShowHelp"), Boolean))
        '
        'gbMaschinentyp
        '
        Me.gbMaschinentyp.Controls.Add(Me.MaschinenartenBindingNavigator)
        Me.gbMaschinentyp.Controls.Add(MaschinenartIDLabel)
        Me.gbMaschinentyp.Controls.Add(Me.MaschinenartIDTextBox)
        Me.gbMaschinentyp.Controls.Add(MaschinenartLabel)
        Me.gbMaschinentyp.Controls.Add(Me.MaschinenartTextBox)
        resources.ApplyResources(Me.gbMaschinentyp, "gbMaschinentyp")
        Me.gbMaschinentyp.Name = "gbMaschinentyp"
        Me.hpSettings.SetShowHelp(Me.gbMaschinentyp, CType(resources.GetObject("gbMaschinentyp.ShowHelp"), Boolean))
        Me.gbMaschinentyp.TabStop = False
        '
        'MaschinenartenBindingNavigator
        '
        Me.MaschinenartenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MaschinenartenBindingNavigator.BindingSource = Me.MaschinenartenBindingSource
        Me.MaschinenartenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MaschinenartenBindingNavigator.CountItemFormat = "/ {0}"
        Me.MaschinenartenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        resources.ApplyResources(Me.MaschinenartenBindingNavigator, "MaschinenartenBindingNavigator")
        Me.MaschinenartenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.MaschinenartenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MaschinenartenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MaschinenartenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MaschinenartenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MaschinenartenBindingNavigator.Name = "MaschinenartenBindingNavigator"
        Me.MaschinenartenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.hpSettings.SetShowHelp(Me.MaschinenartenBindingNavigator, CType(resources.GetObject("MaschinenartenBindingNavigator.ShowHelp"), Boolean))
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'MaschinenartenBindingSource
        '
        Me.MaschinenartenBindingSource.DataMember = "Maschinenarten"
        Me.MaschinenartenBindingSource.DataSource = Me.VM2XDataSet
        '
        'VM2XDataSet
        '
        Me.VM2XDataSet.DataSetName = "VM2XDataSet"
        Me.VM2XDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'MaschinenartIDTextBox
        '
        Me.MaschinenartIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaschinenartenBindingSource, "MaschinenartID", True))
        resources.ApplyResources(Me.MaschinenartIDTextBox, "MaschinenartIDTextBox")
        Me.MaschinenartIDTextBox.Name = "MaschinenartIDTextBox"
        Me.MaschinenartIDTextBox.ReadOnly = True
        Me.hpSettings.SetShowHelp(Me.MaschinenartIDTextBox, CType(resources.GetObject("MaschinenartIDTextBox.ShowHelp"), Boolean))
        Me.MaschinenartIDTextBox.TabStop = False
        '
        'MaschinenartTextBox
        '
        Me.MaschinenartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaschinenartenBindingSource, "Maschinenart", True))
        resources.ApplyResources(Me.MaschinenartTextBox, "MaschinenartTextBox")
        Me.MaschinenartTextBox.Name = "MaschinenartTextBox"
        Me.hpSettings.SetShowHelp(Me.MaschinenartTextBox, CType(resources.GetObject("MaschinenartTextBox.ShowHelp"), Boolean))
        Me.ttSettings.SetToolTip(Me.MaschinenartTextBox, resources.GetString("MaschinenartTextBox.ToolTip"))
        '
        'MaschinenartenTableAdapter
        '
        Me.MaschinenartenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AchslagenTableAdapter = Nothing
        Me.TableAdapterManager.AntriebsartenTableAdapter = Me.AntriebsartenTableAdapter
        Me.TableAdapterManager.AntriebskonfigurationTableAdapter = Me.AntriebskonfigurationTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GeräteTableAdapter = Nothing
        Me.TableAdapterManager.MaschinenartenTableAdapter = Me.MaschinenartenTableAdapter
        Me.TableAdapterManager.MessmodiTableAdapter = Nothing
        Me.TableAdapterManager.MessorteTableAdapter = Nothing
        Me.TableAdapterManager.MesstellenTableAdapter = Nothing
        Me.TableAdapterManager.MesswerteTableAdapter = Nothing
        Me.TableAdapterManager.ProjekteTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VM2x_Measurement_Management.VM2XDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AntriebsartenTableAdapter
        '
        Me.AntriebsartenTableAdapter.ClearBeforeFill = True
        '
        'AntriebskonfigurationTableAdapter
        '
        Me.AntriebskonfigurationTableAdapter.ClearBeforeFill = True
        '
        'gbTypeofDrive
        '
        Me.gbTypeofDrive.Controls.Add(Me.AntriebsartenBindingNavigator)
        Me.gbTypeofDrive.Controls.Add(AntriebsIDLabel)
        Me.gbTypeofDrive.Controls.Add(Me.AntriebsIDTextBox)
        Me.gbTypeofDrive.Controls.Add(AntriebsartLabel)
        Me.gbTypeofDrive.Controls.Add(Me.AntriebsartTextBox)
        resources.ApplyResources(Me.gbTypeofDrive, "gbTypeofDrive")
        Me.gbTypeofDrive.Name = "gbTypeofDrive"
        Me.hpSettings.SetShowHelp(Me.gbTypeofDrive, CType(resources.GetObject("gbTypeofDrive.ShowHelp"), Boolean))
        Me.gbTypeofDrive.TabStop = False
        '
        'AntriebsartenBindingNavigator
        '
        Me.AntriebsartenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.AntriebsartenBindingNavigator.BindingSource = Me.AntriebsartenBindingSource
        Me.AntriebsartenBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.AntriebsartenBindingNavigator.CountItemFormat = "/ {0}"
        Me.AntriebsartenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        resources.ApplyResources(Me.AntriebsartenBindingNavigator, "AntriebsartenBindingNavigator")
        Me.AntriebsartenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1})
        Me.AntriebsartenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.AntriebsartenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.AntriebsartenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.AntriebsartenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.AntriebsartenBindingNavigator.Name = "AntriebsartenBindingNavigator"
        Me.AntriebsartenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.hpSettings.SetShowHelp(Me.AntriebsartenBindingNavigator, CType(resources.GetObject("AntriebsartenBindingNavigator.ShowHelp"), Boolean))
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem1, "BindingNavigatorAddNewItem1")
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        '
        'AntriebsartenBindingSource
        '
        Me.AntriebsartenBindingSource.DataMember = "Antriebsarten"
        Me.AntriebsartenBindingSource.DataSource = Me.VM2XDataSet
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem1, "BindingNavigatorDeleteItem1")
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        '
        'AntriebsIDTextBox
        '
        Me.AntriebsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntriebsartenBindingSource, "AntriebsID", True))
        resources.ApplyResources(Me.AntriebsIDTextBox, "AntriebsIDTextBox")
        Me.AntriebsIDTextBox.Name = "AntriebsIDTextBox"
        Me.AntriebsIDTextBox.ReadOnly = True
        Me.hpSettings.SetShowHelp(Me.AntriebsIDTextBox, CType(resources.GetObject("AntriebsIDTextBox.ShowHelp"), Boolean))
        Me.AntriebsIDTextBox.TabStop = False
        '
        'AntriebsartTextBox
        '
        Me.AntriebsartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntriebsartenBindingSource, "Antriebsart", True))
        resources.ApplyResources(Me.AntriebsartTextBox, "AntriebsartTextBox")
        Me.AntriebsartTextBox.Name = "AntriebsartTextBox"
        Me.hpSettings.SetShowHelp(Me.AntriebsartTextBox, CType(resources.GetObject("AntriebsartTextBox.ShowHelp"), Boolean))
        Me.ttSettings.SetToolTip(Me.AntriebsartTextBox, resources.GetString("AntriebsartTextBox.ToolTip"))
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.hpSettings.SetShowHelp(Me.btnCancel, CType(resources.GetObject("btnCancel.ShowHelp"), Boolean))
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnÜbernehmen
        '
        resources.ApplyResources(Me.btnÜbernehmen, "btnÜbernehmen")
        Me.btnÜbernehmen.Name = "btnÜbernehmen"
        Me.hpSettings.SetShowHelp(Me.btnÜbernehmen, CType(resources.GetObject("btnÜbernehmen.ShowHelp"), Boolean))
        Me.btnÜbernehmen.UseVisualStyleBackColor = True
        '
        'gbAntriebskonfigutation
        '
        Me.gbAntriebskonfigutation.Controls.Add(Me.AntriebskonfigurationsBindingNavigator)
        Me.gbAntriebskonfigutation.Controls.Add(KonfigurationsIDLabel)
        Me.gbAntriebskonfigutation.Controls.Add(Me.KonfigurationsIDTextBox)
        Me.gbAntriebskonfigutation.Controls.Add(AntriebskonfigurationLabel)
        Me.gbAntriebskonfigutation.Controls.Add(Me.AntriebskonfigurationTextBox)
        resources.ApplyResources(Me.gbAntriebskonfigutation, "gbAntriebskonfigutation")
        Me.gbAntriebskonfigutation.Name = "gbAntriebskonfigutation"
        Me.hpSettings.SetShowHelp(Me.gbAntriebskonfigutation, CType(resources.GetObject("gbAntriebskonfigutation.ShowHelp"), Boolean))
        Me.gbAntriebskonfigutation.TabStop = False
        '
        'AntriebskonfigurationsBindingNavigator
        '
        Me.AntriebskonfigurationsBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.AntriebskonfigurationsBindingNavigator.BindingSource = Me.AntriebskonfigurationBindingSource
        Me.AntriebskonfigurationsBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.AntriebskonfigurationsBindingNavigator.CountItemFormat = "/ {0}"
        Me.AntriebskonfigurationsBindingNavigator.DeleteItem = Me.ToolStripButton2
        resources.ApplyResources(Me.AntriebskonfigurationsBindingNavigator, "AntriebskonfigurationsBindingNavigator")
        Me.AntriebskonfigurationsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.AntriebskonfigurationsBindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.AntriebskonfigurationsBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.AntriebskonfigurationsBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.AntriebskonfigurationsBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.AntriebskonfigurationsBindingNavigator.Name = "AntriebskonfigurationsBindingNavigator"
        Me.AntriebskonfigurationsBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.hpSettings.SetShowHelp(Me.AntriebskonfigurationsBindingNavigator, CType(resources.GetObject("AntriebskonfigurationsBindingNavigator.ShowHelp"), Boolean))
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'AntriebskonfigurationBindingSource
        '
        Me.AntriebskonfigurationBindingSource.DataMember = "Antriebskonfiguration"
        Me.AntriebskonfigurationBindingSource.DataSource = Me.VM2XDataSet
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'KonfigurationsIDTextBox
        '
        Me.KonfigurationsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntriebskonfigurationBindingSource, "KonfigurationsID", True))
        resources.ApplyResources(Me.KonfigurationsIDTextBox, "KonfigurationsIDTextBox")
        Me.KonfigurationsIDTextBox.Name = "KonfigurationsIDTextBox"
        Me.KonfigurationsIDTextBox.ReadOnly = True
        Me.hpSettings.SetShowHelp(Me.KonfigurationsIDTextBox, CType(resources.GetObject("KonfigurationsIDTextBox.ShowHelp"), Boolean))
        Me.KonfigurationsIDTextBox.TabStop = False
        '
        'AntriebskonfigurationTextBox
        '
        Me.AntriebskonfigurationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AntriebskonfigurationBindingSource, "Antriebskonfiguration", True))
        resources.ApplyResources(Me.AntriebskonfigurationTextBox, "AntriebskonfigurationTextBox")
        Me.AntriebskonfigurationTextBox.Name = "AntriebskonfigurationTextBox"
        Me.hpSettings.SetShowHelp(Me.AntriebskonfigurationTextBox, CType(resources.GetObject("AntriebskonfigurationTextBox.ShowHelp"), Boolean))
        Me.ttSettings.SetToolTip(Me.AntriebskonfigurationTextBox, resources.GetString("AntriebskonfigurationTextBox.ToolTip"))
        '
        'gbDINISOCharakteristics
        '
        Me.gbDINISOCharakteristics.Controls.Add(Me.gbMaschinentyp)
        Me.gbDINISOCharakteristics.Controls.Add(Me.gbAntriebskonfigutation)
        Me.gbDINISOCharakteristics.Controls.Add(Me.gbTypeofDrive)
        resources.ApplyResources(Me.gbDINISOCharakteristics, "gbDINISOCharakteristics")
        Me.gbDINISOCharakteristics.Name = "gbDINISOCharakteristics"
        Me.hpSettings.SetShowHelp(Me.gbDINISOCharakteristics, CType(resources.GetObject("gbDINISOCharakteristics.ShowHelp"), Boolean))
        Me.gbDINISOCharakteristics.TabStop = False
        '
        'ttSettings
        '
        Me.ttSettings.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'pbLogo
        '
        Me.pbLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLogo.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.pbLogo, "pbLogo")
        Me.pbLogo.Name = "pbLogo"
        Me.hpSettings.SetShowHelp(Me.pbLogo, CType(resources.GetObject("pbLogo.ShowHelp"), Boolean))
        Me.pbLogo.TabStop = False
        Me.ttSettings.SetToolTip(Me.pbLogo, resources.GetString("pbLogo.ToolTip"))
        '
        'gbCompany
        '
        Me.gbCompany.Controls.Add(Me.Label7)
        Me.gbCompany.Controls.Add(Me.pbLogo)
        Me.gbCompany.Controls.Add(Me.Label6)
        Me.gbCompany.Controls.Add(Me.txtEmail)
        Me.gbCompany.Controls.Add(Me.txtWeb)
        Me.gbCompany.Controls.Add(Me.Label5)
        Me.gbCompany.Controls.Add(Me.txtFax)
        Me.gbCompany.Controls.Add(Me.txtTelefon)
        Me.gbCompany.Controls.Add(Me.Label4)
        Me.gbCompany.Controls.Add(Me.txtLand)
        Me.gbCompany.Controls.Add(Me.Label3)
        Me.gbCompany.Controls.Add(Me.txtOrt)
        Me.gbCompany.Controls.Add(Me.txtPLZ)
        Me.gbCompany.Controls.Add(Me.Label2)
        Me.gbCompany.Controls.Add(Me.txtStrasse)
        Me.gbCompany.Controls.Add(Me.Label1)
        Me.gbCompany.Controls.Add(Me.txtFirma)
        resources.ApplyResources(Me.gbCompany, "gbCompany")
        Me.gbCompany.Name = "gbCompany"
        Me.hpSettings.SetShowHelp(Me.gbCompany, CType(resources.GetObject("gbCompany.ShowHelp"), Boolean))
        Me.gbCompany.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.hpSettings.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.hpSettings.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        '
        'txtEmail
        '
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.Name = "txtEmail"
        Me.hpSettings.SetShowHelp(Me.txtEmail, CType(resources.GetObject("txtEmail.ShowHelp"), Boolean))
        '
        'txtWeb
        '
        Me.txtWeb.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.txtWeb, "txtWeb")
        Me.txtWeb.ForeColor = System.Drawing.Color.Blue
        Me.txtWeb.Name = "txtWeb"
        Me.hpSettings.SetShowHelp(Me.txtWeb, CType(resources.GetObject("txtWeb.ShowHelp"), Boolean))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.hpSettings.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        '
        'txtFax
        '
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.Name = "txtFax"
        Me.hpSettings.SetShowHelp(Me.txtFax, CType(resources.GetObject("txtFax.ShowHelp"), Boolean))
        '
        'txtTelefon
        '
        resources.ApplyResources(Me.txtTelefon, "txtTelefon")
        Me.txtTelefon.Name = "txtTelefon"
        Me.hpSettings.SetShowHelp(Me.txtTelefon, CType(resources.GetObject("txtTelefon.ShowHelp"), Boolean))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.hpSettings.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        '
        'txtLand
        '
        resources.ApplyResources(Me.txtLand, "txtLand")
        Me.txtLand.Name = "txtLand"
        Me.hpSettings.SetShowHelp(Me.txtLand, CType(resources.GetObject("txtLand.ShowHelp"), Boolean))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.hpSettings.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        '
        'txtOrt
        '
        resources.ApplyResources(Me.txtOrt, "txtOrt")
        Me.txtOrt.Name = "txtOrt"
        Me.hpSettings.SetShowHelp(Me.txtOrt, CType(resources.GetObject("txtOrt.ShowHelp"), Boolean))
        '
        'txtPLZ
        '
        resources.ApplyResources(Me.txtPLZ, "txtPLZ")
        Me.txtPLZ.Name = "txtPLZ"
        Me.hpSettings.SetShowHelp(Me.txtPLZ, CType(resources.GetObject("txtPLZ.ShowHelp"), Boolean))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.hpSettings.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'txtStrasse
        '
        resources.ApplyResources(Me.txtStrasse, "txtStrasse")
        Me.txtStrasse.Name = "txtStrasse"
        Me.hpSettings.SetShowHelp(Me.txtStrasse, CType(resources.GetObject("txtStrasse.ShowHelp"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.hpSettings.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'txtFirma
        '
        Me.txtFirma.AcceptsReturn = True
        Me.hpSettings.SetHelpNavigator(Me.txtFirma, CType(resources.GetObject("txtFirma.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSettings.SetHelpString(Me.txtFirma, resources.GetString("txtFirma.HelpString"))
        resources.ApplyResources(Me.txtFirma, "txtFirma")
        Me.txtFirma.Name = "txtFirma"
        Me.hpSettings.SetShowHelp(Me.txtFirma, CType(resources.GetObject("txtFirma.ShowHelp"), Boolean))
        '
        'gbWarningVisualization
        '
        Me.gbWarningVisualization.Controls.Add(Me.rbPEAK)
        Me.gbWarningVisualization.Controls.Add(Me.rbRMS)
        resources.ApplyResources(Me.gbWarningVisualization, "gbWarningVisualization")
        Me.gbWarningVisualization.Name = "gbWarningVisualization"
        Me.hpSettings.SetShowHelp(Me.gbWarningVisualization, CType(resources.GetObject("gbWarningVisualization.ShowHelp"), Boolean))
        Me.gbWarningVisualization.TabStop = False
        '
        'rbPEAK
        '
        resources.ApplyResources(Me.rbPEAK, "rbPEAK")
        Me.rbPEAK.Name = "rbPEAK"
        Me.hpSettings.SetShowHelp(Me.rbPEAK, CType(resources.GetObject("rbPEAK.ShowHelp"), Boolean))
        Me.rbPEAK.TabStop = True
        Me.rbPEAK.UseVisualStyleBackColor = True
        '
        'rbRMS
        '
        resources.ApplyResources(Me.rbRMS, "rbRMS")
        Me.rbRMS.Name = "rbRMS"
        Me.hpSettings.SetShowHelp(Me.rbRMS, CType(resources.GetObject("rbRMS.ShowHelp"), Boolean))
        Me.rbRMS.TabStop = True
        Me.rbRMS.UseVisualStyleBackColor = True
        '
        'ofdLogo
        '
        resources.ApplyResources(Me.ofdLogo, "ofdLogo")
        Me.ofdLogo.InitialDirectory = "C:\"
        '
        'frmSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbWarningVisualization)
        Me.Controls.Add(Me.gbCompany)
        Me.Controls.Add(Me.gbDINISOCharakteristics)
        Me.Controls.Add(Me.btnÜbernehmen)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.hpSettings.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSettings.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.Name = "frmSettings"
        Me.hpSettings.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.ShowIcon = False
        Me.TopMost = True
        Me.gbMaschinentyp.ResumeLayout(False)
        Me.gbMaschinentyp.PerformLayout()
        CType(Me.MaschinenartenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaschinenartenBindingNavigator.ResumeLayout(False)
        Me.MaschinenartenBindingNavigator.PerformLayout()
        CType(Me.MaschinenartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VM2XDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTypeofDrive.ResumeLayout(False)
        Me.gbTypeofDrive.PerformLayout()
        CType(Me.AntriebsartenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AntriebsartenBindingNavigator.ResumeLayout(False)
        Me.AntriebsartenBindingNavigator.PerformLayout()
        CType(Me.AntriebsartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAntriebskonfigutation.ResumeLayout(False)
        Me.gbAntriebskonfigutation.PerformLayout()
        CType(Me.AntriebskonfigurationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AntriebskonfigurationsBindingNavigator.ResumeLayout(False)
        Me.AntriebskonfigurationsBindingNavigator.PerformLayout()
        CType(Me.AntriebskonfigurationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDINISOCharakteristics.ResumeLayout(False)
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCompany.ResumeLayout(False)
        Me.gbCompany.PerformLayout()
        Me.gbWarningVisualization.ResumeLayout(False)
        Me.gbWarningVisualization.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbMaschinentyp As System.Windows.Forms.GroupBox
    Friend WithEvents VM2XDataSet As VM2x_Measurement_Management.VM2XDataSet
    Friend WithEvents MaschinenartenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaschinenartenTableAdapter As VM2x_Measurement_Management.VM2XDataSetTableAdapters.MaschinenartenTableAdapter
    Friend WithEvents TableAdapterManager As VM2x_Measurement_Management.VM2XDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MaschinenartenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MaschinenartIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaschinenartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents gbTypeofDrive As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnÜbernehmen As System.Windows.Forms.Button
    Friend WithEvents AntriebsartenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AntriebsartenTableAdapter As VM2x_Measurement_Management.VM2XDataSetTableAdapters.AntriebsartenTableAdapter
    Friend WithEvents AntriebsartenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AntriebsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AntriebsartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents gbAntriebskonfigutation As System.Windows.Forms.GroupBox
    Friend WithEvents AntriebskonfigurationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AntriebskonfigurationTableAdapter As VM2x_Measurement_Management.VM2XDataSetTableAdapters.AntriebskonfigurationTableAdapter
    Friend WithEvents AntriebskonfigurationsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KonfigurationsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AntriebskonfigurationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents gbDINISOCharakteristics As System.Windows.Forms.GroupBox
    Friend WithEvents ttSettings As System.Windows.Forms.ToolTip
    Friend WithEvents gbCompany As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtStrasse As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents txtOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtPLZ As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtTelefon As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtLand As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtWeb As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ofdLogo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gbWarningVisualization As System.Windows.Forms.GroupBox
    Friend WithEvents rbPEAK As System.Windows.Forms.RadioButton
    Friend WithEvents rbRMS As System.Windows.Forms.RadioButton
    Friend WithEvents hpSettings As System.Windows.Forms.HelpProvider
End Class

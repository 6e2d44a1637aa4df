Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " ToolStrip "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Me.gbGerätedetails.Controls.Add(Me.COMTextBox)
        resources.ApplyResources(Me.gbGerätedetails, "gbGerätedetails")
        Me.gbGerätedetails.Name = "gbGerätedetails"
        Me.hpMain.SetShowHelp(Me.gbGerätedetails, CType(resources.GetObject("gbGerätedetails.ShowHelp"), Boolean))
        Me.gbGerätedetails.TabStop = False
        resources.ApplyResources(Me.btnActivate, "btnActivate")
        Me.btnActivate.Name = "btnActivate"
        Me.hpMain.SetShowHelp(Me.btnActivate, CType(resources.GetObject("btnActivate.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.btnActivate, resources.GetString("btnActivate.ToolTip"))
        Me.btnActivate.UseVisualStyleBackColor = True
        Me.CalDateTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "CalDate", True))
        resources.ApplyResources(Me.CalDateTextBox, "CalDateTextBox")
        Me.CalDateTextBox.Name = "CalDateTextBox"
        Me.CalDateTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.CalDateTextBox, CType(resources.GetObject("CalDateTextBox.ShowHelp"), Boolean))
        Me.CalDateTextBox.TabStop = False
        '
        'GeräteBindingSource
        '
        Me.GeräteBindingSource.DataMember = "Geräte"
        Me.GeräteBindingSource.DataSource = Me.VM2XDataSet
        '
        'BemerkungenTextBox
        '
        Me.BemerkungenTextBox.AcceptsReturn = True
        Me.BemerkungenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "Bemerkungen", True))
        resources.ApplyResources(Me.BemerkungenTextBox, "BemerkungenTextBox")
        Me.BemerkungenTextBox.Name = "BemerkungenTextBox"
        Me.hpMain.SetShowHelp(Me.BemerkungenTextBox, CType(resources.GetObject("BemerkungenTextBox.ShowHelp"), Boolean))
        '
        'NrTextBox
        '
        Me.NrTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "Nr", True))
        resources.ApplyResources(Me.NrTextBox, "NrTextBox")
        Me.NrTextBox.Name = "NrTextBox"
        Me.NrTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.NrTextBox, CType(resources.GetObject("NrTextBox.ShowHelp"), Boolean))
        Me.NrTextBox.TabStop = False
        '
        'SeriennummerTextBox
        '
        Me.SeriennummerTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SeriennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "Seriennummer", True))
        resources.ApplyResources(Me.SeriennummerTextBox, "SeriennummerTextBox")
        Me.SeriennummerTextBox.Name = "SeriennummerTextBox"
        Me.SeriennummerTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.SeriennummerTextBox, CType(resources.GetObject("SeriennummerTextBox.ShowHelp"), Boolean))
        Me.SeriennummerTextBox.TabStop = False
        '
        'TypTextBox
        '
        Me.TypTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "Typ", True))
        resources.ApplyResources(Me.TypTextBox, "TypTextBox")
        Me.TypTextBox.Name = "TypTextBox"
        Me.TypTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.TypTextBox, CType(resources.GetObject("TypTextBox.ShowHelp"), Boolean))
        Me.TypTextBox.TabStop = False
        '
        'LizenzTextBox
        '
        Me.LizenzTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LizenzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "Lizenz", True))
        resources.ApplyResources(Me.LizenzTextBox, "LizenzTextBox")
        Me.LizenzTextBox.Name = "LizenzTextBox"
        Me.LizenzTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.LizenzTextBox, CType(resources.GetObject("LizenzTextBox.ShowHelp"), Boolean))
        '
        'VersionTextBox
        '
        Me.VersionTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "Version", True))
        resources.ApplyResources(Me.VersionTextBox, "VersionTextBox")
        Me.VersionTextBox.Name = "VersionTextBox"
        Me.VersionTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.VersionTextBox, CType(resources.GetObject("VersionTextBox.ShowHelp"), Boolean))
        Me.VersionTextBox.TabStop = False
        '
        'COMTextBox
        '
        Me.COMTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeräteBindingSource, "COM", True))
        resources.ApplyResources(Me.COMTextBox, "COMTextBox")
        Me.COMTextBox.Name = "COMTextBox"
        Me.COMTextBox.ReadOnly = True
        Me.hpMain.SetShowHelp(Me.COMTextBox, CType(resources.GetObject("COMTextBox.ShowHelp"), Boolean))
        Me.COMTextBox.TabStop = False
        '
        'GeräteBindingNavigator
        '
        Me.GeräteBindingNavigator.AddNewItem = Nothing
        Me.GeräteBindingNavigator.BindingSource = Me.GeräteBindingSource
        Me.GeräteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GeräteBindingNavigator.CountItemFormat = "/ {0}"
        Me.GeräteBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GeräteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.tsbtnRefresh, Me.ToolStripSeparator8, Me.ToolStripLabel1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel4, Me.GeräteBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.tsbtnDeleteDevice, Me.ToolStripSeparator6})
        resources.ApplyResources(Me.GeräteBindingNavigator, "GeräteBindingNavigator")
        Me.GeräteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GeräteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GeräteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GeräteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GeräteBindingNavigator.Name = "GeräteBindingNavigator"
        Me.GeräteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.hpMain.SetShowHelp(Me.GeräteBindingNavigator, CType(resources.GetObject("GeräteBindingNavigator.ShowHelp"), Boolean))
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.Delete
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'tsbtnRefresh
        '
        Me.tsbtnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnRefresh.Image = My.Resources.Resources.RefreshArrow_Blue_16x16
        resources.ApplyResources(Me.tsbtnRefresh, "tsbtnRefresh")
        Me.tsbtnRefresh.Name = "tsbtnRefresh"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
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
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        resources.ApplyResources(Me.ToolStripLabel4, "ToolStripLabel4")
        '
        'GeräteBindingNavigatorSaveItem
        '
        Me.GeräteBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.GeräteBindingNavigatorSaveItem, "GeräteBindingNavigatorSaveItem")
        Me.GeräteBindingNavigatorSaveItem.Name = "GeräteBindingNavigatorSaveItem"
        '
        'tsbtnDeleteDevice
        '
        Me.tsbtnDeleteDevice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnDeleteDevice.Image = My.Resources.Resources.Delete_black_32x32
        resources.ApplyResources(Me.tsbtnDeleteDevice, "tsbtnDeleteDevice")
        Me.tsbtnDeleteDevice.Name = "tsbtnDeleteDevice"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'dgvGeräte
        '
        Me.dgvGeräte.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvGeräte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.dgvGeräte, "dgvGeräte")
        Me.dgvGeräte.AutoGenerateColumns = False
        Me.dgvGeräte.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvGeräte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvGeräte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvGeräte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGeräte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.CalDate, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Manual, Me.Firmware})
        Me.dgvGeräte.DataSource = Me.GeräteBindingSource
        Me.dgvGeräte.MultiSelect = False
        Me.dgvGeräte.Name = "dgvGeräte"
        Me.dgvGeräte.ReadOnly = True
        Me.dgvGeräte.RowHeadersVisible = False
        Me.dgvGeräte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.hpMain.SetShowHelp(Me.dgvGeräte, CType(resources.GetObject("dgvGeräte.ShowHelp"), Boolean))
        Me.ttMain.SetToolTip(Me.dgvGeräte, resources.GetString("dgvGeräte.ToolTip"))
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Nr"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn1.Frozen = True
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Typ"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn2.Frozen = True
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Seriennummer"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn4.DividerWidth = 2
        Me.DataGridViewTextBoxColumn4.Frozen = True
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'CalDate
        '
        Me.CalDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CalDate.DataPropertyName = "CalDate"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "Y"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.CalDate.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.CalDate, "CalDate")
        Me.CalDate.Name = "CalDate"
        Me.CalDate.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Version"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 7
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Bemerkungen"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "COM"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Lizenz"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Manual
        '
        resources.ApplyResources(Me.Manual, "Manual")
        Me.Manual.Name = "Manual"
        Me.Manual.ReadOnly = True
        Me.Manual.Text = "Open"
        Me.Manual.UseColumnTextForButtonValue = True
        '
        'Firmware
        '
        resources.ApplyResources(Me.Firmware, "Firmware")
        Me.Firmware.Name = "Firmware"
        Me.Firmware.ReadOnly = True
        Me.Firmware.Text = "Update"
        Me.Firmware.UseColumnTextForButtonValue = True
        '
        'tpProjects
        '
        Me.tpProjects.Controls.Add(Me.scProjekte)
        Me.tpProjects.Controls.Add(Me.MessprojekteBindingNavigator)
        resources.ApplyResources(Me.tpProjects, "tpProjects")
        Me.tpProjects.Name = "tpProjects"
        Me.hpMain.SetShowHelp(Me.tpProjects, CType(resources.GetObject("tpProjects.ShowHelp"), Boolean))
        Me.tpProjects.UseVisualStyleBackColor = True
        '
        'MessprojekteBindingNavigator
        '
        Me.MessprojekteBindingNavigator.AddNewItem = Me.MessprojekteAddNew
        Me.MessprojekteBindingNavigator.BindingSource = Me.ProjekteBindingSource
        Me.MessprojekteBindingNavigator.CountItem = Me.MessprojekteCountItem
        Me.MessprojekteBindingNavigator.CountItemFormat = "/ {0}"
        Me.MessprojekteBindingNavigator.DeleteItem = Me.MessprojekteDelete
        Me.MessprojekteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.MessprojekteMoveFirst, Me.MessprojekteMovePrevious, Me.BindingNavigatorSeparator12, Me.MessprojektePositionItem, Me.MessprojekteCountItem, Me.BindingNavigatorSeparator13, Me.MessprojekteMoveNext, Me.MessprojekteMoveLast, Me.BindingNavigatorSeparator14, Me.ToolStripLabel9, Me.MessprojekteAddNew, Me.MessprojekteSpeichern, Me.MessprojekteDelete, Me.tsbtnDeleteMessprojekt, Me.ToolStripSeparator11})
        resources.ApplyResources(Me.MessprojekteBindingNavigator, "MessprojekteBindingNavigator")
        Me.MessprojekteBindingNavigator.MoveFirstItem = Me.MessprojekteMoveFirst
        Me.MessprojekteBindingNavigator.MoveLastItem = Me.MessprojekteMoveLast
        Me.MessprojekteBindingNavigator.MoveNextItem = Me.MessprojekteMoveNext
        Me.MessprojekteBindingNavigator.MovePreviousItem = Me.MessprojekteMovePrevious
        Me.MessprojekteBindingNavigator.Name = "MessprojekteBindingNavigator"
        Me.MessprojekteBindingNavigator.PositionItem = Me.MessprojektePositionItem
        Me.hpMain.SetShowHelp(Me.MessprojekteBindingNavigator, CType(resources.GetObject("MessprojekteBindingNavigator.ShowHelp"), Boolean))
        '
        'MessprojekteAddNew
        '
        Me.MessprojekteAddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessprojekteAddNew, "MessprojekteAddNew")
        Me.MessprojekteAddNew.Name = "MessprojekteAddNew"
        '
        'MessprojekteCountItem
        '
        Me.MessprojekteCountItem.Name = "MessprojekteCountItem"
        resources.ApplyResources(Me.MessprojekteCountItem, "MessprojekteCountItem")
        '
        'MessprojekteDelete
        '
        Me.MessprojekteDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MessprojekteDelete.Image = My.Resources.Resources.Delete
        Me.MessprojekteDelete.Name = "MessprojekteDelete"
        resources.ApplyResources(Me.MessprojekteDelete, "MessprojekteDelete")
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        resources.ApplyResources(Me.ToolStripLabel6, "ToolStripLabel6")
        '
        'MessprojekteMoveFirst
        '
        Me.MessprojekteMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessprojekteMoveFirst, "MessprojekteMoveFirst")
        Me.MessprojekteMoveFirst.Name = "MessprojekteMoveFirst"
        '
        'MessprojekteMovePrevious
        '
        Me.MessprojekteMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessprojekteMovePrevious, "MessprojekteMovePrevious")
        Me.MessprojekteMovePrevious.Name = "MessprojekteMovePrevious"
        '
        'BindingNavigatorSeparator12
        '
        Me.BindingNavigatorSeparator12.Name = "BindingNavigatorSeparator12"
        resources.ApplyResources(Me.BindingNavigatorSeparator12, "BindingNavigatorSeparator12")
        '
        'MessprojektePositionItem
        '
        resources.ApplyResources(Me.MessprojektePositionItem, "MessprojektePositionItem")
        Me.MessprojektePositionItem.Name = "MessprojektePositionItem"
        '
        'BindingNavigatorSeparator13
        '
        Me.BindingNavigatorSeparator13.Name = "BindingNavigatorSeparator13"
        resources.ApplyResources(Me.BindingNavigatorSeparator13, "BindingNavigatorSeparator13")
        '
        'MessprojekteMoveNext
        '
        Me.MessprojekteMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessprojekteMoveNext, "MessprojekteMoveNext")
        Me.MessprojekteMoveNext.Name = "MessprojekteMoveNext"
        '
        'MessprojekteMoveLast
        '
        Me.MessprojekteMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessprojekteMoveLast, "MessprojekteMoveLast")
        Me.MessprojekteMoveLast.Name = "MessprojekteMoveLast"
        '
        'BindingNavigatorSeparator14
        '
        Me.BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14"
        resources.ApplyResources(Me.BindingNavigatorSeparator14, "BindingNavigatorSeparator14")
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        resources.ApplyResources(Me.ToolStripLabel9, "ToolStripLabel9")
        '
        'MessprojekteSpeichern
        '
        Me.MessprojekteSpeichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessprojekteSpeichern, "MessprojekteSpeichern")
        Me.MessprojekteSpeichern.Name = "MessprojekteSpeichern"
        '
        'tsbtnDeleteMessprojekt
        '
        Me.tsbtnDeleteMessprojekt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnDeleteMessprojekt.Image = My.Resources.Resources.Delete_black_32x32
        resources.ApplyResources(Me.tsbtnDeleteMessprojekt, "tsbtnDeleteMessprojekt")
        Me.tsbtnDeleteMessprojekt.Name = "tsbtnDeleteMessprojekt"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'tpMessort
        '
        resources.ApplyResources(Me.tpMessort, "tpMessort")
        Me.tpMessort.Controls.Add(Me.MessorteBindingNavigator)
        Me.tpMessort.Controls.Add(Me.scMessorte)
        Me.tpMessort.Name = "tpMessort"
        Me.hpMain.SetShowHelp(Me.tpMessort, CType(resources.GetObject("tpMessort.ShowHelp"), Boolean))
        Me.tpMessort.UseVisualStyleBackColor = True
        '
        'MessorteBindingNavigator
        '
        Me.MessorteBindingNavigator.AddNewItem = Me.MessorteAddNewItem
        Me.MessorteBindingNavigator.BindingSource = Me.MessorteBindingSource
        Me.MessorteBindingNavigator.CountItem = Me.MessorteCountItem
        Me.MessorteBindingNavigator.CountItemFormat = "/ {0}"
        Me.MessorteBindingNavigator.DeleteItem = Me.MessorteDeleteItem
        Me.MessorteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.MessorteMoveFirst, Me.MessorteMovePrevious, Me.BindingNavigatorSeparator3, Me.MessortePositionItem, Me.MessorteCountItem, Me.BindingNavigatorSeparator4, Me.MessorteMoveNext, Me.MessorteMoveLast, Me.BindingNavigatorSeparator5, Me.ToolStripLabel5, Me.MessorteAddNewItem, Me.MessorteSpeichern, Me.MessorteDeleteItem, Me.tsbtnDeleteMessort, Me.ToolStripSeparator9})
        resources.ApplyResources(Me.MessorteBindingNavigator, "MessorteBindingNavigator")
        Me.MessorteBindingNavigator.MoveFirstItem = Me.MessorteMoveFirst
        Me.MessorteBindingNavigator.MoveLastItem = Me.MessorteMoveLast
        Me.MessorteBindingNavigator.MoveNextItem = Me.MessorteMoveNext
        Me.MessorteBindingNavigator.MovePreviousItem = Me.MessorteMovePrevious
        Me.MessorteBindingNavigator.Name = "MessorteBindingNavigator"
        Me.MessorteBindingNavigator.PositionItem = Me.MessortePositionItem
        Me.hpMain.SetShowHelp(Me.MessorteBindingNavigator, CType(resources.GetObject("MessorteBindingNavigator.ShowHelp"), Boolean))
        '
        'MessorteAddNewItem
        '
        Me.MessorteAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessorteAddNewItem, "MessorteAddNewItem")
        Me.MessorteAddNewItem.Name = "MessorteAddNewItem"
        '
        'MessorteCountItem
        '
        Me.MessorteCountItem.Name = "MessorteCountItem"
        resources.ApplyResources(Me.MessorteCountItem, "MessorteCountItem")
        '
        'MessorteDeleteItem
        '
        Me.MessorteDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MessorteDeleteItem.Image = My.Resources.Resources.Delete
        Me.MessorteDeleteItem.Name = "MessorteDeleteItem"
        resources.ApplyResources(Me.MessorteDeleteItem, "MessorteDeleteItem")
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        resources.ApplyResources(Me.ToolStripLabel3, "ToolStripLabel3")
        '
        'MessorteMoveFirst
        '
        Me.MessorteMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessorteMoveFirst, "MessorteMoveFirst")
        Me.MessorteMoveFirst.Name = "MessorteMoveFirst"
        '
        'MessorteMovePrevious
        '
        Me.MessorteMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessorteMovePrevious, "MessorteMovePrevious")
        Me.MessorteMovePrevious.Name = "MessorteMovePrevious"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        '
        'MessortePositionItem
        '
        resources.ApplyResources(Me.MessortePositionItem, "MessortePositionItem")
        Me.MessortePositionItem.Name = "MessortePositionItem"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        '
        'MessorteMoveNext
        '
        Me.MessorteMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessorteMoveNext, "MessorteMoveNext")
        Me.MessorteMoveNext.Name = "MessorteMoveNext"
        '
        'MessorteMoveLast
        '
        Me.MessorteMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessorteMoveLast, "MessorteMoveLast")
        Me.MessorteMoveLast.Name = "MessorteMoveLast"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        resources.ApplyResources(Me.ToolStripLabel5, "ToolStripLabel5")
        '
        'MessorteSpeichern
        '
        Me.MessorteSpeichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessorteSpeichern, "MessorteSpeichern")
        Me.MessorteSpeichern.Name = "MessorteSpeichern"
        '
        'tsbtnDeleteMessort
        '
        Me.tsbtnDeleteMessort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnDeleteMessort.Image = My.Resources.Resources.Delete_black_32x32
        resources.ApplyResources(Me.tsbtnDeleteMessort, "tsbtnDeleteMessort")
        Me.tsbtnDeleteMessort.Name = "tsbtnDeleteMessort"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'tpMesspunkte
        '
        resources.ApplyResources(Me.tpMesspunkte, "tpMesspunkte")
        Me.tpMesspunkte.Controls.Add(Me.MessstellenBindingNavigator)
        Me.tpMesspunkte.Controls.Add(Me.scMesspunkte)
        Me.tpMesspunkte.Name = "tpMesspunkte"
        Me.hpMain.SetShowHelp(Me.tpMesspunkte, CType(resources.GetObject("tpMesspunkte.ShowHelp"), Boolean))
        Me.tpMesspunkte.UseVisualStyleBackColor = True
        '
        'MessstellenBindingNavigator
        '
        Me.MessstellenBindingNavigator.AddNewItem = Nothing
        Me.MessstellenBindingNavigator.BindingSource = Me.MesstellenBindingSource
        Me.MessstellenBindingNavigator.CountItem = Me.MessstellenCountItem
        Me.MessstellenBindingNavigator.CountItemFormat = "/ {0}"
        Me.MessstellenBindingNavigator.DeleteItem = Me.MessstellenDeleteItem
        Me.MessstellenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel7, Me.MessstellenMoveFirst, Me.MessstellenMovePrevious, Me.BindingNavigatorSeparator6, Me.MessstellenPositionItem, Me.MessstellenCountItem, Me.BindingNavigatorSeparator7, Me.MessstellenMoveNext, Me.MessstellenMoveLast, Me.BindingNavigatorSeparator8, Me.ToolStripLabel8, Me.MessstellenSpeichern, Me.MessstellenDeleteItem, Me.tsbtnDeleteMesstelle, Me.toolStripSeparator7})
        resources.ApplyResources(Me.MessstellenBindingNavigator, "MessstellenBindingNavigator")
        Me.MessstellenBindingNavigator.MoveFirstItem = Me.MessstellenMoveFirst
        Me.MessstellenBindingNavigator.MoveLastItem = Me.MessstellenMoveLast
        Me.MessstellenBindingNavigator.MoveNextItem = Me.MessstellenMoveNext
        Me.MessstellenBindingNavigator.MovePreviousItem = Me.MessstellenMovePrevious
        Me.MessstellenBindingNavigator.Name = "MessstellenBindingNavigator"
        Me.MessstellenBindingNavigator.PositionItem = Me.MessstellenPositionItem
        Me.hpMain.SetShowHelp(Me.MessstellenBindingNavigator, CType(resources.GetObject("MessstellenBindingNavigator.ShowHelp"), Boolean))
        '
        'MessstellenCountItem
        '
        Me.MessstellenCountItem.Name = "MessstellenCountItem"
        resources.ApplyResources(Me.MessstellenCountItem, "MessstellenCountItem")
        '
        'MessstellenDeleteItem
        '
        Me.MessstellenDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MessstellenDeleteItem.Image = My.Resources.Resources.Delete
        Me.MessstellenDeleteItem.Name = "MessstellenDeleteItem"
        resources.ApplyResources(Me.MessstellenDeleteItem, "MessstellenDeleteItem")
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        resources.ApplyResources(Me.ToolStripLabel7, "ToolStripLabel7")
        '
        'MessstellenMoveFirst
        '
        Me.MessstellenMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessstellenMoveFirst, "MessstellenMoveFirst")
        Me.MessstellenMoveFirst.Name = "MessstellenMoveFirst"
        '
        'MessstellenMovePrevious
        '
        Me.MessstellenMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessstellenMovePrevious, "MessstellenMovePrevious")
        Me.MessstellenMovePrevious.Name = "MessstellenMovePrevious"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        resources.ApplyResources(Me.BindingNavigatorSeparator6, "BindingNavigatorSeparator6")
        '
        'MessstellenPositionItem
        '
        resources.ApplyResources(Me.MessstellenPositionItem, "MessstellenPositionItem")
        Me.MessstellenPositionItem.Name = "MessstellenPositionItem"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        resources.ApplyResources(Me.BindingNavigatorSeparator7, "BindingNavigatorSeparator7")
        '
        'MessstellenMoveNext
        '
        Me.MessstellenMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessstellenMoveNext, "MessstellenMoveNext")
        Me.MessstellenMoveNext.Name = "MessstellenMoveNext"
        '
        'MessstellenMoveLast
        '
        Me.MessstellenMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessstellenMoveLast, "MessstellenMoveLast")
        Me.MessstellenMoveLast.Name = "MessstellenMoveLast"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        resources.ApplyResources(Me.BindingNavigatorSeparator8, "BindingNavigatorSeparator8")
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        resources.ApplyResources(Me.ToolStripLabel8, "ToolStripLabel8")
        '
        'MessstellenSpeichern
        '
        Me.MessstellenSpeichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MessstellenSpeichern, "MessstellenSpeichern")
        Me.MessstellenSpeichern.Name = "MessstellenSpeichern"
        '
        'tsbtnDeleteMesstelle
        '
        Me.tsbtnDeleteMesstelle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnDeleteMesstelle.Image = My.Resources.Resources.Delete_black_32x32
        resources.ApplyResources(Me.tsbtnDeleteMesstelle, "tsbtnDeleteMesstelle")
        Me.tsbtnDeleteMesstelle.Name = "tsbtnDeleteMesstelle"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        resources.ApplyResources(Me.toolStripSeparator7, "toolStripSeparator7")
        '
        'tpMesswerte
        '
        resources.ApplyResources(Me.tpMesswerte, "tpMesswerte")
        Me.tpMesswerte.Controls.Add(Me.MesswerteBindingNavigator)
        Me.tpMesswerte.Controls.Add(Me.dgvMesswerte)
        Me.tpMesswerte.Name = "tpMesswerte"
        Me.hpMain.SetShowHelp(Me.tpMesswerte, CType(resources.GetObject("tpMesswerte.ShowHelp"), Boolean))
        Me.tpMesswerte.UseVisualStyleBackColor = True
        '
        'MesswerteBindingNavigator
        '
        Me.MesswerteBindingNavigator.AddNewItem = Nothing
        Me.MesswerteBindingNavigator.BindingSource = Me.MesswerteBindingSource
        Me.MesswerteBindingNavigator.CountItem = Me.MesswerteCountItem
        Me.MesswerteBindingNavigator.CountItemFormat = "/ {0}"
        Me.MesswerteBindingNavigator.DeleteItem = Me.MesswerteDeleteItem
        Me.MesswerteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel10, Me.MesswerteMoveFirst, Me.MesswerteMovePrevious, Me.BindingNavigatorSeparator9, Me.MesswertePositionItem, Me.MesswerteCountItem, Me.BindingNavigatorSeparator10, Me.MesswerteMoveNext, Me.MesswerteMoveLast, Me.BindingNavigatorSeparator11, Me.ToolStripLabel11, Me.MesswerteSpeichern, Me.MesswerteDeleteItem, Me.tsbMesswerteLöschen, Me.ToolStripSeparator3})
        resources.ApplyResources(Me.MesswerteBindingNavigator, "MesswerteBindingNavigator")
        Me.MesswerteBindingNavigator.MoveFirstItem = Me.MesswerteMoveFirst
        Me.MesswerteBindingNavigator.MoveLastItem = Me.MesswerteMoveLast
        Me.MesswerteBindingNavigator.MoveNextItem = Me.MesswerteMoveNext
        Me.MesswerteBindingNavigator.MovePreviousItem = Me.MesswerteMovePrevious
        Me.MesswerteBindingNavigator.Name = "MesswerteBindingNavigator"
        Me.MesswerteBindingNavigator.PositionItem = Me.MesswertePositionItem
        Me.hpMain.SetShowHelp(Me.MesswerteBindingNavigator, CType(resources.GetObject("MesswerteBindingNavigator.ShowHelp"), Boolean))
        '
        'MesswerteBindingSource
        '
        Me.MesswerteBindingSource.DataMember = "Messwerte"
        Me.MesswerteBindingSource.DataSource = Me.VM2XDataSet
        '
        'MesswerteCountItem
        '
        Me.MesswerteCountItem.Name = "MesswerteCountItem"
        resources.ApplyResources(Me.MesswerteCountItem, "MesswerteCountItem")
        '
        'MesswerteDeleteItem
        '
        Me.MesswerteDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MesswerteDeleteItem.Image = My.Resources.Resources.Delete
        Me.MesswerteDeleteItem.Name = "MesswerteDeleteItem"
        resources.ApplyResources(Me.MesswerteDeleteItem, "MesswerteDeleteItem")
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        resources.ApplyResources(Me.ToolStripLabel10, "ToolStripLabel10")
        '
        'MesswerteMoveFirst
        '
        Me.MesswerteMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MesswerteMoveFirst, "MesswerteMoveFirst")
        Me.MesswerteMoveFirst.Name = "MesswerteMoveFirst"
        '
        'MesswerteMovePrevious
        '
        Me.MesswerteMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MesswerteMovePrevious, "MesswerteMovePrevious")
        Me.MesswerteMovePrevious.Name = "MesswerteMovePrevious"
        '
        'BindingNavigatorSeparator9
        '
        Me.BindingNavigatorSeparator9.Name = "BindingNavigatorSeparator9"
        resources.ApplyResources(Me.BindingNavigatorSeparator9, "BindingNavigatorSeparator9")
        '
        'MesswertePositionItem
        '
        resources.ApplyResources(Me.MesswertePositionItem, "MesswertePositionItem")
        Me.MesswertePositionItem.Name = "MesswertePositionItem"
        '
        'BindingNavigatorSeparator10
        '
        Me.BindingNavigatorSeparator10.Name = "BindingNavigatorSeparator10"
        resources.ApplyResources(Me.BindingNavigatorSeparator10, "BindingNavigatorSeparator10")
        '
        'MesswerteMoveNext
        '
        Me.MesswerteMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MesswerteMoveNext, "MesswerteMoveNext")
        Me.MesswerteMoveNext.Name = "MesswerteMoveNext"
        '
        'MesswerteMoveLast
        '
        Me.MesswerteMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MesswerteMoveLast, "MesswerteMoveLast")
        Me.MesswerteMoveLast.Name = "MesswerteMoveLast"
        '
        'BindingNavigatorSeparator11
        '
        Me.BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11"
        resources.ApplyResources(Me.BindingNavigatorSeparator11, "BindingNavigatorSeparator11")
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        resources.ApplyResources(Me.ToolStripLabel11, "ToolStripLabel11")
        '
        'MesswerteSpeichern
        '
        Me.MesswerteSpeichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.MesswerteSpeichern, "MesswerteSpeichern")
        Me.MesswerteSpeichern.Name = "MesswerteSpeichern"
        '
        'tsbMesswerteLöschen
        '
        Me.tsbMesswerteLöschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbMesswerteLöschen.Image = My.Resources.Resources.Delete_black_32x32
        resources.ApplyResources(Me.tsbMesswerteLöschen, "tsbMesswerteLöschen")
        Me.tsbMesswerteLöschen.Name = "tsbMesswerteLöschen"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'dgvMesswerte
        '
        Me.dgvMesswerte.AllowUserToAddRows = False
        Me.dgvMesswerte.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvMesswerte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.dgvMesswerte, "dgvMesswerte")
        Me.dgvMesswerte.AutoGenerateColumns = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMesswerte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvMesswerte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMesswerte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.dgvMesswerte.DataSource = Me.MesswerteBindingSource
        Me.dgvMesswerte.Name = "dgvMesswerte"
        Me.dgvMesswerte.RowHeadersVisible = False
        Me.dgvMesswerte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.hpMain.SetShowHelp(Me.dgvMesswerte, CType(resources.GetObject("dgvMesswerte.ShowHelp"), Boolean))
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "lfdNr"
        Me.DataGridViewTextBoxColumn36.Frozen = True
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Messstelle"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn24.DividerWidth = 2
        Me.DataGridViewTextBoxColumn24.Frozen = True
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Bezeichnung_1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Bezeichnung_2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Datum"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Effektivwert"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Spitzenwert"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Einheit"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Hochpass"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Tiefpass"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "BasisKt"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn1, "DataGridViewCheckBoxColumn1")
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Notiz"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.MaxInputLength = 55
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Gerät"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Gerätenummer"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.toolStripSeparator, Me.SpeichernToolStripMenuItem, Me.SpeichernunterToolStripMenuItem, Me.toolStripSeparator1, Me.DruckenToolStripMenuItem, Me.SeitenansichtToolStripMenuItem, Me.toolStripSeparator2, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        resources.ApplyResources(Me.DateiToolStripMenuItem, "DateiToolStripMenuItem")
        '
        'NeuToolStripMenuItem
        '
        resources.ApplyResources(Me.NeuToolStripMenuItem, "NeuToolStripMenuItem")
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        '
        'ÖffnenToolStripMenuItem
        '
        resources.ApplyResources(Me.ÖffnenToolStripMenuItem, "ÖffnenToolStripMenuItem")
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        resources.ApplyResources(Me.toolStripSeparator, "toolStripSeparator")
        '
        'SpeichernToolStripMenuItem
        '
        resources.ApplyResources(Me.SpeichernToolStripMenuItem, "SpeichernToolStripMenuItem")
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        '
        'SpeichernunterToolStripMenuItem
        '
        Me.SpeichernunterToolStripMenuItem.Name = "SpeichernunterToolStripMenuItem"
        resources.ApplyResources(Me.SpeichernunterToolStripMenuItem, "SpeichernunterToolStripMenuItem")
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        resources.ApplyResources(Me.toolStripSeparator1, "toolStripSeparator1")
        '
        'DruckenToolStripMenuItem
        '
        resources.ApplyResources(Me.DruckenToolStripMenuItem, "DruckenToolStripMenuItem")
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"

    End Sub

#End Region

End Class

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows Form-Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'Ressourcen aus frmMain einpflegen
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'SeitenansichtToolStripMenuItem
        '
        resources.ApplyResources(Me.SeitenansichtToolStripMenuItem, "SeitenansichtToolStripMenuItem")
        Me.SeitenansichtToolStripMenuItem.Name = "SeitenansichtToolStripMenuItem"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        resources.ApplyResources(Me.toolStripSeparator2, "toolStripSeparator2")
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        resources.ApplyResources(Me.BeendenToolStripMenuItem, "BeendenToolStripMenuItem")
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSendVMiD, Me.CreateReportsToolStripMenuItem, Me.ExportDataToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        '
        'tsmiSendVMiD
        '
        Me.tsmiSendVMiD.Name = "tsmiSendVMiD"
        resources.ApplyResources(Me.tsmiSendVMiD, "tsmiSendVMiD")
        '
        'CreateReportsToolStripMenuItem
        '
        Me.CreateReportsToolStripMenuItem.Name = "CreateReportsToolStripMenuItem"
        resources.ApplyResources(Me.CreateReportsToolStripMenuItem, "CreateReportsToolStripMenuItem")
        '
        'ExportDataToolStripMenuItem
        '
        Me.ExportDataToolStripMenuItem.Name = "ExportDataToolStripMenuItem"
        resources.ApplyResources(Me.ExportDataToolStripMenuItem, "ExportDataToolStripMenuItem")
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiEinstellungen, Me.SampleToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        resources.ApplyResources(Me.ExtrasToolStripMenuItem, "ExtrasToolStripMenuItem")
        '
        'tsmiEinstellungen
        '
        Me.tsmiEinstellungen.Name = "tsmiEinstellungen"
        resources.ApplyResources(Me.tsmiEinstellungen, "tsmiEinstellungen")
        '
        'SampleToolStripMenuItem
        '
        Me.SampleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCreateRecordSample, Me.tsmiDeleteRecordSample})
        Me.SampleToolStripMenuItem.Name = "SampleToolStripMenuItem"
        resources.ApplyResources(Me.SampleToolStripMenuItem, "SampleToolStripMenuItem")
        '
        'tsmiCreateRecordSample
        '
        Me.tsmiCreateRecordSample.Name = "tsmiCreateRecordSample"
        resources.ApplyResources(Me.tsmiCreateRecordSample, "tsmiCreateRecordSample")
        '
        'tsmiDeleteRecordSample
        '
        Me.tsmiDeleteRecordSample.Name = "tsmiDeleteRecordSample"
        resources.ApplyResources(Me.tsmiDeleteRecordSample, "tsmiDeleteRecordSample")
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.toolStripSeparator5, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        resources.ApplyResources(Me.HilfeToolStripMenuItem, "HilfeToolStripMenuItem")
        '
        'InhaltToolStripMenuItem
        '
        Me.InhaltToolStripMenuItem.Name = "InhaltToolStripMenuItem"
        resources.ApplyResources(Me.InhaltToolStripMenuItem, "InhaltToolStripMenuItem")
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        resources.ApplyResources(Me.toolStripSeparator5, "toolStripSeparator5")
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        resources.ApplyResources(Me.InfoToolStripMenuItem, "InfoToolStripMenuItem")
        '
        'epMain
        '
        Me.epMain.ContainerControl = Me
        '
        'msMAIN
        '
        resources.ApplyResources(Me.msMAIN, "msMAIN")
        Me.msMAIN.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem1, Me.ExtrasToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.msMAIN.Name = "msMAIN"
        Me.hpMain.SetShowHelp(Me.msMAIN, CType(resources.GetObject("msMAIN.ShowHelp"), Boolean))
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'ExitToolStripMenuItem
        '
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetDataFromVM2xToolStripMenuItem, Me.SendDataToVM2xToolStripMenuItem, Me.CreateReportsToolStripMenuItem1, Me.ExportDataToolStripMenuItem1, Me.CreateAVirtualVMiDToolStripMenuItem})
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        resources.ApplyResources(Me.ToolsToolStripMenuItem1, "ToolsToolStripMenuItem1")
        '
        'GetDataFromVM2xToolStripMenuItem
        '
        Me.GetDataFromVM2xToolStripMenuItem.Image = My.Resources.Resources.RefreshArrow_Blue_16x16
        Me.GetDataFromVM2xToolStripMenuItem.Name = "GetDataFromVM2xToolStripMenuItem"
        resources.ApplyResources(Me.GetDataFromVM2xToolStripMenuItem, "GetDataFromVM2xToolStripMenuItem")
        '
        'SendDataToVM2xToolStripMenuItem
        '
        resources.ApplyResources(Me.SendDataToVM2xToolStripMenuItem, "SendDataToVM2xToolStripMenuItem")
        Me.SendDataToVM2xToolStripMenuItem.Name = "SendDataToVM2xToolStripMenuItem"
        '
        'CreateReportsToolStripMenuItem1
        '
        resources.ApplyResources(Me.CreateReportsToolStripMenuItem1, "CreateReportsToolStripMenuItem1")
        Me.CreateReportsToolStripMenuItem1.Name = "CreateReportsToolStripMenuItem1"
        '
        'ExportDataToolStripMenuItem1
        '
        resources.ApplyResources(Me.ExportDataToolStripMenuItem1, "ExportDataToolStripMenuItem1")
        Me.ExportDataToolStripMenuItem1.Name = "ExportDataToolStripMenuItem1"
        '
        'CreateAVirtualVMiDToolStripMenuItem
        '
        resources.ApplyResources(Me.CreateAVirtualVMiDToolStripMenuItem, "CreateAVirtualVMiDToolStripMenuItem")
        Me.CreateAVirtualVMiDToolStripMenuItem.Name = "CreateAVirtualVMiDToolStripMenuItem"
        '
        'ExtrasToolStripMenuItem1
        '
        Me.ExtrasToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateToolStripMenuItem, Me.OpenProgramFileFolderToolStripMenuItem, Me.RecordSampleToolStripMenuItem})
        Me.ExtrasToolStripMenuItem1.Name = "ExtrasToolStripMenuItem1"
        resources.ApplyResources(Me.ExtrasToolStripMenuItem1, "ExtrasToolStripMenuItem1")
        '
        'CreateToolStripMenuItem
        '
        Me.CreateToolStripMenuItem.Image = My.Resources.Resources.settings_16
        Me.CreateToolStripMenuItem.Name = "CreateToolStripMenuItem"
        resources.ApplyResources(Me.CreateToolStripMenuItem, "CreateToolStripMenuItem")
        '
        'OpenProgramFileFolderToolStripMenuItem
        '
        Me.OpenProgramFileFolderToolStripMenuItem.Image = My.Resources.Resources.FolderOpen_16x16_72
        Me.OpenProgramFileFolderToolStripMenuItem.Name = "OpenProgramFileFolderToolStripMenuItem"
        resources.ApplyResources(Me.OpenProgramFileFolderToolStripMenuItem, "OpenProgramFileFolderToolStripMenuItem")
        '
        'RecordSampleToolStripMenuItem
        '
        Me.RecordSampleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateToolStripMenuItem1, Me.DeleteToolStripMenuItem})
        Me.RecordSampleToolStripMenuItem.Name = "RecordSampleToolStripMenuItem"
        resources.ApplyResources(Me.RecordSampleToolStripMenuItem, "RecordSampleToolStripMenuItem")
        '
        'CreateToolStripMenuItem1
        '
        Me.CreateToolStripMenuItem1.Image = My.Resources.Resources.Edit_16x16_72
        Me.CreateToolStripMenuItem1.Name = "CreateToolStripMenuItem1"
        resources.ApplyResources(Me.CreateToolStripMenuItem1, "CreateToolStripMenuItem1")
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = My.Resources.Resources.delete_12x12
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        resources.ApplyResources(Me.DeleteToolStripMenuItem, "DeleteToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.SendSupportRequestToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Image = My.Resources.Resources.AllAnnotations_Help
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Image = My.Resources.Resources.AllAnnotations_Help
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'SendSupportRequestToolStripMenuItem
        '
        Me.SendSupportRequestToolStripMenuItem.Image = My.Resources.Resources.EnvelopeHS
        Me.SendSupportRequestToolStripMenuItem.Name = "SendSupportRequestToolStripMenuItem"
        resources.ApplyResources(Me.SendSupportRequestToolStripMenuItem, "SendSupportRequestToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.AllAnnotations_Info
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'ttMain
        '
        Me.ttMain.AutomaticDelay = 400
        Me.ttMain.IsBalloon = True
        '
        'fbdMain
        '
        resources.ApplyResources(Me.fbdMain, "fbdMain")
        '
        'GeräteTableAdapter
        '
        Me.GeräteTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AchslagenTableAdapter = Me.AchslagenTableAdapter
        Me.TableAdapterManager.AntriebsartenTableAdapter = Me.AntriebsartenTableAdapter
        Me.TableAdapterManager.AntriebskonfigurationTableAdapter = Me.AntriebskonfigurationTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GeräteTableAdapter = Me.GeräteTableAdapter
        Me.TableAdapterManager.MaschinenartenTableAdapter = Me.MaschinenartenTableAdapter
        Me.TableAdapterManager.MessmodiTableAdapter = Me.MessmodiTableAdapter
        Me.TableAdapterManager.MessorteTableAdapter = Me.MessorteTableAdapter
        Me.TableAdapterManager.MesstellenTableAdapter = Me.MesstellenTableAdapter
        Me.TableAdapterManager.MesswerteTableAdapter = Me.MesswerteTableAdapter
        Me.TableAdapterManager.ProjekteTableAdapter = Me.ProjekteTableAdapter
        Me.TableAdapterManager.UpdateOrder = VM2x_Measurement_Management.VM2XDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        '
        'AchslagenTableAdapter
        '
        Me.AchslagenTableAdapter.ClearBeforeFill = True
        '
        'AntriebsartenTableAdapter
        '
        Me.AntriebsartenTableAdapter.ClearBeforeFill = True
        '
        'AntriebskonfigurationTableAdapter
        '
        Me.AntriebskonfigurationTableAdapter.ClearBeforeFill = True
        '
        'MaschinenartenTableAdapter
        '
        Me.MaschinenartenTableAdapter.ClearBeforeFill = True
        '
        'MessmodiTableAdapter
        '
        Me.MessmodiTableAdapter.ClearBeforeFill = True
        '
        'MessorteTableAdapter
        '
        Me.MessorteTableAdapter.ClearBeforeFill = True
        '
        'MesstellenTableAdapter
        '
        Me.MesstellenTableAdapter.ClearBeforeFill = True
        '
        'MesswerteTableAdapter
        '
        Me.MesswerteTableAdapter.ClearBeforeFill = True
        '
        'ProjekteTableAdapter
        '
        Me.ProjekteTableAdapter.ClearBeforeFill = True
        '
        'MessmodiBindingSource
        '
        Me.MessmodiBindingSource.DataMember = "Messmodi"
        Me.MessmodiBindingSource.DataSource = Me.VM2XDataSet
        '
        'MaschinenartenBindingSource
        '
        Me.MaschinenartenBindingSource.DataMember = "Maschinenarten"
        Me.MaschinenartenBindingSource.DataSource = Me.VM2XDataSet
        '
        'AntriebsartenBindingSource
        '
        Me.AntriebsartenBindingSource.DataMember = "Antriebsarten"
        Me.AntriebsartenBindingSource.DataSource = Me.VM2XDataSet
        '
        'AntriebskonfigurationBindingSource
        '
        Me.AntriebskonfigurationBindingSource.DataMember = "Antriebskonfiguration"
        Me.AntriebskonfigurationBindingSource.DataSource = Me.VM2XDataSet
        '
        'AchslagenBindingSource
        '
        Me.AchslagenBindingSource.DataMember = "Achslagen"
        Me.AchslagenBindingSource.DataSource = Me.VM2XDataSet
        '
        'ofdFirmwarefile
        '
        Me.ofdFirmwarefile.FileName = "VM2x.hex"
        resources.ApplyResources(Me.ofdFirmwarefile, "ofdFirmwarefile")
        Me.ofdFirmwarefile.ReadOnlyChecked = True
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.scMain)
        Me.Controls.Add(Me.msMAIN)
        Me.MainMenuStrip = Me.msMAIN
        Me.Name = "frmMain"
        Me.hpMain.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.scMessorte.Panel1.ResumeLayout(False)
        Me.scMessorte.Panel2.ResumeLayout(False)
        Me.scMessorte.ResumeLayout(False)
        CType(Me.MessorteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VM2XDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMesssorteDetails.ResumeLayout(False)
        Me.gbMesssorteDetails.PerformLayout()
        Me.gbMeasuringSiteDINISO.ResumeLayout(False)
        Me.gbMeasuringSiteDINISO.PerformLayout()
        CType(Me.dgvMessort_Messstellen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessorteMesstellenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scProjekte.Panel1.ResumeLayout(False)
        Me.scProjekte.Panel2.ResumeLayout(False)
        Me.scProjekte.ResumeLayout(False)
        CType(Me.ProjekteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbProjektdetails.ResumeLayout(False)
        Me.gbProjektdetails.PerformLayout()
        CType(Me.dgvProjekte_Messorte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Projekte_MessorteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scMesspunkte.Panel1.ResumeLayout(False)
        Me.scMesspunkte.Panel2.ResumeLayout(False)
        Me.scMesspunkte.ResumeLayout(False)
        CType(Me.dgvMesstellen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMesstellen.ResumeLayout(False)
        CType(Me.MesstellenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMesspunkteDetails.ResumeLayout(False)
        Me.gbMesspunkteDetails.PerformLayout()
        Me.gbMeasuringPointDINISO.ResumeLayout(False)
        Me.gbMeasuringPointDINISO.PerformLayout()
        Me.cmsBauteilauswahl.ResumeLayout(False)
        CType(Me.dgvMessstellen_Messwerte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMesswerte_Messtellen.ResumeLayout(False)
        CType(Me.Messstellen_MesswerteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MesswerteChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scMain.Panel1.ResumeLayout(False)
        Me.scMain.Panel2.ResumeLayout(False)
        Me.scMain.ResumeLayout(False)
        Me.scSubMain.Panel1.ResumeLayout(False)
        Me.scSubMain.Panel2.ResumeLayout(False)
        Me.scSubMain.Panel2.PerformLayout()
        Me.scSubMain.ResumeLayout(False)
        Me.tcMain.ResumeLayout(False)
        Me.tpDevices.ResumeLayout(False)
        Me.tpDevices.PerformLayout()
        Me.gbGerätedetails.ResumeLayout(False)
        Me.gbGerätedetails.PerformLayout()
        CType(Me.GeräteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeräteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeräteBindingNavigator.ResumeLayout(False)
        Me.GeräteBindingNavigator.PerformLayout()
        CType(Me.dgvGeräte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpProjects.ResumeLayout(False)
        Me.tpProjects.PerformLayout()
        CType(Me.MessprojekteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessprojekteBindingNavigator.ResumeLayout(False)
        Me.MessprojekteBindingNavigator.PerformLayout()
        Me.tpMessort.ResumeLayout(False)
        Me.tpMessort.PerformLayout()
        CType(Me.MessorteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessorteBindingNavigator.ResumeLayout(False)
        Me.MessorteBindingNavigator.PerformLayout()
        Me.tpMesspunkte.ResumeLayout(False)
        Me.tpMesspunkte.PerformLayout()
        CType(Me.MessstellenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessstellenBindingNavigator.ResumeLayout(False)
        Me.MessstellenBindingNavigator.PerformLayout()
        Me.tpMesswerte.ResumeLayout(False)
        Me.tpMesswerte.PerformLayout()
        CType(Me.MesswerteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MesswerteBindingNavigator.ResumeLayout(False)
        Me.MesswerteBindingNavigator.PerformLayout()
        CType(Me.MesswerteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMesswerte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMAIN.ResumeLayout(False)
        Me.msMAIN.PerformLayout()
        CType(Me.MessmodiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaschinenartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntriebsartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AntriebskonfigurationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AchslagenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

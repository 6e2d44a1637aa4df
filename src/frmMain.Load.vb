' Loads the main form's data and UI. The typed dataset's tables are filled through their table
' adapters while a progress form advances, and empty lookup tables get default rows. Lookup combo
' boxes and grid columns are then bound to those tables, the tree view is built and re-expanded
' from saved settings, shared event handlers are attached to text boxes and menu items, and the
' icon and help file are chosen. Order matters: the lookup tables must be filled before
' FillComboBoxes binds to them. BindRelation, driven by the parent binding sources' ListChanged
' events, rebinds each child relation once its parent has rows.
Imports System.Reflection
Imports System.Threading
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Form Eventhandlers"

    ''' <summary>
    ''' Runs every step in sequence inside one Try, so a failure at any fill, cast or tree index
    ''' stops the remaining setup, but the form still opens.
    ''' </summary>
    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try


            'es besteht die Möglichkeit, die Tabelle Achsen außerhalb des Thread MainThread zu füllen, da diese bereits für die Treeview benötigt wird.
            AchslagenTableAdapter.Fill(Me.VM2XDataSet.Achslagen)

            ' Each AddWaitingPoint below adds 10 by default. There are ten calls, so the progress
            ' bar reaches 100 at the last one, just before the progress form is closed.
            Cursor = Cursors.WaitCursor
            frmProgress.Show()
            frmProgress.lblInfo.Text = My.Resources.strLoadTables

            ' Projekte is filled before FillComboBoxes, which binds cbxMessorte_ProjektNr to this
            ' table.
            ProjekteTableAdapter.Fill(Me.VM2XDataSet.Projekte)
            AddWaitingPoint()

            AntriebskonfigurationTableAdapter.Fill(Me.VM2XDataSet.Antriebskonfiguration)
            AddWaitingPoint()

            AntriebsartenTableAdapter.Fill(Me.VM2XDataSet.Antriebsarten)
            AddWaitingPoint()

            ' Fills the lookup tables and, where one is empty, inserts default rows into the
            ' database before the combo boxes bind to them.
            FillPresetTables()
            AddWaitingPoint()

            'Die Geraeteliste muss immer nachgeladen werden, damit z.B. bei Rueckgaengig machen von Aenderungen alle Daten stimmen
            GeräteTableAdapter.Fill(Me.VM2XDataSet.Geräte)
            AddWaitingPoint()

            MessorteTableAdapter.Fill(Me.VM2XDataSet.Messorte)
            AddWaitingPoint()

            MesstellenTableAdapter.Fill(Me.VM2XDataSet.Messtellen)
            AddWaitingPoint()

            MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
            AddWaitingPoint()

            ' With no measuring sites there is no current row for the site detail controls, so the
            ' whole group box is disabled.
            If Me.VM2XDataSet.Messorte.Rows.Count = 0 Then
                Me.gbMesssorteDetails.Enabled = False
            End If

            ' Sends any added, changed or deleted dataset rows to the database through the typed
            ' TableAdapterManager.
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

            epMain.Icon = My.Resources.Annotate_info

            ' Runs only after FillPresetTables, so every lookup list it binds already holds its
            ' rows.
            FillComboBoxes()
            AddWaitingPoint()

            FillTreeView()

            Dim strExpandedNodes As String

            ' Roots 0 to 3 hold devices, projects, sites and measuring points, each paired with
            ' its own saved setting string. The tree must have at least four roots, or the index
            ' throws and the Catch ends the load.
            strExpandedNodes = My.Settings.DeviceNodes
            ' BeginUpdate suppresses repainting while the four subtrees expand, and EndUpdate then
            ' redraws once.
            tvMain.BeginUpdate()
            'Alle zuletzt expandierte Geraetenodes expandieren
            For Each node As TreeNode In tvMain.Nodes(0).Nodes 'expandierte Geraeteanzeige beibehalten
                ExpandTreenodes(node, strExpandedNodes)
            Next

            strExpandedNodes = My.Settings.ProjectNodes
            'Alle Projektnode expandieren
            For Each node As TreeNode In tvMain.Nodes(1).Nodes 'expandierte Projektanzeige beibehalten
                ExpandTreenodes(node, strExpandedNodes)
            Next

            strExpandedNodes = My.Settings.SitesNodes
            'Alle Messortnode expandieren
            For Each node As TreeNode In tvMain.Nodes(2).Nodes 'expandierte Messortanzeige beibehalten
                ExpandTreenodes(node, strExpandedNodes)
            Next

            strExpandedNodes = My.Settings.PointNodes
            'Alle Messstellen expandieren
            For Each node As TreeNode In tvMain.Nodes(3).Nodes 'expandierte Messstellenanzeige beibehalten
                ExpandTreenodes(node, strExpandedNodes)
            Next

            tvMain.EndUpdate()
            AddWaitingPoint()

            ' The loop variable is typed ToolStripMenuItem, so any other kind of item in this
            ' menu, such as a separator, throws InvalidCastException.
            For Each item As ToolStripMenuItem In cmsBauteilauswahl.Items
                AddHandler item.Click, AddressOf cmsBauteilauswahlMenuItem_Click
            Next

            ' Selection is by name only. Every control in the group whose name contains "txt" must
            ' be a TextBox, or CType throws.
            For Each control As Control In gbProjektdetails.Controls
                If control.Name.Contains("txt") Then
                    With CType(control, TextBox)
                        AddHandler .Enter, AddressOf Textboxen_Enter
                        AddHandler .Leave, AddressOf ProjekteTextboxen_Leave
                        AddHandler .KeyUp, AddressOf txtProjekt_KeyUp
                    End With
                End If
            Next
            ShowNewRows(MessprojekteBindingNavigator, MessorteBindingNavigator)

            For Each control As Control In gbMesssorteDetails.Controls
                If control.Name.Contains("txt") Then
                    With CType(control, TextBox)
                        AddHandler .Enter, AddressOf Textboxen_Enter
                    End With
                End If
            Next

            For Each control As Control In gbMeasuringSiteDINISO.Controls
                If control.Name.Contains("TextBox") Then
                    With CType(control, TextBox)
                        AddHandler .Enter, AddressOf Textboxen_Enter
                    End With
                End If
            Next

            For Each control As Control In gbMesssorteDetails.Controls
                If control.Name.Contains("txt") Then
                    With CType(control, TextBox)
                        AddHandler .Enter, AddressOf Textboxen_Enter
                    End With
                End If
            Next

            ' Only text boxes whose names contain "txtZone" get the zone-limit handlers for
            ' typing, validation and leaving, plus the shared Enter handler.
            For Each control As Control In gbMesspunkteDetails.Controls
                If control.Name.Contains("txtZone") Then
                    With CType(control, TextBox)
                        AddHandler .Enter, AddressOf Textboxen_Enter
                        AddHandler .TextChanged, AddressOf txtZoneLimit_TextChanged
                        AddHandler .Validating, AddressOf txtZoneLimit_Validating
                        AddHandler .Leave, AddressOf txtZoneLimit_Leave
                        AddHandler .KeyUp, AddressOf txtZoneLimit_KeyUp
                    End With
                End If
            Next

            ' Every save-as entry shares tsmiSave_Click, which must tell them apart from the
            ' sender.
            For Each item As ToolStripMenuItem In tsmiSaveChartAs.DropDownItems
                AddHandler item.Click, AddressOf tsmiSave_Click
            Next
            ' The progress form closes here, after the last AddWaitingPoint; the remaining steps
            ' are quick UI settings.
            frmProgress.Close()

            ' The start date picker cannot go past the load time, and the end picker starts at it.
            dtpStart.MaxDate = Now
            dtpEnde.Value = Now
            Cursor = Cursors.Default

            ' With no company setting stored, the settings form opens non-modally and the load
            ' carries on.
            If My.Settings.Firma = "" Then frmSettings.Show()

            MesswerteChart.Legends(0).Title = My.Resources.strLegende
            MesswerteChart.ChartAreas(0).AxisX.Title = My.Resources.strZeitpunkt

            tvMain.Focus()


            ' The boolean setting chooses both the window icon and which help file, under the
            ' application directory, the help provider opens.
            Select Case My.Settings.MITEZAVersion
                Case False
                    Me.Icon = My.Resources.VM2xDisplay
                    hpMain.HelpNamespace = My.Application.Info.DirectoryPath & My.Resources.strHelpFile
                Case True
                    Me.Icon = My.Resources.MITEZA
                    hpMain.HelpNamespace = My.Application.Info.DirectoryPath & My.Resources.strHelpFileMITEZA
            End Select

        Catch ex As Exception
            ' Any exception above ends the load at that point. Steps after the failing one are not
            ' run; the progress form is closed and the cursor reset.
            frmProgress.Close()
            Cursor = Cursors.Default
            ' Shows only the exception's message, with the assembly name as the caption.
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Advances the progress bar by intProgress and forces a repaint. The ProgressBar setter throws
    ''' if Value would pass Maximum, so the number of calls times the step must stay within the
    ''' bar's range.
    ''' </summary>
    Private Sub AddWaitingPoint(Optional intProgress As Integer = 10)
        frmProgress.pbProgress.Value += intProgress
        frmProgress.pbProgress.Refresh()
        frmProgress.Focus()
        frmProgress.Refresh()
        ' Blocks the UI thread for 100 ms, so the ten calls in frmMain_Load add about one second
        ' to startup.
        Threading.Thread.Sleep(100)
    End Sub

    ''' <summary>
    ''' Fills the five lookup tables. For each one still empty, default rows are written straight to
    ''' the database with the adapter's Insert, which bypasses the dataset, and then the table is
    ''' filled again so the dataset holds the new rows and their database-assigned values.
    ''' </summary>
    Private Sub FillPresetTables()


        MessmodiTableAdapter.Fill(Me.VM2XDataSet.Messmodi)
        MaschinenartenTableAdapter.Fill(Me.VM2XDataSet.Maschinenarten)
        AntriebsartenTableAdapter.Fill(Me.VM2XDataSet.Antriebsarten)
        AntriebskonfigurationTableAdapter.Fill(Me.VM2XDataSet.Antriebskonfiguration)
        AchslagenTableAdapter.Fill(Me.VM2XDataSet.Achslagen)

        If Me.VM2XDataSet.Messmodi.Rows.Count = 0 Then
            ' Each mode text is a localized quantity name plus a frequency band, for example the
            ' velocity resource followed by " 10 - 1000 Hz".
            MessmodiTableAdapter.Insert(My.Resources.strVelocity & " 10 - 1000 Hz")
            MessmodiTableAdapter.Insert(My.Resources.strVelocity & " 2 - 300 Hz")
            MessmodiTableAdapter.Insert(My.Resources.strAcceleration & " 0.2 Hz - 10 kHz")
            MessmodiTableAdapter.Insert(My.Resources.strAcceleration & " 3 - 1000 Hz")
            MessmodiTableAdapter.Insert(My.Resources.strAcceleration & " 1 - 10 kHz")
            MessmodiTableAdapter.Insert(My.Resources.strDisplacement & " 5 - 200 Hz")
            MessmodiTableAdapter.Insert(My.Resources.strDrehzahl)
            MessmodiTableAdapter.Insert(My.Resources.strKValue & " 1 - 10 kHz")
            MessmodiTableAdapter.Insert(My.Resources.strNotAssigned)
            ' Without this refill the inserted modes would exist in the database but not in
            ' Messmodi, and the combo boxes would bind to an empty list.
            MessmodiTableAdapter.Fill(Me.VM2XDataSet.Messmodi)
        End If

        If Me.VM2XDataSet.Maschinenarten.Rows.Count = 0 Then
            MaschinenartenTableAdapter.Insert("Motor")
            MaschinenartenTableAdapter.Insert("Generator")
            MaschinenartenTableAdapter.Insert("Turbine")
            MaschinenartenTableAdapter.Insert(My.Resources.strTurbine)
            MaschinenartenTableAdapter.Insert(My.Resources.strPumpe)
            MaschinenartenTableAdapter.Insert("Ventilator")
            MaschinenartenTableAdapter.Fill(Me.VM2XDataSet.Maschinenarten)
        End If

        If Me.VM2XDataSet.Antriebsarten.Rows.Count = 0 Then
            AntriebsartenTableAdapter.Insert(My.Resources.strElektroantrieb)
            AntriebsartenTableAdapter.Insert(My.Resources.strDampfantrieb)
            AntriebsartenTableAdapter.Insert("Gas")
            AntriebsartenTableAdapter.Insert(My.Resources.strHubkolbenmotor)
            AntriebsartenTableAdapter.Insert("Diesel")
            AntriebsartenTableAdapter.Insert(My.Resources.strHydraulikantrieb)
            AntriebsartenTableAdapter.Fill(Me.VM2XDataSet.Antriebsarten)
        End If

        If Me.VM2XDataSet.Antriebskonfiguration.Rows.Count = 0 Then
            AntriebskonfigurationTableAdapter.Insert(My.Resources.strDirektantrieb)
            AntriebskonfigurationTableAdapter.Insert(My.Resources.strRiemenantrieb)
            AntriebskonfigurationTableAdapter.Insert(My.Resources.strZwischenwellenantrieb)
            AntriebskonfigurationTableAdapter.Fill(Me.VM2XDataSet.Antriebskonfiguration)
        End If

        If Me.VM2XDataSet.Achslagen.Rows.Count = 0 Then
            AchslagenTableAdapter.Insert("radial")
            AchslagenTableAdapter.Insert("axial")
            AchslagenTableAdapter.Insert("tangential")
            AchslagenTableAdapter.Insert("horizontal")
            AchslagenTableAdapter.Insert(My.Resources.strVertikal)
            AchslagenTableAdapter.Fill(Me.VM2XDataSet.Achslagen)
        End If

    End Sub

    ''' <summary>
    ''' Mono's BindingSource drops a DataMember that InitializeComponent sets before its DataSource, and it cannot
    ''' bind a relation while the parent has no rows. Once the parent has rows, the relation and its grid are bound
    ''' anew; a relation that is bound as a DataView is left alone.
    ''' </summary>
    Private Sub BindRelation(ByVal bsParent As BindingSource, ByVal bsChild As BindingSource, ByVal strRelation As String, ByVal dgvChild As DataGridView)
        ' Returns early when the parent has no rows, when the child source is not bound to this
        ' parent, or when the child list is already a DataView. Once the relation binds as a
        ' DataView, later ListChanged events stop here, so a rebind happens only while it is not
        ' bound that way.
        If bsParent.Count = 0 OrElse bsChild.DataSource IsNot bsParent OrElse TypeOf bsChild.List Is DataView Then Exit Sub
        ' The grid is detached first so that reattaching it rebuilds its binding against the
        ' relation's list rather than the old one.
        dgvChild.DataSource = Nothing
        bsChild.DataMember = strRelation
        dgvChild.DataSource = bsChild
    End Sub

    ''' <summary>
    ''' Forms a chain: projects drive their sites, sites their measuring points, and points their
    ''' values. Each relation name must match a relation in the dataset, or setting DataMember
    ''' throws.
    ''' </summary>
    Private Sub ProjekteBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles ProjekteBindingSource.ListChanged
        BindRelation(ProjekteBindingSource, Projekte_MessorteBindingSource, "Projekte_Messorte", dgvProjekte_Messorte)
    End Sub

    Private Sub MessorteBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles MessorteBindingSource.ListChanged
        BindRelation(MessorteBindingSource, MessorteMesstellenBindingSource, "Messorte_Messtellen", dgvMessort_Messstellen)
    End Sub

    Private Sub MesstellenBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles MesstellenBindingSource.ListChanged
        BindRelation(MesstellenBindingSource, Messstellen_MesswerteBindingSource, "Messtellen_Messwerte", dgvMessstellen_Messwerte)
    End Sub

    ''' <summary>
    ''' Points each lookup combo box and grid column at a dataset table. The control displays the
    ''' DisplayMember column while storing the ValueMember key, so a site row shows Bezeichnung but
    ''' saves lfdNr.
    ''' </summary>
    Private Sub FillComboBoxes()
        'Messstellen-Messort dgv
        Me.MessOrtIDComboBox.DataSource = Me.VM2XDataSet.Messorte
        Me.MessOrtIDComboBox.DisplayMember = "Bezeichnung"
        Me.MessOrtIDComboBox.ValueMember = "lfdNr"

        ' Bound exactly like MessOrtIDComboBox, so the grid and the detail combo show the same
        ' site name for a stored lfdNr.
        Me.DataGridViewTextBoxColumn17.DataSource = Me.VM2XDataSet.Messorte
        Me.DataGridViewTextBoxColumn17.DisplayMember = "Bezeichnung"
        Me.DataGridViewTextBoxColumn17.ValueMember = "lfdNr"

        'Messstellen-Details
        Me.MessmodusComboBox.DataSource = Me.VM2XDataSet.Messmodi
        Me.MessmodusComboBox.DisplayMember = "Beschreibung"
        Me.MessmodusComboBox.ValueMember = "Modus"

        Me.DataGridViewTextBoxColumn16.DataSource = Me.VM2XDataSet.Messmodi
        Me.DataGridViewTextBoxColumn16.DisplayMember = "Beschreibung"
        Me.DataGridViewTextBoxColumn16.ValueMember = "Modus"

        'Messstellen-DatenGridView
        Me.MessmodusDataGridViewTextBoxColumn.DataSource = Me.VM2XDataSet.Messmodi
        Me.MessmodusDataGridViewTextBoxColumn.DisplayMember = "Beschreibung"
        Me.MessmodusDataGridViewTextBoxColumn.ValueMember = "Modus"

        'Messort-Details
        cbxMaschinenart.DataSource = Me.VM2XDataSet.Maschinenarten
        cbxMaschinenart.DisplayMember = "Maschinenart"
        cbxMaschinenart.ValueMember = "MaschinenartID"

        'Projektübersicht DGV
        Me.dgvProjekte_Messorte_Maschinenart.DataSource = Me.VM2XDataSet.Maschinenarten
        Me.dgvProjekte_Messorte_Maschinenart.DisplayMember = "Maschinenart"
        Me.dgvProjekte_Messorte_Maschinenart.ValueMember = "MaschinenartID"

        cbxAntriebsart.DataSource = Me.VM2XDataSet.Antriebsarten
        cbxAntriebsart.DisplayMember = "Antriebsart"
        cbxAntriebsart.ValueMember = "AntriebsID"

        'Projektübersicht DGV
        Me.dgvProjekte_Messorte_Antriebsart.DataSource = Me.VM2XDataSet.Antriebsarten
        Me.dgvProjekte_Messorte_Antriebsart.DisplayMember = "Antriebsart"
        Me.dgvProjekte_Messorte_Antriebsart.ValueMember = "AntriebsID"

        cbxAntriebskonfiguration.DataSource = Me.VM2XDataSet.Antriebskonfiguration
        cbxAntriebskonfiguration.DisplayMember = "Antriebskonfiguration"
        cbxAntriebskonfiguration.ValueMember = "KonfigurationsID"

        'Projektübersicht DGV
        Me.dgvProjekte_Messorte_Antriebskonfiguration.DataSource = Me.VM2XDataSet.Antriebskonfiguration
        Me.dgvProjekte_Messorte_Antriebskonfiguration.DisplayMember = "Antriebskonfiguration"
        Me.dgvProjekte_Messorte_Antriebskonfiguration.ValueMember = "KonfigurationsID"

        cbxAchslage.DataSource = Me.VM2XDataSet.Achslagen
        cbxAchslage.DisplayMember = "Achslage"
        cbxAchslage.ValueMember = "AchslagenID"

        'Messorte-Verbindung Projekte-Messorte
        cbxMessorte_ProjektNr.DataSource = Me.VM2XDataSet.Projekte
        cbxMessorte_ProjektNr.DisplayMember = "Bezeichnung"
        cbxMessorte_ProjektNr.ValueMember = "ProjektID"
    End Sub

#End Region

End Class

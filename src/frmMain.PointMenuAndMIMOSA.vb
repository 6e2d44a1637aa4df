' Edits, deletes and prints measuring points from the dgvMesstellen grid and builds their MIMOSA
' code text. Leaving the axis and direction controls, or picking a component from a menu, runs
' Messtellenupdate, which saves the bound Messtellen rows and then rebuilds txtMIMOSA. The grid's
' context menu moves selected points to another measuring site, deletes them (optionally with
' their measured values) or prints them through frmReport. The bMesstellenSet flag is raised while
' the menu opens, so that preselecting the current site does not count as the user choosing one. A
' second context menu offers to assign measurements only when virtual measuring points exist in
' the database.
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the point and refreshes the MIMOSA code when focus leaves the axis combo box, so the
    ''' code shows the newly chosen axis.
    ''' </summary>
    Private Sub cbxAchslage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxAchslage.Leave
        Try
            Messtellenupdate()
        Catch ex As Exception
            MessageBox.Show(My.Resources.strGeneralError + vbCrLf + "cbxAchslage_Leave" + vbCrLf +
                            "Error message:" + vbCrLf +
                            ex.Message + vbCrLf +
                            My.Resources.strContactSupport,
                            My.Application.Info.AssemblyName,
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The label follows the state the MIMOSA code uses: checked gives "N" (normal), unchecked
    ''' gives "R" (reverse).
    ''' </summary>
    Private Sub BewegungsrichtungCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BewegungsrichtungCheckBox.CheckedChanged
        If BewegungsrichtungCheckBox.Checked = True Then
            BewegungsrichtungCheckBox.Text = "normal"
        Else
            BewegungsrichtungCheckBox.Text = "reverse"
        End If
    End Sub

    Private Sub BewegungsrichtungCheckBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BewegungsrichtungCheckBox.Leave
        Try
            Messtellenupdate()
        Catch ex As Exception
            MessageBox.Show(My.Resources.strGeneralError + vbCrLf + "BewegungsrichtungCheckBox_Leave" + vbCrLf +
                            "Error message:" + vbCrLf +
                            ex.Message + vbCrLf +
                            My.Resources.strContactSupport,
                            My.Application.Info.AssemblyName,
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The menu text is read as "&lt;component&gt; - &lt;description&gt;". The part before the
    ''' first "-", with all spaces removed, becomes the component. For example, "AB 12 - Pump" gives
    ''' "AB12". A text without "-" makes IndexOf return -1, and Substring then throws.
    ''' </summary>
    Private Sub cmsBauteilauswahlMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menuItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        BauteilTextBox.Text = menuItem.Text.Substring(0, menuItem.Text.IndexOf("-")).Replace(" ", "")
        Messtellenupdate()
    End Sub

    ''' <summary>
    ''' Prepares the point menu each time it opens. With an empty grid, print, move and delete are
    ''' disabled. Otherwise the site combo box is preselected with the site of a single selected
    ''' point, or cleared when zero or several points are selected.
    ''' </summary>
    Private Sub cmsMesstellen_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsMesstellen.Opening

        If dgvMesstellen.Rows.Count = 0 Then
            tsmiMesstelleDrucken.Enabled = False
            tsmiNeuerMessort.Enabled = False
            tsmiDeleteSelection.Enabled = False
        Else
            ' While this flag is True, tscbxNeuerMessort_SelectedIndexChanged returns at once, so
            ' setting the selection below does not reassign the selected points.
            bMesstellenSet = True
            tsmiMesstelleDrucken.Enabled = True
            tsmiNeuerMessort.Enabled = True
            tsmiDeleteSelection.Enabled = True
            If dgvMesstellen.SelectedRows.Count = 1 Then
                Dim selectedrowview As DataRowView = CType(dgvMesstellen.SelectedRows(0).DataBoundItem, DataRowView)
                Dim selectedrow As DataRow = selectedrowview.Row
                If IsDBNull(selectedrow.Item(6)) = True Then
                    tscbxNeuerMessort.SelectedItem = Nothing
                Else
                    ' intItemIndex counts items until a match. If nothing matches, it ends at
                    ' Items.Count, setting SelectedIndex throws, and the catch clears the
                    ' selection.
                    Dim intItemIndex As Integer = Nothing
                    Dim vglstritem As String = Nothing
                    ' Item 6 of the bound row holds the site ID. It is compared with the number in
                    ' front of the first "-" of each combo item, such as 3 for an item "3 - Hall".
                    Dim vglint As Integer = CInt(selectedrow.Item(6))
                    For Each menueitem In tscbxNeuerMessort.Items
                        vglstritem = menueitem.ToString.Substring(0, menueitem.ToString.IndexOf("-")).Replace(" ", "")
                        If CInt(vglstritem) = vglint Then Exit For
                        intItemIndex = intItemIndex + 1
                    Next
                    Try
                        tscbxNeuerMessort.SelectedIndex = intItemIndex
                    Catch ex As Exception
                        tscbxNeuerMessort.SelectedItem = Nothing
                    End Try
                End If
            Else
                tscbxNeuerMessort.SelectedItem = Nothing
            End If
            ' The flag is cleared only after the selection is set, so later changes made by the
            ' user run the reassignment.
            bMesstellenSet = False
        End If
    End Sub

    ''' <summary>
    ''' Moves every selected point to the site chosen in the combo box and saves it. It runs only
    ''' when the change comes from the user, and only when sites and points both exist.
    ''' </summary>
    Private Sub tscbxNeuerMessort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscbxNeuerMessort.SelectedIndexChanged

        'Do not start if the datagridview is beeing set
        If bMesstellenSet = True Then Exit Sub

        If VM2XDataSet.Messorte.Rows.Count = 0 Then Exit Sub
        If dgvMesstellen.Rows.Count = 0 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' The grid position is stored here because saving and resetting the bindings can move the
        ' current row. It is put back after the save.
        Dim position As Integer = MesstellenBindingSource.Position

        Dim ortid As Integer
        Dim iCounter As Integer

        Try
            ' Site ID parsing: as with the component menu, the number is the text before the first
            ' "-" with its spaces removed. With no selected item, ToString throws and the catch
            ' path runs.
            ortid = CInt(tscbxNeuerMessort.SelectedItem.ToString.Substring(0, tscbxNeuerMessort.SelectedItem.ToString.IndexOf("-")).Replace(" ", ""))
            For iCounter = 0 To (dgvMesstellen.SelectedRows.Count - 1)
                ' Cell 5 of each selected grid row takes the new site ID. Nothing is saved until
                ' EndEdit and Update below.
                dgvMesstellen.SelectedRows(iCounter).Cells(5).Value = ortid
            Next
            MesstellenBindingSource.EndEdit()
            MesstellenTableAdapter.Update(VM2XDataSet)
            ' The bound detail controls read the changed rows again; otherwise they keep the old site
            ' and write it back when the form validates them, as it does on closing.
            MesstellenBindingSource.ResetBindings(False)
            cmsMesstellen.Hide()
            Refresh()
            MesstellenBindingSource.Position = position
            tscbxNeuerMessort.Visible = False

        Catch ex As Exception
            ' On failure, whatever was already assigned is still committed and saved, and the menu
            ' and combo box are hidden as on success.
            cmsMesstellen.Hide()
            MesstellenBindingSource.EndEdit()
            MesstellenTableAdapter.Update(VM2XDataSet)
            tscbxNeuerMessort.Visible = False
            Refresh()
        End Try
        ' The tree is rebuilt on both paths so that it shows the points under their current sites.
        FillTreeView()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The site combo box is shown only while the pointer is over the "new site" item. The
    ''' neighbouring separators and the combo's own MouseLeave hide it again.
    ''' </summary>
    Private Sub tsmiNeuerMessort_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiNeuerMessort.MouseEnter
        tscbxNeuerMessort.Visible = True
    End Sub

    Private Sub tscbxNeuerMessort_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscbxNeuerMessort.MouseLeave
        tscbxNeuerMessort.Visible = False
    End Sub

    Private Sub ToolStripSeparator10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSeparator10.MouseEnter
        tscbxNeuerMessort.Visible = False
    End Sub

    Private Sub tssMesstelle1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tssMesstelle1.MouseEnter
        tscbxNeuerMessort.Visible = False
    End Sub

    ''' <summary>
    ''' The toolbar delete acts only when exactly one row is selected, and it returns to the
    ''' previous grid position afterwards. The menu delete, by contrast, accepts any number of rows.
    ''' </summary>
    Private Sub tsbtnDeleteMesstelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnDeleteMesstelle.Click
        If dgvMesstellen.SelectedRows.Count <> 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim position As Integer = MesstellenBindingSource.Position
        DeleteMesstelle()
        MesstellenBindingSource.Position = position
        gbMesspunkteDetails.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the toolbar delete button enabled exactly when the binding navigator's delete item is
    ''' enabled.
    ''' </summary>
    Private Sub MessstellenDeleteItem_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessstellenDeleteItem.EnabledChanged
        If MessstellenDeleteItem.Enabled = True Then
            tsbtnDeleteMesstelle.Enabled = True
        Else
            tsbtnDeleteMesstelle.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' DeleteMesstelle sets the wait cursor but does not reset it, so the caller restores the
    ''' default cursor here.
    ''' </summary>
    Private Sub tsmiDeleteSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDeleteSelection.Click
        DeleteMesstelle()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns True when every selected point was deleted. It returns False when the user cancels,
    ''' before anything is changed, and also when a delete throws. Answering Yes deletes the
    ''' measured values, looked up by the text ID in item 1, together with each point. Answering No
    ''' deletes only the point, by the integer key in item 0.
    ''' </summary>
    Private Function DeleteMesstelle() As Boolean
        Dim response As DialogResult = MessageBox.Show(My.Resources.strDeleteDataset, My.Application.Info.AssemblyName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        If response = Windows.Forms.DialogResult.Cancel Then
            Return False
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim selectedrowview As DataRowView
        Dim selectedrow As DataRow
        Dim iCounter As Integer
        Try
            ' Each delete is its own command. If one fails partway, the earlier points stay
            ' deleted and the catch shows the error and reloads the view.
            For iCounter = 0 To (dgvMesstellen.SelectedRows.Count - 1)
                selectedrowview = CType(dgvMesstellen.SelectedRows(iCounter).DataBoundItem, DataRowView)
                selectedrow = selectedrowview.Row
                If response = Windows.Forms.DialogResult.Yes Then
                    MesswerteTableAdapter.DeleteByMesstellenID(CStr(selectedrow.Item(1)))
                End If
                MesstellenTableAdapter.DeleteMesstelle(CInt(selectedrow.Item(0)))
            Next
            cmsMesstellen.Hide()
            ' bMesspunktändern is raised while the points tab's Leave and Enter handlers are
            ' called directly to reload the grid, then lowered again. The failure path does the
            ' same.
            bMesspunktändern = True
            tpMesspunkte_Leave(Nothing, Nothing)
            tpMesspunkte_Enter(Nothing, Nothing)
            bMesspunktändern = False
            FillTreeView()
            Refresh()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            cmsMesstellen.Hide()
            bMesspunktändern = True
            tpMesspunkte_Leave(Nothing, Nothing)
            tpMesspunkte_Enter(Nothing, Nothing)
            bMesspunktändern = False
            Refresh()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a points report from the selected grid rows. Each point is read fresh from the
    ''' database by its ID (item 1) and copied into a separate VM2XDataSet, so the report does not
    ''' touch the bound data. With no row selected, no report is shown.
    ''' </summary>
    Private Sub tsmiMesstelleDrucken_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiMesstelleDrucken.Click
        Me.Cursor = Cursors.WaitCursor

        Dim bReport As Boolean = False

        Dim ceresultset As SqlCeResultSet
        Dim tmpmstdatarow As VM2XDataSet.MesstellenRow
        Dim reportform As New frmReport
        Dim datasetforreport As New VM2XDataSet

        ' ceconn is not declared in this method. The connection opened here serves every lookup in
        ' the loop and is closed and disposed after it.
        ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
        ceconn.Open()

        Using cecmd As New SqlCeCommand
            Dim dgvrowselectediterator As Integer
            Dim selectedrowview As DataRowView
            Dim selectedrow As DataRow

            cecmd.Connection = ceconn

            For dgvrowselectediterator = 0 To (dgvMesstellen.SelectedRows.Count - 1)
                selectedrowview = CType(dgvMesstellen.SelectedRows(dgvrowselectediterator).DataBoundItem, DataRowView)
                selectedrow = selectedrowview.Row
                bReport = True

                cecmd.CommandText = "SELECT * FROM Messtellen WHERE ID = @ID"
                ' Parameters are cleared on each pass because the same command is reused for every
                ' selected row; otherwise a second @ID would be added.
                cecmd.Parameters.Clear()
                cecmd.Parameters.AddWithValue("@ID", selectedrow.Item(1))

                ceresultset = cecmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                ' The result set is positioned on the single row for this ID. Every column is then
                ' copied into a new typed row.
                ceresultset.ReadFirst()
                tmpmstdatarow = CType(datasetforreport.Messtellen.NewRow(), VM2XDataSet.MesstellenRow)
                tmpmstdatarow.lfdNr = CInt(ceresultset.Item("lfdNr"))
                tmpmstdatarow.ID = CStr(ceresultset.Item("ID"))
                ' Columns that are DBNull are left unset in the new row instead of being
                ' converted, since CStr, CInt and the like would throw on DBNull.
                If Not System.DBNull.Value.Equals(ceresultset.Item("Bezeichnung_1")) Then tmpmstdatarow.Bezeichnung_1 = CStr(ceresultset.Item("Bezeichnung_1"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Bezeichnung_2")) Then tmpmstdatarow.Bezeichnung_2 = CStr(ceresultset.Item("Bezeichnung_2"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Bemerkungen")) Then tmpmstdatarow.Bemerkungen = CStr(ceresultset.Item("Bemerkungen"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Messmodus")) Then tmpmstdatarow.Messmodus = CInt(ceresultset.Item("Messmodus"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("MessOrtID")) Then tmpmstdatarow.MessOrtID = CInt(ceresultset.Item("MessOrtID"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Bauteil")) Then tmpmstdatarow.Bauteil = CStr(ceresultset.Item("Bauteil"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("MesspunktNr")) Then tmpmstdatarow.MesspunktNr = CShort(ceresultset.Item("MesspunktNr"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Bewegungsrichtung")) Then tmpmstdatarow.Bewegungsrichtung = CBool(ceresultset.Item("Bewegungsrichtung"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Winkellage")) Then tmpmstdatarow.Winkellage = CShort(ceresultset.Item("Winkellage"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("Achslage")) Then tmpmstdatarow.Achslage = CInt(ceresultset.Item("Achslage"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("GrenzwertOK")) Then tmpmstdatarow.GrenzwertOK = CDbl(ceresultset.Item("GrenzwertOK"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("GrenzwertWarnung")) Then tmpmstdatarow.GrenzwertWarnung = CDbl(ceresultset.Item("GrenzwertWarnung"))
                If Not System.DBNull.Value.Equals(ceresultset.Item("GrenzwertAlarm")) Then tmpmstdatarow.GrenzwertAlarm = CDbl(ceresultset.Item("GrenzwertAlarm"))

                ' The result set is closed before the next row's command runs on the same
                ' connection.
                datasetforreport.Messtellen.Rows.Add(tmpmstdatarow)
                ceresultset.Close()
            Next

        End Using
        ceconn.Close()
        ceconn.Dispose()

        If bReport = True Then
            reportform.Show()

            Dim bs As New BindingSource
            bs.DataSource = datasetforreport
            bs.DataMember = "Messtellen"


            ' The data source name "Messtellen" is the name the embedded report definition looks
            ' up for its dataset.
            Dim ds As New Microsoft.Reporting.WinForms.ReportDataSource("Messtellen")
            ds.Value = bs
            reportform.rvMainReport.LocalReport.DataSources.Add(ds)
            reportform.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasuringpointsreportLocation
            reportform.rvMainReport.LocalReport.DisplayName = My.Resources.strMeasuringpointsreport

            reportform.rvMainReport.LocalReport.EnableExternalImages = True

            reportform.Text = My.Resources.strMeasuringpointsreport

            ' The end date is moved to 23:59:59 of the chosen day, so a range ending on the 5th
            ' includes everything recorded on the 5th.
            Dim dEndedatum As Date = New DateTime(dtpEnde.Value.Year, dtpEnde.Value.Month, dtpEnde.Value.Day, 23, 59, 59)

            Dim rpPara() As Microsoft.Reporting.WinForms.ReportParameter = _
                {
                 New Microsoft.Reporting.WinForms.ReportParameter("prmBildpfad",
                                       "file://" + My.Settings.FirmaLogo),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirma",
                                       My.Settings.Firma),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaOrt",
                                       My.Settings.FirmenOrt),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaStrasse",
                                       My.Settings.Firmenstrasse),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaPLZ",
                                       My.Settings.FirmenPLZ),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaTelefon",
                                       My.Settings.FirmaTelefon),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaFax",
                                       My.Settings.FirmaFax),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaInternet",
                                       My.Settings.FirmaWeb),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaMail",
                                       My.Settings.FirmaMail),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmHidden",
                                        CStr(True)),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmBarcode",
                                        CStr(False)),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmWerte",
                                        CStr(True)),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmDiagramm",
                                        CStr(True)),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmStartdatum",
                                        CStr(dtpStart.Value)),
                 New Microsoft.Reporting.WinForms.ReportParameter("prmEnddatum",
                                        CStr(dEndedatum))
                }

            reportform.rvMainReport.LocalReport.SetParameters(rpPara)
            reportform.rvMainReport.RefreshReport()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The menu stays open while the site combo box is visible, so the pointer can move into the
    ''' combo without the menu closing.
    ''' </summary>
    Private Sub cmsMesstellen_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmsMesstellen.MouseLeave
        If tscbxNeuerMessort.Visible = True Then
            Exit Sub
        Else
            cmsMesstellen.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Validate pushes pending control values into the binding source, and EndEdit commits the
    ''' current row. The Messtellen table is saved first, then UpdateAll saves any other changed
    ''' tables of the dataset. The MIMOSA code is rebuilt last, so it reflects the saved values.
    ''' </summary>
    Private Sub Messtellenupdate()

        Me.Validate()
        Me.MesstellenBindingSource.EndEdit()
        Me.MesstellenTableAdapter.Update(Me.VM2XDataSet.Messtellen)

        TableAdapterManager.UpdateAll(VM2XDataSet)

        MIMOSAUpdate()
        Refresh()
    End Sub

    Private Sub MIMOSAUpdate()
        ' With no axis selected, Unbekannt is passed, which gives "X" in the code. Otherwise the
        ' combo's index is cast directly to Messachslage, so the order of the combo items has to
        ' match the enum's values.
        If cbxAchslage.SelectedIndex = -1 Then
            txtMIMOSA.Text = MIMOSA(BauteilTextBox.Text, txtMesspunktNr.Text, txtWinkellage.Text, Messachslage.Unbekannt, BewegungsrichtungCheckBox.Checked)
        Else
            txtMIMOSA.Text = MIMOSA(BauteilTextBox.Text, txtMesspunktNr.Text, txtWinkellage.Text, CType(cbxAchslage.SelectedIndex, Messachslage), BewegungsrichtungCheckBox.Checked)
        End If

    End Sub

    ''' <summary>
    ''' Builds the code in a fixed order: component (padded to at least four characters), point
    ''' number (three digits), the literal "AC", angle (three digits), one axis letter and one
    ''' direction letter. Any missing or non-numeric part becomes "X" characters of the same width.
    ''' Example: "AB", "7", "90", radial, True gives "ABXX007AC090RN".
    ''' </summary>
    Private Function MIMOSA(ByVal Bauteil As String, ByVal Messpunktnummer As String, ByVal Winkellage As String, ByVal Messachslage As Messachslage, ByVal Bewegunsrichtung As Boolean) As String
        Dim strMIMOSA As String = ""

        If Bauteil = "" Then
            strMIMOSA = "XXXX"
        Else : strMIMOSA = Bauteil
            If strMIMOSA.Length < 4 Then
                Dim iCounter As Integer
                ' The loop bound is computed once from the starting length, so "AB" runs twice and
                ' becomes "ABXX", and "A" becomes "AXXX". Components of four or more characters
                ' are kept whole.
                For iCounter = 0 To (3 - strMIMOSA.Length)
                    strMIMOSA += "X"
                Next
            End If
        End If

        Select Case True
            ' In VB, comparing a string with Nothing is also True for "". An empty field, "0" or
            ' "-" all give "XXX".
            Case Messpunktnummer = Nothing
                strMIMOSA += "XXX"
            Case Messpunktnummer = "0"
                strMIMOSA += "XXX"
            Case Messpunktnummer = "-"
                strMIMOSA += "XXX"
            Case Else
                Try
                    ' "000" pads with zeros ("7" gives "007") but does not cut: "1234" stays four
                    ' digits and lengthens the code. Text that CInt cannot convert lands in the
                    ' catch and gives "XXX".
                    strMIMOSA += Format(CInt(Messpunktnummer), "000")
                Catch ex As Exception
                    strMIMOSA += "XXX"
                End Try
        End Select
        strMIMOSA += "AC"

        Select Case True
            ' Unlike the point number, an angle of "0" is valid and becomes "000". Only an empty
            ' field or "-" gives "XXX".
            Case Winkellage = Nothing
                strMIMOSA += "XXX"
            Case Winkellage = "-"
                strMIMOSA += "XXX"
            Case Else
                Try
                    strMIMOSA += Format(CInt(Winkellage), "000")
                Catch ex As Exception
                    strMIMOSA += "XXX"
                End Try
        End Select

        ' Axes with no letter here, including Unbekannt, fall to Case Else and give "X".
        Select Case Messachslage
            Case Messachslage.radial
                strMIMOSA += "R"
            Case Messachslage.axial
                strMIMOSA += "A"
            Case Messachslage.tangential
                strMIMOSA += "T"
            Case Messachslage.horizontal
                strMIMOSA += "H"
            Case Messachslage.vertikal
                strMIMOSA += "V"
            Case Else
                strMIMOSA += "X"
        End Select

        If Bewegunsrichtung = False Then
            strMIMOSA += "R"
            'Reverse
        ElseIf Bewegunsrichtung = True Then
            strMIMOSA += "N"
            'Normal
        Else : strMIMOSA += "X"
        End If

        Return strMIMOSA
    End Function

    ''' <summary>
    ''' Shows "assign measurement" only when all of these hold: the measurements grid is visible,
    ''' the point's ID passes the check on the next line, the grid has rows, and FillVirtualVMiD
    ''' finds at least one virtual point to offer as a target.
    ''' </summary>
    Private Sub cmsMesswerte_Messtellen_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsMesswerte_Messtellen.Opening

        If dgvMessstellen_Messwerte.Visible = True Then
            If IDTextBox.Text = "0000000000000000" Or IDTextBox.Text.Contains("Virtual VMiD") Then
                If dgvMessstellen_Messwerte.Rows.Count = 0 Then
                    AssingMeasurementToToolStripMenuItem.Visible = False
                Else
                    If FillVirtualVMiD() Then
                        AssingMeasurementToToolStripMenuItem.Visible = True
                    Else
                        AssingMeasurementToToolStripMenuItem.Visible = False
                    End If
                End If
            Else
                AssingMeasurementToToolStripMenuItem.Visible = False
            End If
        Else
            AssingMeasurementToToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills tscbxVirtualVMiD with the IDs of all points whose ID starts with "Virtual VMID" and
    ''' returns True when there is at least one. The list is cleared only when rows are found, so
    ''' with no rows the old items remain and the caller hides the menu item instead.
    ''' </summary>
    Private Function FillVirtualVMiD() As Boolean

        ' This local ceconn hides the connection variable that tsmiMesstelleDrucken_Click uses, so
        ' the two never share a connection.
        Dim ceconn As New SqlCeConnection(My.Settings.VM2XConnectionString)

        Dim rs As SqlCeResultSet

        Using cmd As New SqlCeCommand
            cmd.Connection = ceconn

            ceconn.Open()

            cmd.CommandText = "SELECT * FROM Messtellen WHERE ID LIKE 'Virtual VMID%'"

            rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
            If rs.HasRows = True Then
                tscbxVirtualVMiD.Items.Clear()

                ' ReadFirst moves to the first row and the loop adds that row before calling Read.
                ' The test on the loop's end stops after the last row without skipping the first.
                rs.ReadFirst()
                Do
                    tscbxVirtualVMiD.Items.Add(rs.Item("ID"))
                Loop While rs.Read
            Else
                rs.Close()
                rs.Dispose()
                ceconn.Close()
                ceconn.Dispose()
                Return False
            End If
        End Using

        rs.Close()
        rs.Dispose()
        ceconn.Close()
        ceconn.Dispose()
        Return True
    End Function

End Class

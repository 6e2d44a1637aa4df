' Switches the measurement view on the main form between the grid of measurement rows and a chart,
' and keeps the chart's zone lines, title and tooltips in step with the grid. The toggle handler
' sets the binding-source filter and then either redraws the chart through UpdateChart or calls
' Colorit for the grid. The list-changed and zone-checkbox handlers choose between the same two
' calls according to which control is visible. A context-menu handler writes a new measuring point
' into the selected measurement rows directly in the SQL Server Compact database, then saves
' pending edits and reloads the Messwerte table and the tree. The date pickers keep start no later
' than end before calling SetMeasurementFilter, and the tab-page handlers save or reload the
' dataset.
Imports VM2x_Measurement_Management.My.Resources
Imports System.IO
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Global variables"

#End Region

#Region "Controls"

#End Region

#Region "Chart specific"

    Private Sub tsmiToggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiToggle.Click
        ' Nothing happens while no measuring mode is selected.
        If MessmodusComboBox.SelectedIndex = -1 Then Exit Sub
        ' For index 8 the handler only warns while the grid is shown and otherwise does nothing,
        ' so it never switches views in that mode.
        If MessmodusComboBox.SelectedIndex = 8 Then
            If dgvMessstellen_Messwerte.Visible Then
                MessageBox.Show(strSelectFirstMode, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Else
            Dim dateTmpEnde As Date

            If dgvMessstellen_Messwerte.Visible Then
                ' The chart view is never entered while the grid has no rows to plot.
                If dgvMessstellen_Messwerte.Rows.Count = 0 Then Exit Sub
                dgvMessstellen_Messwerte.Visible = False
                ' The chart is made visible before UpdateChart runs, because UpdateChart returns
                ' at once while the chart is hidden.
                MesswerteChart.Visible = True
                tsmiPrintChart.Visible = True
                tsmiSaveChartAs.Visible = True

                If MessmodusComboBox.SelectedValue = 7 Then
                    ' --- Show only the K(t) measurements within the selected date range (update 1.6) ---
                    dateTmpEnde = New Date(dtpEnde.Value.Year, dtpEnde.Value.Month, dtpEnde.Value.Day, 23, 59, 59)
                    ' The end is pushed to 23:59:59 so the whole end day passes; for example, an
                    ' end of 12.03 admits rows up to 12.03 23:59:59. Both dates are turned into
                    ' text by implicit conversion, so the filter string follows the current
                    ' culture's date format.
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'K(t)' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dateTmpEnde & "'"
                End If

                UpdateChart()
            Else
                dgvMessstellen_Messwerte.Visible = True
                MesswerteChart.Visible = False
                tsmiPrintChart.Visible = False
                tsmiSaveChartAs.Visible = False

                If MessmodusComboBox.SelectedValue = 7 Then
                    ' --- Show the K(t) measurements within the date range and the base measurements ---
                    dateTmpEnde = New Date(dtpEnde.Value.Year, dtpEnde.Value.Month, dtpEnde.Value.Day, 23, 59, 59)
                    ' In the filter expression AND binds tighter than OR, so the grid keeps the
                    ' K(t) rows in range plus every m/s^2 row flagged BasisKt, whatever its date.
                    ' The chart branch leaves those base rows out.
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'K(t)' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dateTmpEnde & "' OR " & "Einheit = 'm/s^2' AND BasisKt = TRUE"
                End If

                Colorit()
            End If
        End If
    End Sub


    Private Sub btnToggleView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToggleView.Click
        ' The button reuses the menu item's handler, so both run the same toggle logic.
        tsmiToggle.PerformClick()
    End Sub


    ''' <summary>
    ''' Series 0 to 3 each become a flat line of two points, running from column 1 of the first grid
    ''' row to column 1 of the last, so the lines span the rows in their current order.
    ''' IgnoreVisible lets a caller redraw while the chart is hidden.
    ''' </summary>
    Private Sub UpdateChart(Optional ByVal IgnoreVisible As Boolean = False)
        If Not IgnoreVisible Then If Not MesswerteChart.Visible Then Exit Sub

        ' The chart is rebound before the zone series are rebuilt, and the title gets "#" plus the
        ' current ID.
        MesswerteChart.DataBind()
        MesswerteChart.Titles(0).Text = strMeasurementChart & "#" & IDTextBox.Text

        ' With no rows the zone series are emptied and the method stops, since the steps below
        ' read Rows(0).
        If dgvMessstellen_Messwerte.Rows.Count = 0 Then
            MesswerteChart.Series(3).Points.Clear()
            MesswerteChart.Series(2).Points.Clear()
            MesswerteChart.Series(1).Points.Clear()
            MesswerteChart.Series(0).Points.Clear()
            Exit Sub
        End If

        Dim Schriftart As Font

        ' A new bold font is created on each redraw and used for both axis titles.
        Schriftart = New Font("Microsoft Sans Serif", 9, FontStyle.Bold)
        MesswerteChart.ChartAreas(0).AxisY.TitleFont = Schriftart
        MesswerteChart.ChartAreas(0).AxisX.TitleFont = Schriftart

        Dim dblZoneY As Double
        Dim dblMaxPeak As Double

        If tsmiDisplayZones.Checked Then
            MesswerteChart.Series(0).Enabled = True
            MesswerteChart.Series(1).Enabled = True
            MesswerteChart.Series(2).Enabled = True
            MesswerteChart.Series(3).Enabled = True

            dblZoneY = 0
            ' A limit text of "-" means the line is drawn at 0. Any other text goes through CDbl,
            ' so text that is not a number raises an exception here.
            If txtZoneLimitAB.Text <> "-" Then
                dblZoneY = CDbl(txtZoneLimitAB.Text)
            End If

            MesswerteChart.Series(3).Points.Clear()
            ' Series 3 takes the AB limit, series 2 the BC limit and series 1 the CD limit.
            MesswerteChart.Series(3).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, dblZoneY)
            MesswerteChart.Series(3).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, dblZoneY)

            dblZoneY = 0
            If txtZoneLimitBC.Text <> "-" Then
                dblZoneY = CDbl(txtZoneLimitBC.Text)
            End If

            MesswerteChart.Series(2).Points.Clear()
            MesswerteChart.Series(2).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, dblZoneY)
            MesswerteChart.Series(2).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, dblZoneY)

            dblZoneY = 0
            If txtZoneLimitCD.Text <> "-" Then
                dblZoneY = CDbl(txtZoneLimitCD.Text)
            End If

            MesswerteChart.Series(1).Points.Clear()
            MesswerteChart.Series(1).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, dblZoneY)
            MesswerteChart.Series(1).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, dblZoneY)

            dblZoneY = 0
            ' Series 0 sits 25% above the larger of the CD limit and the value GetMaxPeakbyID
            ' returns for this ID. For example, a limit of 4 with a peak of 5 gives 6.25, and a
            ' limit of 4 with a peak of 3 gives 5. When the CD text is "-", the line stays at 0
            ' and no query runs.
            If txtZoneLimitCD.Text <> "-" Then
                dblMaxPeak = CDbl(MesswerteTableAdapter.GetMaxPeakbyID(IDTextBox.Text))
                dblZoneY = CDbl(txtZoneLimitCD.Text)
                If dblMaxPeak > dblZoneY Then
                    dblZoneY = dblMaxPeak + dblMaxPeak * 0.25
                Else
                    dblZoneY = dblZoneY + dblZoneY * 0.25
                End If
            End If

            MesswerteChart.Series(0).Points.Clear()
            MesswerteChart.Series(0).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, dblZoneY)
            MesswerteChart.Series(0).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, dblZoneY)

        Else
            ' With zones off, every series is still refilled with points at 0 before being
            ' disabled, so each keeps the grid's x range while hidden.
            MesswerteChart.Series(3).Points.Clear()
            MesswerteChart.Series(2).Points.Clear()
            MesswerteChart.Series(1).Points.Clear()
            MesswerteChart.Series(0).Points.Clear()

            MesswerteChart.Series(3).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, 0)
            MesswerteChart.Series(3).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, 0)

            MesswerteChart.Series(2).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, 0)
            MesswerteChart.Series(2).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, 0)

            MesswerteChart.Series(1).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, 0)
            MesswerteChart.Series(1).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, 0)

            MesswerteChart.Series(0).Points.AddXY(dgvMessstellen_Messwerte.Rows(0).Cells(1).Value, 0)
            MesswerteChart.Series(0).Points.AddXY(dgvMessstellen_Messwerte.Rows(dgvMessstellen_Messwerte.Rows.Count - 1).Cells(1).Value, 0)

            MesswerteChart.Series(0).Enabled = False
            MesswerteChart.Series(1).Enabled = False
            MesswerteChart.Series(2).Enabled = False
            MesswerteChart.Series(3).Enabled = False
        End If
    End Sub


    Private Sub tsmiDisplayZones_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDisplayZones.CheckedChanged
        ' A change to the zone option refreshes whichever view is on screen.
        If MesswerteChart.Visible Then
            UpdateChart()
        Else
            Colorit()
        End If
    End Sub


    Private Sub tsmiPrintChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPrintChart.Click
        ' Passing True shows the print dialog before printing.
        MesswerteChart.Printing.Print(True)
    End Sub


    ''' <summary>
    ''' Saves the chart into the chosen folder under the current ID, picking the format from the
    ''' sender's Name. Select Case True takes the first case that matches in the order BMP, EMF,
    ''' JPEG, PNG. If none matches, no file is written, but Explorer still opens the folder.
    ''' </summary>
    Private Sub tsmiSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strTmpPath As String
        Dim rc As DialogResult

        rc = fbdMain.ShowDialog() ' --- Show the folder selection dialog ---
        If rc = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' A cancelled dialog or an empty selected path ends the method before anything is saved.
        If fbdMain.SelectedPath = "" Then Exit Sub
        strTmpPath = fbdMain.SelectedPath

        Dim tsmiClick As ToolStripMenuItem
        ' DirectCast needs the sender to be a ToolStripMenuItem; any other sender raises
        ' InvalidCastException.
        tsmiClick = DirectCast(sender, ToolStripMenuItem)

        Select Case True

            Case tsmiClick.Name.Contains("BMP")
                ' For example, folder C:\Out with ID 12 gives C:\Out\12.bmp.
                strTmpPath = strTmpPath & "\" & IDTextBox.Text & ".bmp"
                MesswerteChart.SaveImage(strTmpPath, System.Drawing.Imaging.ImageFormat.Bmp)

            Case tsmiClick.Name.Contains("EMF")
                strTmpPath = strTmpPath & "\" & IDTextBox.Text & ".emf"
                MesswerteChart.SaveImage(strTmpPath, System.Drawing.Imaging.ImageFormat.Emf)

            Case tsmiClick.Name.Contains("JPEG")
                strTmpPath = strTmpPath & "\" & IDTextBox.Text & ".jpeg"
                MesswerteChart.SaveImage(strTmpPath, System.Drawing.Imaging.ImageFormat.Jpeg)

            Case tsmiClick.Name.Contains("PNG")
                strTmpPath = strTmpPath & "\" & IDTextBox.Text & ".png"
                MesswerteChart.SaveImage(strTmpPath, System.Drawing.Imaging.ImageFormat.Png)

        End Select

        ' ---------------------------------------------------------------------------------
        ' --- Open the Windows Explorer at the full path of the Folder. For example, --- 
        ' --- Shell "explorer /e,C:\Windows", vbNormalFocus                           ---
        ' --- will start Explorer and display all of the files in the Windows folder. ---
        ' ---------------------------------------------------------------------------------

        Call Shell("explorer /e," & fbdMain.SelectedPath, AppWinStyle.NormalFocus)
    End Sub

#End Region

#Region "TreeView context options"

    ''' <summary>
    ''' Reads the Messtellen row whose ID matches the chosen item and copies its lfdNr and both
    ''' Bezeichnung values into every selected grid row in the Messwerte table. Each target row is
    ''' matched by the lfdNr in its cell 0.
    ''' </summary>
    Private Sub tscbxVirtualVMiD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tscbxVirtualVMiD.SelectedIndexChanged
        Dim cnDatabaseConnection As SqlCeConnection
        Dim rsResultSet As SqlCeResultSet

        Dim strID As String

        Dim lfdNr As Integer
        Dim Bezeichnung_1 As String
        Dim Bezeichnung_2 As String

        strID = CStr(tscbxVirtualVMiD.SelectedItem)

        Try

            ' The connection is created inside Try, so a failure to connect or open ends in the
            ' Catch, and the refresh below still runs.
            cnDatabaseConnection = New SqlCeConnection(My.Settings.VM2XConnectionString)

            Using cmdDatabaseCommand As New SqlCeCommand
                With cmdDatabaseCommand
                    .Connection = cnDatabaseConnection
                    cnDatabaseConnection.Open()

                    .CommandText = "SELECT * FROM Messtellen WHERE ID = @ID"
                    ' If(strID, "") keeps the parameter from being Nothing when no item is
                    ' selected.
                    .Parameters.AddWithValue("@ID", If(strID, ""))
                    rsResultSet = .ExecuteResultSet(ResultSetOptions.Scrollable)

                    ' When no measuring point matches, no row is updated.
                    If rsResultSet.HasRows Then
                        rsResultSet.ReadFirst()
                        lfdNr = CInt(rsResultSet.Item("lfdNr"))
                        Bezeichnung_1 = CStr(rsResultSet.Item("Bezeichnung_1"))
                        Bezeichnung_2 = CStr(rsResultSet.Item("Bezeichnung_2"))

                        ' One command object serves every selected row, with its text and
                        ' parameters reset on each pass.
                        For iTmp = 0 To dgvMessstellen_Messwerte.SelectedRows.Count - 1
                            .CommandText = "UPDATE Messwerte SET " &
                                           "Messstelle = @Messstelle, " &
                                           "Bezeichnung_1 = @Bezeichnung_1, " &
                                           "Bezeichnung_2 = @Bezeichnung_2, " &
                                           "MessstellenID = @MessstellenID" &
                                           " WHERE lfdNr = @lfdNr"
                            ' The parameters are cleared first, which drops @ID from the select
                            ' and the previous row's values; without this, the second row would
                            ' add duplicate parameter names.
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@Messstelle", If(strID, ""))
                            .Parameters.AddWithValue("@Bezeichnung_1", Bezeichnung_1)
                            .Parameters.AddWithValue("@Bezeichnung_2", Bezeichnung_2)
                            .Parameters.AddWithValue("@MessstellenID", lfdNr)
                            .Parameters.AddWithValue("@lfdNr", dgvMessstellen_Messwerte.SelectedRows(iTmp).Cells(0).Value)

                            .ExecuteNonQuery()
                        Next iTmp
                    End If
                End With
            End Using

            ' The result set and the connection are closed only after the Using block has disposed
            ' the command.
            rsResultSet.Close()
            rsResultSet.Dispose()
            cnDatabaseConnection.Close()
            cnDatabaseConnection.Dispose()
        Catch ex As Exception
            ' On failure only the connection is closed, and the message is shown to the user.
            If cnDatabaseConnection IsNot Nothing Then cnDatabaseConnection.Close()
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Errors above are shown, and the menu close and the refresh below still run.
        cmsMesswerte_Messtellen.Close()

        ' --- Update the DataSet ---
        Me.Cursor = Cursors.WaitCursor
        ' Validate and EndEdit push pending grid edits into the dataset so UpdateAll writes them
        ' too. Messwerte is then refilled so the grid shows the rows just changed in the database,
        ' and FillTreeView rebuilds the tree.
        Me.Validate()
        Me.MesstellenBindingSource.EndEdit()
        Me.Messstellen_MesswerteBindingSource.EndEdit()
        Me.MesswerteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Me.MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
        FillTreeView()
        Me.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Messwerte : Chart"

    Private Sub MesswerteChart_GetToolTipText(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles MesswerteChart.GetToolTipText

        ' Only hovered data points get a tooltip; points whose legend text contains "Zone" get
        ' none.
        If e.HitTestResult.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
            With e.HitTestResult
                Dim p As DataVisualization.Charting.DataPoint = .Series.Points(.PointIndex)

                If p.LegendText.Contains("Zone") Then Exit Sub

                ' Tooltip for Messwerte
                Dim strUnit As String

                ' The unit is taken from the Y axis title, and a title of "K" means no unit is
                ' shown.
                strUnit = MesswerteChart.ChartAreas(0).AxisY.Title
                If strUnit = "K" Then strUnit = ""

                ' A title containing "|" means two quantities share the axis, so the unit is
                ' chosen by series: the revolution series gets 1/min, and every other series gets
                ' °C.
                If strUnit.Contains("|") Then
                    If p.LegendText = strRevolution Then
                        strUnit = "1/min"
                    Else
                        strUnit = "°C"
                    End If
                End If

                ' The X value is an OLE Automation date whose fractional part is the time of day,
                ' so a fraction of .5 shows as 12:00.
                e.Text = strZeitpunkt & ": " & Format(DateTime.FromOADate(p.XValue), "dd.MM.yyyy HH:mm") & " | " & strMesswert & ": " & p.YValues(0) & " " & strUnit
            End With
        End If
    End Sub

#End Region

#Region "Binding Source event handlers"

    Private Sub Messstellen_MesswerteBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Messstellen_MesswerteBindingSource.ListChanged
        ' While the form is closing, list changes cause no redraw.
        If bClosing Then Exit Sub

        ' The same choice as for the zone option: a visible chart is redrawn, otherwise Colorit
        ' runs.
        If MesswerteChart.Visible Then
            UpdateChart()
        Else
            Colorit()
        End If
    End Sub

    ''' <summary>
    ''' Handling the event, even with no code, keeps the grid from showing its default error dialog
    ''' for values it cannot format or parse.
    ''' </summary>
    Private Sub MesstellenDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvMesstellen.DataError
        ' --- Would be better to handle the numbers in a special way (sorting when clicking on the columns header) ---
        Exit Sub
    End Sub

    ''' <summary>
    ''' The same applies to the measurement grid: its data errors are dropped without a dialog.
    ''' </summary>
    Private Sub dgvMessstellen_Messwerte_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvMessstellen_Messwerte.DataError
        ' --- Would be better to handle the numbers in a special way (sorting when clicking on the columns header) ---
        Exit Sub
    End Sub

    ''' <summary>
    ''' Binding-source errors are shown with the exception's message and source.
    ''' </summary>
    Private Sub MesstellenBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles MesstellenBindingSource.DataError
        Dim strMsg As String
        strMsg = strGeneralError & vbNewLine &
                 "MesstellenBindingSource" & vbNewLine &
                 "Error message:" & vbNewLine &
                 e.Exception.Message & vbNewLine &
                 e.Exception.Source

        MessageBox.Show(strMsg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub dtpStart_ValueChanged(sender As Object, e As EventArgs) Handles dtpStart.ValueChanged
        ' Setting Value here raises ValueChanged again. The nested call finds start equal to end
        ' and only reapplies the filter.
        If dtpStart.Value > dtpEnde.Value Then
            dtpStart.Value = dtpEnde.Value
        End If

        SetMeasurementFilter()
    End Sub

    Private Sub dtpEnde_ValueChanged(sender As Object, e As EventArgs) Handles dtpEnde.ValueChanged
        ' The same rule holds from the other side: the end never falls before the start.
        If dtpEnde.Value < dtpStart.Value Then
            dtpEnde.Value = dtpStart.Value
        End If

        SetMeasurementFilter()
    End Sub

#End Region 'BindingSource handlers

#Region "TabPages update"

    Private Sub tpMesspunkte_Leave(sender As System.Object, e As System.EventArgs) Handles tpMesspunkte.Leave
        ' --- Update the DataSets ---
        Me.Cursor = Cursors.WaitCursor
        ' Leaving the measuring-point tab commits edits in all three binding sources and writes
        ' the dataset to the database.
        Me.Validate()
        Me.MesstellenBindingSource.EndEdit()
        Me.MessorteMesstellenBindingSource.EndEdit()
        Me.Messstellen_MesswerteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Me.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub tpMesswerte_Enter(sender As System.Object, e As System.EventArgs) Handles tpMesswerte.Enter
        ' --- Update the Messwerte DataSets ---
        If dgvMesswerte.Visible Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Messwerte is reloaded so rows changed on other tabs or directly in the database appear.
        Me.MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
        Me.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

End Class

' Filters the measurement grid by the selected measuring mode and date range, sets the grid
' headers, chart legends and axis title to match, and handles editing of the zone limits and
' measuring-point details. The text boxes follow one pattern: TextChanged and Validating run a
' validator that only colours the box and sets or clears an epMain error, while Leave or the Enter
' key commits through Messtellenupdate, sometimes followed by FillTreeView, Colorit and
' UpdateChart. The shared flag bClosing is set when a point is deleted and cleared when grid rows
' are removed, and most handlers exit while it is set. bMessortÄndern makes the location combo box
' save only after a mouse interaction, and Colorit paints value cells by comparing each value with
' the three zone limits.
Imports System.Data.SqlServerCe
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Bug workaround
    '-> Set bClosing = True before bClosing will be set TRUE after an event

    'SWITCHES

    Private Sub SetMeasurementFilter()
        'Setup Default Headers
        Try
            ' Mode 6 shows revolution and temperature in the two value columns, and every other
            ' mode shows RMS and PEAK. If the comparison throws, for example when there is no
            ' SelectedValue, the Catch falls back to RMS and PEAK.
            If MessmodusComboBox.SelectedValue = 6 Then
                DataGridViewTextBoxColumn41.HeaderText = My.Resources.strRevolution
                DataGridViewTextBoxColumn42.HeaderText = My.Resources.strTemperature
            Else
                DataGridViewTextBoxColumn41.HeaderText = My.Resources.strRMSValue
                DataGridViewTextBoxColumn42.HeaderText = My.Resources.strPEAKValue
            End If
        Catch ex As Exception
            DataGridViewTextBoxColumn41.HeaderText = My.Resources.strRMSValue
            DataGridViewTextBoxColumn42.HeaderText = My.Resources.strPEAKValue
        End Try

        'Setup Default Legend Names
        Try
            ' The legends are reset and series 4 is enabled again on every call, so modes 6 and 7
            ' below only change what differs. Without this, a previous mode 7 call would leave
            ' series 4 hidden. A missing series is ignored by the empty Catch.
            MesswerteChart.Series(4).LegendText = My.Resources.strPEAKValue
            MesswerteChart.Series(5).LegendText = My.Resources.strRMSValue
            MesswerteChart.Series(4).Enabled = True
        Catch ex As Exception

        End Try

        ' The end date is moved to 23:59:59 of the chosen day so that measurements taken during
        ' that last day pass the "Datum <=" test. For example, any time on the chosen end day
        ' becomes that day at 23:59:59, while dtpStart keeps its own time of day.
        Dim dEndedatum As New Date(dtpEnde.Value.Year, dtpEnde.Value.Month, dtpEnde.Value.Day, 23, 59, 59)
        Try
            ' Select Case True takes the first case whose comparison is True. Modes 0 and 1 select
            ' mm/s, 2 to 4 select m/s^2, 5 selects mm, 6 selects 1/min and 7 selects K(t), and any
            ' other value keeps only the date range. The dates are concatenated into the row
            ' filter in their string form.
            Select Case True
                Case MessmodusComboBox.SelectedValue = 0
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'mm/s' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    MesswerteChart.ChartAreas(0).AxisY.Title = "mm/s"
                Case MessmodusComboBox.SelectedValue = 1
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'mm/s' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    MesswerteChart.ChartAreas(0).AxisY.Title = "mm/s"
                Case MessmodusComboBox.SelectedValue = 2
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'm/s^2' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    MesswerteChart.ChartAreas(0).AxisY.Title = "m/s²"
                Case MessmodusComboBox.SelectedValue = 3
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'm/s^2' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    MesswerteChart.ChartAreas(0).AxisY.Title = "m/s²"
                Case MessmodusComboBox.SelectedValue = 4
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'm/s^2' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    MesswerteChart.ChartAreas(0).AxisY.Title = "m/s²"
                Case MessmodusComboBox.SelectedValue = 5
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = 'mm' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    MesswerteChart.ChartAreas(0).AxisY.Title = "mm"
                Case MessmodusComboBox.SelectedValue = 6
                    Messstellen_MesswerteBindingSource.Filter = "Einheit = '1/min' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    Try
                        MesswerteChart.Series(4).LegendText = My.Resources.strTemperature
                        MesswerteChart.Series(5).LegendText = My.Resources.strRevolution
                        ' Mode 6 filters on the 1/min unit but labels series 4 as temperature and
                        ' series 5 as revolution, so the axis title names both units.
                        MesswerteChart.ChartAreas(0).AxisY.Title = "1/min | °C"
                    Catch ex As Exception

                    End Try
                Case MessmodusComboBox.SelectedValue = 7
                    ' In row-filter expressions AND binds tighter than OR, so when the grid is
                    ' visible, m/s^2 rows with BasisKt = TRUE are included whatever their date,
                    ' alongside the K(t) rows in range.
                    If dgvMessstellen_Messwerte.Visible Then
                        Messstellen_MesswerteBindingSource.Filter = "Einheit = 'K(t)' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "' OR Einheit = 'm/s^2' AND BasisKt = TRUE"
                    Else
                        Messstellen_MesswerteBindingSource.Filter = "Einheit = 'K(t)' AND Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
                    End If
                    Try
                        MesswerteChart.Series(5).LegendText = "K(t)"
                        MesswerteChart.ChartAreas(0).AxisY.Title = "K"
                        ' Mode 7 plots only series 5, so series 4 is hidden here and re-enabled by
                        ' the reset at the top on the next call.
                        MesswerteChart.Series(4).Enabled = False
                    Catch ex As Exception

                    End Try
                Case Else
                    'Default filter
                    Messstellen_MesswerteBindingSource.Filter = "Datum >= '" & dtpStart.Value & "' AND Datum <= '" & dEndedatum & "'"
            End Select
        Catch ex As Exception
            ' Any failure while building or applying the filter clears it, so the binding source
            ' shows all rows instead of keeping an earlier filter.
            Messstellen_MesswerteBindingSource.Filter = ""
        End Try
    End Sub

#Region "Eventhandling"

    Private Sub MessOrtIDComboBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MessOrtIDComboBox.MouseUp
        ' The flag marks a user interaction, so that SelectedIndexChanged saves only after the
        ' user touched the combo box and not on index changes raised by data binding.
        bMessortÄndern = True
    End Sub

    Private Sub MessOrtIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessOrtIDComboBox.SelectedIndexChanged
        If bClosing Then Exit Sub
        If Not bMessortÄndern Then Exit Sub
        Try

            Call Messtellenupdate()
            ' The flag is cleared before the tree is rebuilt, so index changes raised during
            ' FillTreeView do not run the update again. It is also cleared in the Catch.
            bMessortÄndern = False
            Call FillTreeView()

        Catch ex As Exception
            Dim strErrmsg As String = My.Resources.strGeneralError & vbNewLine & _
            "cbxMessortID_SelectedIndexChanged" & vbNewLine & _
            "Error message:" & vbNewLine & ex.Message & vbNewLine & My.Resources.strContactSupport
            MessageBox.Show(strErrmsg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            bMessortÄndern = False
        End Try
    End Sub

    Private Sub MessstellenDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessstellenDeleteItem.Click
        ' Deleting a point sets bClosing so the guarded text box handlers do nothing while the row
        ' goes away. The RowsRemoved handler below clears the flag again.
        bClosing = True
    End Sub
    Private Sub dgvMesstellen_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dgvMesstellen.RowsRemoved
        bClosing = False
    End Sub

    'Grenzwert TextBoxes
    Private Sub txtZoneLimit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bClosing Then Exit Sub
        Dim txtBox As TextBox = CType(sender, TextBox)
        ' Only validates and colours the box; nothing is saved until the box is left.
        Call ValidateLimitTextBox(txtBox)
    End Sub
    Private Sub txtZoneLimit_Validating(ByVal sender As System.Object, ByVal e As CancelEventArgs)
        If bClosing Then Exit Sub
        Dim txtBox As TextBox = CType(sender, TextBox)
        Call ValidateLimitTextBox(txtBox)
    End Sub
    Private Sub txtZoneLimit_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bClosing Then Exit Sub
        Try
            Dim txtBox As TextBox = CType(sender, TextBox)
            ' Only a valid limit ("-" or a number) is saved. After saving, the tree is rebuilt,
            ' the grid cells are recoloured from the new limits and the chart is redrawn.
            If ValidateLimitTextBox(txtBox) Then
                Call Messtellenupdate()
                Call FillTreeView()
                Call Colorit()
                Call UpdateChart(False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The zone colour set by the validator is shown only while editing. Leaving the box always
        ' restores the original background, whether the value was valid or an error was shown.
        sender.BackColor = myOriginalBackcolor
    End Sub
    ''' <summary>
    ''' Empty text is turned into "-", which stands for "no limit" and is always accepted. Any other
    ''' text must pass IsNumeric, and the box is then coloured by whether its name contains AB, BC
    ''' or CD. Writing "-" raises TextChanged again, which re-runs this check on "-" and returns
    ''' True.
    ''' </summary>
    Private Function ValidateLimitTextBox(ByVal txtbox As TextBox) As Boolean
        epMain.Icon = My.Resources.Annotate_info
        'Validieren der Daten
        If txtbox.Text = "" Then
            txtbox.Text = "-"
        End If
        If txtbox.Text = "-" Then
            Call epMain.SetError(txtbox, "")
            txtbox.BackColor = Color.White
            txtbox.SelectAll()
            Return True
        ElseIf Not IsNumeric(txtbox.Text) Then
            txtbox.BackColor = Color.White
            Call epMain.SetError(txtbox, My.Resources.strOnlyNumeric)
            epMain.SetIconPadding(txtbox, 1)
            txtbox.SelectAll()
            Return False
        End If
        Call epMain.SetError(txtbox, "")
        ' The colours match the zone that starts at each limit in Colorit: at or above AB is
        ' LimeGreen, at or above BC is Orange, and at or above CD is OrangeRed.
        Select Case True
            Case txtbox.Name.Contains("AB")
                txtbox.BackColor = Color.LimeGreen
            Case txtbox.Name.Contains("BC")
                txtbox.BackColor = Color.Orange
            Case txtbox.Name.Contains("CD")
                txtbox.BackColor = Color.OrangeRed
        End Select
        Return True
    End Function
    Private Sub txtZoneLimit_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter saves and rebuilds the tree straight away, then moves focus to the next control in
        ' tab order, forwards and wrapping around.
        If e.KeyCode = Keys.Enter Then
            Call Messtellenupdate()
            Call FillTreeView()
            Dim txtBox As TextBox = CType(sender, TextBox)
            Call Me.SelectNextControl(txtBox, True, True, True, False)
        End If
    End Sub

    Public Sub Colorit(Optional ByVal IgnoreVisible As Boolean = False)
        ' IgnoreVisible lets callers recolour the grid even while it is hidden; otherwise a hidden
        ' grid is skipped.
        If Not IgnoreVisible AndAlso Not dgvMessstellen_Messwerte.Visible Then Exit Sub
        Dim ABWert, BCWert, CDWert As Double
        Dim intValueColumn, i As Integer
        Dim tWert As Double

        ' With zone display off, both value cells (RMS in column 2, PEAK in column 3) take the
        ' back colour of cell 0 of their row, which clears any earlier zone colouring.
        If Not tsmiDisplayZones.Checked Then
            For i = 0 To dgvMessstellen_Messwerte.Rows.Count - 1
                dgvMessstellen_Messwerte.Rows(i).Cells(2).Style.BackColor = dgvMessstellen_Messwerte.Rows(i).Cells(0).Style.BackColor
                dgvMessstellen_Messwerte.Rows(i).Cells(3).Style.BackColor = dgvMessstellen_Messwerte.Rows(i).Cells(0).Style.BackColor
            Next
            Exit Sub
        End If

        ' The RMS setting chooses which single value column is coloured. Both columns are reset
        ' first in the loop, so the other one shows no zone colour.
        If My.Settings.RMS Then
            intValueColumn = 2
        Else
            intValueColumn = 3
        End If

        For i = 0 To dgvMessstellen_Messwerte.Rows.Count - 1
            dgvMessstellen_Messwerte.Rows(i).Cells(2).Style.BackColor = dgvMessstellen_Messwerte.Rows(i).Cells(0).Style.BackColor
            dgvMessstellen_Messwerte.Rows(i).Cells(3).Style.BackColor = dgvMessstellen_Messwerte.Rows(i).Cells(0).Style.BackColor
            tWert = dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Value
            Try
                ' A limit that is not a number, such as "-", makes CDbl throw and is treated as 0,
                ' which means that limit is not set.
                ABWert = CDbl(txtZoneLimitAB.Text)
            Catch ex As Exception
                ABWert = 0
            End Try
            Try
                BCWert = CDbl(txtZoneLimitBC.Text)
            Catch ex As Exception
                BCWert = 0
            End Try
            Try
                CDWert = CDbl(txtZoneLimitCD.Text)
            Catch ex As Exception
                CDWert = 0
            End Try
            ' Cases are tested in order. With AB=2.8, BC=4.5 and CD=7.1, a value of 1.0 is
            ' GreenYellow, 3.0 is LimeGreen, 5.0 is Orange and 8.0 is OrangeRed. With only AB set,
            ' any value of at least AB stays LimeGreen. With CD unset, any value of at least BC is
            ' Orange. If no case fits, the cell keeps the row's base colour.
            Select Case True
                ' All three limits at 0 means no zones are defined, so the cell keeps the row's
                ' base colour.
                Case ABWert = 0 And BCWert = 0 And CDWert = 0
                    dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Style.BackColor = dgvMessstellen_Messwerte.Rows(i).Cells(0).Style.BackColor
                Case tWert < ABWert
                    dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Style.BackColor = Color.GreenYellow
                Case ABWert <= tWert And (tWert < BCWert Or (CDWert = 0 And BCWert = 0))
                    dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Style.BackColor = Color.LimeGreen
                Case BCWert <= tWert And (tWert < CDWert Or CDWert = 0)
                    dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Style.BackColor = Color.Orange
                Case CDWert <= tWert And CDWert <> 0
                    dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Style.BackColor = Color.OrangeRed
                Case Else
                    dgvMessstellen_Messwerte.Rows(i).Cells(intValueColumn).Style.BackColor = dgvMessstellen_Messwerte.Rows(i).Cells(0).Style.BackColor
            End Select
        Next
    End Sub

    Private Sub BemerkungenTextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BemerkungenTextBox1.KeyUp
        Call txtID_KeyUp(sender, e)
    End Sub
    Private Sub BemerkungenTextBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BemerkungenTextBox1.Leave
        If bClosing Then Exit Sub
        ' The background is restored before saving, so the edit highlight is removed even if the
        ' save fails. A failure is only reported and does not stop the focus change.
        sender.BackColor = myOriginalBackcolor
        Try
            Call Messtellenupdate()
        Catch ex As Exception
            Dim strErrmsg As String = _
            My.Resources.strGeneralError & vbNewLine & _
            "BemerkungenTextBox1_Leave" & vbNewLine & _
            "Error message:" & vbNewLine & ex.Message & vbNewLine & My.Resources.strContactSupport
            MessageBox.Show(strErrmsg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Bauteil TextBox
    Private Sub BauteilTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BauteilTextBox.TextChanged
        If bClosing Then Exit Sub
        Dim txtBox As TextBox = CType(sender, TextBox)
        Call ValidateTextBox(txtBox)
    End Sub
    Private Sub BauteilTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BauteilTextBox.Validated
        If bClosing Then Exit Sub
        Dim txtBox As TextBox = CType(sender, TextBox)
        Call ValidateTextBox(txtBox)
    End Sub
    Private Sub BauteilTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BauteilTextBox.KeyUp
        Call txtID_KeyUp(sender, e)
    End Sub
    Private Sub BauteilTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BauteilTextBox.Leave
        If bClosing Then Exit Sub
        ' Same as the remarks box: restore the background, then save, and show any error as a
        ' message.
        sender.BackColor = myOriginalBackcolor
        Try
            Call Messtellenupdate()
        Catch ex As Exception
            Dim strErrmsg As String = _
                My.Resources.strGeneralError & vbNewLine & _
                "BauteilTextBox_Leave" & vbNewLine & _
                "Error message:" & vbNewLine & ex.Message & vbNewLine & My.Resources.strContactSupport
            MessageBox.Show(strErrmsg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Messpunktnummer TextBox
    Private Sub txtMesspunktNr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMesspunktNr.TextChanged
        If bClosing Then Exit Sub
        Dim txtBox As TextBox = CType(sender, TextBox)
        ' Only validates; the point number is saved on Leave.
        Call ValidateNumberTextBox(txtBox)
    End Sub
    Private Sub txtMesspunktNr_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMesspunktNr.Validating
        ' Unlike TextChanged and Leave, this handler runs even while bClosing is set.
        Dim txtBox As TextBox = CType(sender, TextBox)
        Call ValidateNumberTextBox(txtBox)
    End Sub
    Private Sub txtMesspunktNr_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMesspunktNr.Leave
        If bClosing Then Exit Sub
        sender.BackColor = myOriginalBackcolor
        Dim txtBox As TextBox = CType(sender, TextBox)
        ' Only a valid number is saved; an invalid entry keeps its error icon and is not written.
        If ValidateNumberTextBox(txtBox) Then
            Call Messtellenupdate()
        End If
    End Sub

    'Winkellage TextBox
    Private Sub txtWinkellage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWinkellage.TextChanged
        If bClosing Then Exit Sub
        Dim txtBox As TextBox = CType(sender, TextBox)
        Call ValidateNumberTextBox(txtBox)
    End Sub
    Private Sub txtWinkellage_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWinkellage.Validating
        Dim txtBox As TextBox = CType(sender, TextBox)
        Call ValidateNumberTextBox(txtBox)
    End Sub
    Private Sub txtWinkellage_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWinkellage.Leave
        If bClosing Then Exit Sub
        sender.BackColor = myOriginalBackcolor
        Dim txtBox As TextBox = CType(sender, TextBox)
        ' Same commit rule as the point number, with the 0 to 360 range checked by the validator.
        If ValidateNumberTextBox(txtBox) Then
            Call Messtellenupdate()
        End If
    End Sub

    Private Sub txtMesspunktNr_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMesspunktNr.KeyUp
        Call txtID_KeyUp(sender, e)
    End Sub
    Private Sub txtWinkellage_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWinkellage.KeyUp
        Call txtID_KeyUp(sender, e)
    End Sub

    ''' <summary>
    ''' Returns True for "-" (empty) or a whole number in range. Text containing "." or "," is
    ''' rejected before IsNumeric, because IsNumeric would accept "12,5" or "3.5". The caret is
    ''' placed at the end of the text so typing can continue.
    ''' </summary>
    Private Function ValidateNumberTextBox(ByVal TextBox As TextBox) As Boolean
        epMain.Icon = My.Resources.Annotate_info
        'Validieren der Daten
        If TextBox.Text = "" Then
            ' Writing "-" raises TextChanged again, whose handler re-runs this check and accepts
            ' it.
            TextBox.Text = "-"
        End If
        If TextBox.Text = "-" Then
            Call epMain.SetError(TextBox, "")
            Return True
        ElseIf TextBox.Text.Contains(".") Or TextBox.Text.Contains(",") Then
            Call epMain.SetError(TextBox, My.Resources.strOnlyInteger)
            epMain.SetIconPadding(TextBox, 1)
            TextBox.SelectionStart = TextBox.Text.Length
            Return False
        ElseIf Not IsNumeric(TextBox.Text) OrElse Math.Abs(CDbl(TextBox.Text)) > Integer.MaxValue Then
            ' A number past the Integer range is refused too, so that CInt below cannot overflow.
            Call epMain.SetError(TextBox, My.Resources.strOnlyInteger)
            epMain.SetIconPadding(TextBox, 1)
            TextBox.SelectionStart = TextBox.Text.Length
            Return False
        End If

        ' The control name picks the range: the point number must be 0 or more, and any other box
        ' using this validator is treated as an angle from 0 to 360. For example, "-5" fails here
        ' as a point number, and "370" fails as an angle.
        If TextBox.Name = "txtMesspunktNr" Then
            If CInt(TextBox.Text) < 0 Then
                Call epMain.SetError(TextBox, My.Resources.strOnlyInteger)
                epMain.SetIconPadding(TextBox, 1)
                ' Selects the last typed character so the user can overwrite it directly.
                TextBox.SelectionStart = TextBox.Text.Length - 1
                TextBox.SelectionLength = 1
                Return False
            End If
        Else
            If CInt(TextBox.Text) < 0 Or CInt(TextBox.Text) > 360 Then
                Call epMain.SetError(TextBox, My.Resources.strOnlyIntegerUp360)
                epMain.SetIconPadding(TextBox, 1)
                TextBox.SelectionStart = TextBox.Text.Length
                Return False
            End If
        End If
        ' Reaching this point means the value passed every check, so any earlier error icon is
        ' removed.
        Call epMain.SetError(TextBox, "")
        Return True
    End Function
#End Region

End Class

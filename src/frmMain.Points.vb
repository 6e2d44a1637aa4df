' Maintains the measurement points (Messtellen) on the main form: it reloads them when their tab
' is entered and imports a device reply of fixed-width text records into the SQL CE database,
' showing progress as it goes. It also saves edits through the table adapter manager and checks
' the ID text boxes as the user types. The flag bClosing is shared: it is set while data is bound,
' and the TextChanged, Leave and KeyUp handlers (and the txtIDPart2 Validating handler) return
' early while it is set. The flag bMessmodusändern lets only a mouse-started mode change write
' back, and the value and maximum of frmProgress's bar are saved and put back on the import's exit
' paths.
Option Explicit On
Imports System.IO.Ports
Imports System.String
Imports System.Threading
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub tpMesspunkte_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpMesspunkte.Enter
        If bMesspunktändern = False AndAlso gbMesspunkteDetails.Visible = True Then 'Die Seite wurde von einem Messpunkt aufgerufen und wird erneut aufgerufen, braucht aber nicht neu geladen zu werden
            Exit Sub
        End If
        ' bClosing stays True while Fill rebinds the detail controls, so the change handlers below
        ' return instead of checking or writing back values that are only half loaded.
        bClosing = True
        Cursor = Cursors.WaitCursor
        MesstellenTableAdapter.Fill(VM2XDataSet.Messtellen)
        Refresh()
        ' With no measurement points there is no current row to edit, so the details group is
        ' disabled.
        If VM2XDataSet.Messtellen.Rows.Count = 0 Then
            gbMesspunkteDetails.Enabled = False
        Else
            gbMesspunkteDetails.Enabled = True
        End If
        bClosing = False
        ' The combo is rebuilt from scratch on every entry, so entries do not pile up; each reads
        ' "column0 - column1" from the Messorte rows already in the dataset, which are not
        ' refilled here.
        If tscbxNeuerMessort.Items.Count <> 0 Then
            tscbxNeuerMessort.Items.Clear()
        End If
        If VM2XDataSet.Messorte.Rows.Count <> 0 Then
            Dim drMs As DataRow
            For Each drMs In VM2XDataSet.Messorte.Rows 'Messtellenliste der Messstellen erzeugen 3 Stn M001"
                tscbxNeuerMessort.Items.Add(drMs.Item(0) & " - " & drMs.Item(1))
            Next
        End If
        Colorit(True)
        UpdateChart(True)
        Me.Refresh()
        Cursor = Cursors.Default
    End Sub

    '===============================================================================================================================================

    Private Sub StoreMeasurementPoints(ByVal Points As Byte())
        ' The progress form is shared with the caller, so its bar value and maximum are saved here
        ' and put back before the method returns.
        Dim pbstartvalue As Integer = frmProgress.pbProgress.Value
        Dim pbmaxvalue As Integer = frmProgress.pbProgress.Maximum

        'Den ReplayReader auswählen und auslesen
        frmProgress.lblFortschritt.Text = ""
        frmProgress.lblFortschritt.Visible = True
        frmProgress.lblInfo.Text = My.Resources.strDatenaufbereiten
        frmProgress.Refresh()
        Thread.Sleep(100)

        Dim t As Long 'Differenz ab dem Code ausgeführt wird
        Dim strRecords() As String = {}
        Dim strReply As String = ""
        ' Each byte becomes one character through Chr, and GlobalerCode.UpdateWindow is called
        ' with each byte's index.
        For intZeichen As Integer = 0 To Points.Length - 1
            strReply += Chr(Points(intZeichen))
            GlobalerCode.UpdateWindow(intZeichen)
        Next
        Try
            ' A reply of exactly "/n", or one containing "no data", counts as empty; the thrown
            ' exception jumps to the Catch, which restores the progress form and leaves before any
            ' database work.
            If strReply = "/n" Then
                Throw New ArgumentException
            End If
            If strReply.Contains("no data") = True Then
                Throw New ArgumentException
            End If
            strReply = strReply.Replace("/a", "")
            strRecords = strReply.Split(ControlChars.Cr)
        Catch ex As Exception
            frmProgress.lblInfo.Text = My.Resources.strWait
            frmProgress.pbProgress.Value = pbstartvalue
            frmProgress.pbProgress.Maximum = pbmaxvalue
            frmProgress.lblFortschritt.Text = ""
            frmProgress.lblFortschritt.Visible = False
            frmProgress.Refresh()
            Thread.Sleep(100)
            Exit Sub
        End Try

        ' From here the bar shows percent (0 to 100) for the record loop.
        frmProgress.pbProgress.Maximum = 100
        frmProgress.pbProgress.Value = 0
        frmProgress.lblInfo.Text = My.Resources.strUpdatePoints
        frmProgress.Refresh()
        Thread.Sleep(100)
        'In diesem Code wird die Zeile ausgelesen, der Kanal wird aktiviert und der Kanalname eingetragen
        Dim dtNow As Date = Now
        ' iCount is 1-based and only advances for non-empty lines, while the percentage and time
        ' estimate below divide by the count of all split parts, empty ones included.
        Dim iCount As Integer = 1
        Try
            Dim ceConnection As SqlCeConnection = New SqlCeConnection(My.Settings.VM2XConnectionString)
            ceConnection.Open()
            Try
                Using ceComm As New SqlCeCommand
                    ceComm.Connection = ceConnection
                    'Verarbeitung der Inhaltszeilen
                    Dim strZeile As String
                    For Each strZeile In strRecords
                        If strZeile = "" Then
                            Continue For
                        End If
                        ' Messpunktinformationen einlesen    
                        ' VM2x-Print-Format: | Id.18-9588-41742-54 -      6 Stn M001 P001     6 Stn Einlass      6 Stn Kreislauf III HP3012 |         16        17        28        39        40        51        52        63                               70        77        87        97                108              122                                     148

                        Dim strMPID As String = strZeile.Substring(0, 16)
                        Dim strMPBez1 As String = strZeile.Substring(17, 10)
                        Dim strMPBez2 As String = strZeile.Substring(28, 10)
                        Dim strMPMMd As String = strZeile.Substring(39, 1)
                        Dim intMPMMd As Integer = CInt(strMPMMd)
                        ' Errors from the database calls are shown per record, and the rest of the
                        ' records go on.
                        Try
                            ' This is an upsert done as count then insert or update; the one
                            ' command object is reused, so its parameters are cleared before each
                            ' statement.
                            ceComm.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE ID = @ID"
                            ceComm.Parameters.Clear()
                            ceComm.Parameters.AddWithValue("@ID", strMPID)
                            ' A scrollable result set is needed so ReadFirst can move to the
                            ' single COUNT row.
                            Dim ceDRRo As SqlCeResultSet = ceComm.ExecuteResultSet(ResultSetOptions.Scrollable)
                            ceDRRo.ReadFirst()
                            Dim intCount As Integer = ceDRRo(0)
                            ceDRRo.Close()

                            If intCount = 0 Then
                                ceComm.CommandText = "INSERT INTO Messtellen (ID, Bezeichnung_1, Bezeichnung_2, Messmodus) VALUES (@ID, @Bez1, @Bez2, @Modus)"
                                ceComm.Parameters.Clear()
                                ceComm.Parameters.AddWithValue("@ID", strMPID)
                                ceComm.Parameters.AddWithValue("@Bez1", strMPBez1)
                                ceComm.Parameters.AddWithValue("@Bez2", strMPBez2)
                                ceComm.Parameters.AddWithValue("@Modus", intMPMMd)
                                ceComm.ExecuteNonQuery()
                            Else
                                ceComm.CommandText = "UPDATE Messtellen SET Bezeichnung_1 = @Bez1, Bezeichnung_2 = @Bez2, Messmodus = @Modus WHERE ID = @ID"
                                ceComm.Parameters.Clear()
                                ceComm.Parameters.AddWithValue("@Bez1", strMPBez1)
                                ceComm.Parameters.AddWithValue("@Bez2", strMPBez2)
                                ceComm.Parameters.AddWithValue("@Modus", intMPMMd)
                                ceComm.Parameters.AddWithValue("@ID", strMPID)
                                ceComm.ExecuteNonQuery()
                            End If
                        Catch ex As Exception
                            MessageBox.Show(strMPID & vbNewLine & ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                        ' Worked example: the 5th record of 20 parts gives (5 / 20) * 100 = 25
                        ' percent.
                        frmProgress.pbProgress.Value = (iCount / strRecords.Length) * 100
                        t = (Now.Subtract(dtNow)).Ticks
                        ' Remaining time is the elapsed time per record times the parts left: 10 s
                        ' after 4 of 20 gives 20 * 10 / 4 - 10 = 40 s, shown as "00:40".
                        ' TimeSpan.Minutes drops whole hours.
                        t = (((strRecords.Length * t) / iCount - t))
                        frmProgress.lblFortschritt.Text = CStr(iCount) & My.Resources.strRecordsprocessed & Format(TimeSpan.FromTicks(t).Minutes, "00") & ":" & Format(TimeSpan.FromTicks(t).Seconds, "00")
                        frmProgress.Refresh()
                        iCount += 1
                    Next
                    ceComm.Connection.Close()
                End Using
                ceConnection.Close()
                ceConnection.Dispose()

                ' The bar is filled and held for 500 ms so the finished state can be seen before
                ' the caller's values are put back.
                frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
                frmProgress.Refresh()
                Thread.Sleep(500)

                frmProgress.pbProgress.Value = pbstartvalue
                frmProgress.pbProgress.Maximum = pbmaxvalue
                frmProgress.lblInfo.Text = My.Resources.strWait
                frmProgress.lblFortschritt.Text = ""
                frmProgress.lblFortschritt.Visible = False
                frmProgress.Refresh()
                Thread.Sleep(100)
            Catch ex As Exception
                ceConnection.Close()
                ceConnection.Dispose()
                frmProgress.lblInfo.Text = My.Resources.strWait
                frmProgress.pbProgress.Value = pbstartvalue
                frmProgress.pbProgress.Maximum = pbmaxvalue
                frmProgress.lblFortschritt.Text = ""
                frmProgress.lblFortschritt.Visible = False
                frmProgress.Refresh()
                Thread.Sleep(100)
                Exit Sub
            End Try
        Catch ex As System.Exception
            ceconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: Validate and EndEdit push pending control and binding edits into the dataset
    ''' before UpdateAll writes every changed table. MIMOSAUpdate and FillTreeView then refresh the
    ''' views that depend on the saved data.
    ''' </summary>
    Private Sub SpeichernToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessstellenSpeichern.Click
        Cursor = Cursors.WaitCursor
        Validate()
        MesstellenBindingSource.EndEdit()
        MesswerteBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(VM2XDataSet)
        MIMOSAUpdate()
        FillTreeView()
        Refresh()
        Cursor = Cursors.Default
    End Sub

#Region "Messortdaten auflisten"
    Private Sub dgvMesstellen_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMesstellen.CellMouseMove
        If e.ColumnIndex = 5 Then 'Spalte mit der laufenden Nummer
            ' RowIndex -1 is the header row, so the hand cursor shows only over data cells of the
            ' link column.
            If e.RowIndex >= 0 Then
                Cursor = Cursors.Hand
            Else
                Cursor = Cursors.Default
            End If
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub dgvMesstellen_MouseLeave(sender As Object, e As EventArgs) Handles dgvMesstellen.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub dgvMesstellen_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMesstellen.CellContentClick
        Try
            If e.ColumnIndex = 5 Then 'Spalte mit der laufenden Nummer
                ' Find gives the index of the Messorte row whose lfdNr equals the clicked cell;
                ' the tab switches first, then the binding position moves to that row. Errors,
                ' such as a header click with RowIndex -1, are swallowed.
                Dim drowsel As Integer = MessorteBindingSource.Find("lfdNr", dgvMesstellen.Rows(e.RowIndex).Cells(5).Value)
                tcMain.SelectedTab = tpMessort
                MessorteBindingSource.Position = drowsel
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LfdNrTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LfdNrTextBox1.TextChanged
        ' This runs on every text change, including changes made by data binding, since there is
        ' no bClosing check.
        MIMOSAUpdate()
    End Sub

#End Region

#Region "Messstellentextbox"

    ''' <summary>
    ''' TextChanged is ignored while loading; the Validating handler for part 1 has no such check,
    ''' unlike the one for part 2.
    ''' </summary>
    Private Sub txtIDPart1_TextChanged(sender As Object, e As EventArgs) Handles txtIDPart1.TextChanged
        If bClosing Then
            Exit Sub
        End If
        Dim txtbox As TextBox = sender
        ValidateTextBox(txtbox)
    End Sub

    Private Sub txtIDPart1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIDPart1.Validating
        Dim txtbox As TextBox = sender
        ValidateTextBox(txtbox)
    End Sub

    Private Sub txtIDPart2_TextChanged(sender As Object, e As EventArgs) Handles txtIDPart2.TextChanged
        If bClosing Then
            Exit Sub
        End If
        Dim txtbox As TextBox = sender
        ValidateTextBox(txtbox)
    End Sub

    Private Sub txtIDPart2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtIDPart2.Validating
        If bClosing Then
            Exit Sub
        End If
        Dim txtbox As TextBox = sender
        ValidateTextBox(txtbox)
    End Sub

    ''' <summary>
    ''' Only uppercase A to Z, digits 0 to 9 and space are kept. Example: "ab1 C" becomes "1 C", the
    ''' text is selected, the error icon is shown and False is returned. An empty box clears the
    ''' error and passes.
    ''' </summary>
    Private Function ValidateTextBox(txtbox As TextBox) As Boolean
        epMain.Icon = My.Resources.Annotate_info
        If txtbox.Text = "" Then
            epMain.SetError(txtbox, "")
            Return True
        End If
        Dim strConvert As String = ""
        Dim bNotOK As Boolean = False
        For Each c As Char In txtbox.Text
            If Asc(c) < 65 Or Asc(c) > 90 Then 'Ungleich Ascii A bis Z (65 bis 90)
                If Asc(c) = 32 Then 'Leerzeichen
                    strConvert += c
                ElseIf Asc(c) >= 48 And Asc(c) <= 57 Then 'Zahl
                    strConvert += c
                Else
                    bNotOK = True
                End If
            Else
                strConvert += c
            End If
        Next
        If bNotOK = True Then
            ' Setting Text fires TextChanged again, and that nested check passes and clears the
            ' error; the SetError after it then shows the message again, so the error stays
            ' visible.
            txtbox.Text = strConvert
            txtbox.SelectAll()
            epMain.SetError(txtbox, My.Resources.strWrongIDText)
            epMain.SetIconPadding(txtbox, 1)
            Return False
        Else
            epMain.SetError(txtbox, "")
            Return True
        End If
    End Function

    Private Sub txtIDPart1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtIDPart1.KeyUp
        txtID_KeyUp(sender, e)
    End Sub

    Private Sub txtIDPart2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtIDPart2.KeyUp
        txtID_KeyUp(sender, e)
    End Sub

    Private Sub txtID_KeyUp(sender As Object, e As KeyEventArgs)
        If bClosing Then
            Exit Sub
        End If
        Try
            ' Enter writes the point through Messtellenupdate, then moves focus forward to the
            ' next tab stop without wrapping. Leaving the box also fires Leave, which calls
            ' Messtellenupdate a second time.
            If e.KeyCode = Keys.Return Then
                Messtellenupdate()
                Dim txtbox As TextBox = sender
                SelectNextControl(txtbox, True, True, True, False)
            End If
        Catch ex As Exception
            Dim msg As String = My.Resources.strGeneralError & vbCrLf & "txtxID_KeyUp" & vbCrLf & "Error message:" & vbCrLf & ex.Message & vbCrLf & My.Resources.strContactSupport
            MessageBox.Show(msg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub txtIDPart1_Leave(sender As Object, e As EventArgs) Handles txtIDPart1.Leave
        If bClosing Then
            Exit Sub
        End If
        ' The back colour is reset to myOriginalBackcolor before the write, so it is reset even if
        ' Messtellenupdate fails.
        sender.BackColor = myOriginalBackcolor
        Try
            Messtellenupdate()
        Catch ex As Exception
            Dim msg As String = My.Resources.strGeneralError & vbCrLf & "txtIDPart1_Leave" & vbCrLf & "Error message:" & vbCrLf & ex.Message & vbCrLf & My.Resources.strContactSupport
            MessageBox.Show(msg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtIDPart2_Leave(sender As Object, e As EventArgs) Handles txtIDPart2.Leave
        If bClosing Then
            Exit Sub
        End If
        sender.BackColor = myOriginalBackcolor
        Try
            Messtellenupdate()
        Catch ex As Exception
            Dim msg As String = My.Resources.strGeneralError & vbCrLf & "txtIDPart2_Leave" & vbCrLf & "Error message:" & vbCrLf & ex.Message & vbCrLf & My.Resources.strContactSupport
            MessageBox.Show(msg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

    Private Sub MessmodusComboBox_MouseUp(sender As Object, e As MouseEventArgs) Handles MessmodusComboBox.MouseUp
        ' A mouse-up marks the next index change as made by the user; changes made by binding
        ' leave this False and are not written back.
        bMessmodusändern = True
    End Sub

    Private Sub MessmodusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MessmodusComboBox.SelectedIndexChanged
        ' The filter is applied before the guards, so it follows every mode change, including
        ' those made while loading.
        SetMeasurementFilter()
        If bClosing Then
            Exit Sub
        End If
        If bMessmodusändern = False Then
            Exit Sub
        End If
        Try
            Messtellenupdate()
            FillTreeView()
            ' The flag is cleared on success and on failure, so one click leads to at most one
            ' update.
            bMessmodusändern = False
        Catch ex As Exception
            Dim msg As String = My.Resources.strGeneralError & vbCrLf & "MessmodusComboBox_SelectedIndexChanged" & vbCrLf & "Error message:" & vbCrLf & ex.Message & vbCrLf & My.Resources.strContactSupport
            MessageBox.Show(msg, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            bMessmodusändern = False
        End Try
    End Sub

End Class

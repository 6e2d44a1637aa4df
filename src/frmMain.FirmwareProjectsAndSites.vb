Imports System.IO.Ports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Firmwareupdate"
    'Parameters to handle the VM2x with Firmwareupgrade
    ''' <summary>
    ''' Updates the VM2x device with the provided Firmware-file
    ''' </summary>
    ''' <param name="Type">Determines which VM2x devives is needed</param>
    ''' <param name="Serialnumber">Determines which specific serialnumber is needed</param>
    ''' <param name="ExMessage">Errormessage with ByRef passing</param>
    ''' <param name="Firmware">Content of the file to update; (Optional)</param>
    ''' <param name="LastComPortName">Name of the ComPort to connect</param>
    ''' <returns>
    ''' 0 - Update successfull
    ''' 1 - Update canceled
    ''' 2 - Device not found
    ''' 3 - Error occured when loading the Firmware-file
    ''' 4 - Error occured during file processing of the selected Firmware-file
    ''' 5 - Timeout occurred after starting the update
    ''' 6 - The Firmware-file is corrupt -> Canceling the update process
    ''' 7 - Comport error occured during update -> Try again
    ''' </returns>
    Private Function Firmwareupdate(ByVal Type As String, ByVal Serialnumber As Integer, ByRef ExMessage As String, Optional ByRef Firmware As String = "", Optional ByRef LastComPortName As String = "") As Byte
        ' Only codes 3, 4 and 7 set ExMessage. Firmware and LastComPortName are only read here,
        ' never written, although they are ByRef.
        Dim StrPortname As String = ""
        Dim blnDevicefound As Boolean = False
        Dim key As String
        Dim myContentFirmwarefile As String = ""

        Me.Cursor = Cursors.WaitCursor
        'Find selected Device
        For Each key In My.Computer.Ports.SerialPortNames
            ' An empty return from GetDeviceID counts as a successful query; only then are
            ' strDevice and intSerialnumber compared. The first port whose device matches both
            ' Type and Serialnumber is used.
            If GetDeviceID(key, strDevice, intSerialnumber, dCalibrationDate, strFWVersion) = "" Then
                If strDevice = Type And intSerialnumber = Serialnumber Then
                    StrPortname = key
                    blnDevicefound = True
                    Exit For
                End If
            End If
        Next
        Me.Cursor = Cursors.Default

        ' Without a matching device the call becomes a resend: Firmware is the content and
        ' LastComPortName the port, with no file dialog and no confirmation. Code 2 is returned
        ' only when LastComPortName is empty.
        If blnDevicefound = False Then
            'If there was no specific Device searched for the Firmware could be an old one as parameter
            If LastComPortName = "" Then
                'No Firmware content found
                Return 2
            Else
                'Firmwarecontent is provided and therefore 'Firmware', too
                myContentFirmwarefile = Firmware
                StrPortname = LastComPortName
            End If
        Else
            Dim rc As DialogResult = ofdFirmwarefile.ShowDialog
            If DialogResult.OK <> rc Then
                Return 1
            End If

            'Read all imported content to variable
            Try
                ' Read as ASCII, so any byte above 127 becomes '?' before it is sent.
                myContentFirmwarefile = My.Computer.FileSystem.ReadAllText(ofdFirmwarefile.FileName, System.Text.Encoding.ASCII)
            Catch ex As Exception
                ExMessage = ex.Message
                Return 3
            End Try

            rc = MessageBox.Show(My.Resources.strUpdatestartquestion + vbNewLine + My.Resources.strUpdateWarning, My.Application.Info.AssemblyName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If rc <> DialogResult.OK Then
                Return 1
            End If
        End If

        Threading.Thread.Sleep(2000)

        'Separate the content to single lines
        Dim lines() As String
        Try
            ' Splits on CR only. For a CRLF file every piece after the first still starts with its
            ' LF, and that LF is sent too. Example: "A\r\nB\r\n" gives {"A", "\nB", "\n"}. A last
            ' record without a line break gets one, so that it is sent too.
            If myContentFirmwarefile <> "" And Not myContentFirmwarefile.EndsWith(vbCr) And Not myContentFirmwarefile.EndsWith(vbLf) Then myContentFirmwarefile &= vbCrLf
            lines = myContentFirmwarefile.Split(New Char() {vbCr})
            ' Content without a carriage return, such as an empty file, has no record to send.
            If lines.Length < 2 Then Throw New IO.InvalidDataException()

        Catch ex As Exception
            ExMessage = ex.Message
            Return 4
        End Try

        'Program the VM2x in bootloader mode
        frmProgress.Show()
        frmProgress.lblInfo.Text = My.Resources.strFirmwareupdateInProgress
        ' Matches the last loop index, so the piece after the final CR is never sent; it holds no
        ' more than the LF of that line break. In the example above Length is 3, pieces 0 and 1
        ' are sent, and Maximum is 1.
        frmProgress.pbProgress.Maximum = lines.Length - 2
        frmProgress.Refresh()
        frmProgress.Cursor = Cursors.WaitCursor
        Me.Cursor = Cursors.WaitCursor

        'Programmstart and connection
        Threading.Thread.Sleep(2000)
        frmProgress.Refresh()
        ' Start of the remaining-time estimate. It is taken after the second pause, so the pauses
        ' do not count.
        Dim dStartTime As DateTime = Now
        frmProgress.lblFortschritt.Visible = True
        Dim i As Integer
        Dim returncode As Byte = 0 ' OK
        Dim CommandStartResult As String

        'Send Content to VM2x bootloader
        Dim drStartTime As DateTime
        ' Failing to open the port, or any exception outside the inner Try, also ends with code 7.
        Try
            'Establish Comport connection
            Using port As SerialPort = My.Computer.Ports.OpenSerialPort(StrPortname)
                Dim tsElapsed As TimeSpan
                Dim lngRestzeit As Long
                Dim BytesSent As Integer = 0
                For i = 0 To lines.Length - 2
                    ' Counts the text plus the removed CR, not the CRLF actually written: a
                    ' 43-character piece adds 44.
                    BytesSent += lines(i).Length + 1
                    ' Each piece waits for some reply before the next one is written. The wait
                    ' polls without sleeping.
                    Try
                        'Stream Data to VM2x Device
                        port.Write(lines(i) + vbCrLf)
                        drStartTime = Now
                        While port.BytesToRead = 0
                            'Timeout definied to 5 seconds
                            tsElapsed = Now - drStartTime
                            ' Seconds is the seconds component, not TotalSeconds, so the timeout
                            ' fires once six whole seconds have passed since the write (5.9 s
                            ' keeps waiting). Exit For leaves the outer loop, and the Using closes
                            ' the port.
                            If tsElapsed.Seconds > 5 Then
                                returncode = 5
                                Exit For
                            End If
                        End While
                    Catch ex As Exception
                        ExMessage = ex.Message
                        returncode = 7
                        Exit For
                    End Try

                    ' Only text already received is checked. A reply containing none of the
                    ' markers below counts as acceptance, and the next piece is sent.
                    CommandStartResult = port.ReadExisting()
                    ' A reply whose marker is cut after its first character waits for the rest.
                    While (CommandStartResult.EndsWith("/") Or CommandStartResult.EndsWith("E")) And (Now - drStartTime).Seconds <= 5
                        If port.BytesToRead > 0 Then CommandStartResult &= port.ReadExisting()
                    End While
                    Select Case True
                        ' Checked in this order. "/n" is the two literal characters, not a
                        ' newline. "/n" and "E2" map to code 6, "E1" to code 7.
                        Case CommandStartResult.Contains("/n")
                            returncode = 6
                            Exit For
                        Case CommandStartResult.Contains("E1")
                            returncode = 7
                            Exit For
                        Case CommandStartResult.Contains("E2")
                            returncode = 6
                            Exit For
                    End Select
                    'End of start command

                    'More data to stram to device
                    frmProgress.pbProgress.Value = i
                    tsElapsed = Now.Subtract(dStartTime)
                    lngRestzeit = tsElapsed.Ticks
                    ' Scales elapsed time by total pieces over pieces done, minus elapsed.
                    ' Example: 10 s elapsed after 100 of 1000 pieces gives 1000 * 10 / 100 - 10 =
                    ' 90 s left. The division yields a Double that is rounded back into the Long.
                    lngRestzeit = lines.Length * lngRestzeit / (i + 1) - lngRestzeit
                    ' Only the minutes and seconds components are shown, so an estimate of an hour
                    ' or more loses its hours. The byte count is divided by 1000 and shown with
                    ' one decimal.
                    frmProgress.lblFortschritt.Text = Format(BytesSent / 1000, "0.0") + My.Resources.strBytesTransferred + Format(TimeSpan.FromTicks(lngRestzeit).Minutes, "00") + ":" + Format(TimeSpan.FromTicks(lngRestzeit).Seconds, "00")
                    frmProgress.Refresh()
                Next
            End Using 'Close Comport connection

        Catch ex As Exception
            ExMessage = ex.Message
            returncode = 7
        End Try

        'Close the form after Firmwareupdat
        Select Case returncode
            ' Timeout and port errors keep the content and port in
            ' LastFirmwareUpdate/LastComPortUpdate, the values the not-found branch above resends
            ' from. A corrupt file and success clear them.
            Case 5
                frmProgress.Close()
                GC.Collect()
                LastFirmwareUpdate = myContentFirmwarefile
                LastComPortUpdate = StrPortname
                Return 5
            Case 6
                frmProgress.Close()
                LastFirmwareUpdate = ""
                LastComPortUpdate = ""
                Return 6
            Case 7
                frmProgress.Close()
                GC.Collect()
                LastFirmwareUpdate = myContentFirmwarefile
                LastComPortUpdate = StrPortname
                Return 7
            Case Else
                frmProgress.Close()
                LastFirmwareUpdate = ""
                LastComPortUpdate = ""
                Return 0
        End Select

    End Function

    ''' <summary>
    ''' Writes a message to the User according to Firmwareupdatetransaction
    ''' </summary>
    ''' <param name="Rückgabewert">Understand the different values of the Return-call of the Function /Firmwareupdate/</param>
    ''' <param name="Errormessage">Content of the resulting error, if there was any error</param>
    Private Sub UpdateAuswertung(ByVal Rückgabewert As Byte, ByVal Errormessage As String)
        ' Code 1 shows nothing. Only codes 3 and 4 append Errormessage; the text stored for code 7
        ' is not shown.
        Select Case Rückgabewert
            Case 0 'Firmwareupdate OK.
                MessageBox.Show(My.Resources.strSuccessfulFirmwareupdate, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Case 1
                'Firmwareupdate canceled / nothing to show
            Case 2
                'Device not found
                MessageBox.Show(My.Resources.strSelectedDeviceNotFound, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Case 3
                'Error occured loading firmwarefile
                MessageBox.Show(My.Resources.strFileLoadError + vbCrLf + Errormessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Case 4
                'Error occured in file procession
                MessageBox.Show(My.Resources.strFileProcessingError + vbCrLf + Errormessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Case 5
                'Firmwareupdate, but after starting the update timeout occurred -> Retry
                MessageBox.Show(My.Resources.strUpdateTimeoutError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Case 6
                'Firmwarefile corrupt -> Canceling the update process
                MessageBox.Show(My.Resources.strCheckSumError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Case 7
                'Firmwareupdate with Comport error, try to update once after starting the frmMain
                MessageBox.Show(My.Resources.strComPortError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Select
    End Sub

#End Region

#Region "Messproject"

    ''' <summary>
    ''' Reloads only when bMessprojektändern is set or the details group is hidden. Otherwise the
    ''' dataset, including unsaved edits, is left as it is.
    ''' </summary>
    Private Sub tpProjects_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpProjects.Enter

        'Synchronizing the data everytime the focus is set on the tabpage of the projects, but only if the projects have not changed inside the dataset by newly entered message
        'locations. If the TabPage is selected and the focus stays in the textbox of the message locations, the bClosing-Flag can not be set False.
        If bMessprojektändern Or gbProjektdetails.Visible = False Then
        Else : Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' bClosing makes the TextChanged and Validating handlers of txtProjektBezeichnung skip the
        ' name check while Fill rewrites the bound values. It must be reset afterwards, or the
        ' check stays off.
        bClosing = True
        ProjekteTableAdapter.Fill(VM2XDataSet.Projekte)

        If bDoNotFill = False Then
            'definieren und zuweisen des Faktors der Aktualität aller Daten
        End If
        ' With no projects, details and delete stay disabled, so nothing can be edited or deleted
        ' without a current row.
        If VM2XDataSet.Projekte.Rows.Count = 0 Then
            gbProjektdetails.Enabled = False
            tsbtnDeleteMessprojekt.Enabled = False
        Else
            gbProjektdetails.Enabled = True
            tsbtnDeleteMessprojekt.Enabled = True
        End If

        Refresh()
        bClosing = False
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub MessprojekteAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessprojekteAddNew.Click
        'Messpunkt hinzufügen
        Try
            gbProjektdetails.Enabled = True
            txtProjektBezeichnung.Focus()
        Catch ex As Exception
            MessageBox.Show(My.Resources.strGeneralError + vbNewLine + "MessprojekteAddNew_Click" + vbNewLine + "Error message:" + vbNewLine + ex.Message + vbNewLine + My.Resources.strContactSupport, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the navigator's delete button onto the details group and the toolstrip delete
    ''' button.
    ''' </summary>
    Private Sub MessprojekteDelete_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessprojekteDelete.EnabledChanged
        'Update message UI
        Try
            If MessprojekteDelete.Enabled = True Then
                gbProjektdetails.Enabled = True
                tsbtnDeleteMessprojekt.Enabled = True
            Else
                gbProjektdetails.Enabled = False
                tsbtnDeleteMessprojekt.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbtnDeleteMessprojekt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbtnDeleteMessprojekt.Click
        'Messpunkt +Messstellen löschen
        Dim intProjektID As Integer
        Dim iStelle As Integer
        Dim rc As DialogResult
        ' Yes deletes the project with all its locations, points and values. No removes only the
        ' project row. Cancel does nothing.
        rc = MessageBox.Show(My.Resources.strDeleteDataset, My.Application.Info.AssemblyName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If rc = DialogResult.Cancel Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' Both values come from text by implicit conversion; non-numeric text throws into the
        ' Catch below. iStelle is the 1-based position shown in the navigator.
        Try
            'Bestehende Position und Bindung zur datengrid aufheben
            iStelle = MessprojektePositionItem.Text
            intProjektID = ProjektIDTextBox.Text

            ' Children are deleted directly in the database, deepest first: values, then points,
            ' then locations, and only then the project. These deletes stay done if a later step
            ' fails.
            If rc = DialogResult.Yes Then
                Dim dtMessorte As VM2XDataSet.MessorteDataTable
                dtMessorte = MessorteTableAdapter.GetMessorteByProjektID(intProjektID)

                For Each row As DataRow In dtMessorte
                    'Messstellen durchlaufen und Messwerte + ggf. Aufzeichungsdaten löschen
                    Dim dtmstellen As VM2XDataSet.MesstellenDataTable
                    dtmstellen = MesstellenTableAdapter.GetMesstellenByMessortID(row(0))

                    ' Values are deleted by column 1 of the point row, the point itself by column
                    ' 0.
                    For Each row1 As DataRow In dtmstellen
                        'Alle Messwerte der Messstelle löschen
                        MesswerteTableAdapter.DeleteByMesstellenID(row1(1))

                        'Aufzeichnungsdaten löschen
                        MesstellenTableAdapter.DeleteMesstelle(row1(0))
                    Next row1

                    'Messort löschen
                    MessorteTableAdapter.Delete(row(0))
                Next row
            End If

            'Messprojekt löschen
            ProjekteBindingSource.RemoveCurrent()
            ' RemoveCurrent only marks the row in the dataset; Update writes the deletion.
            ProjekteBindingSource.EndEdit()
            ProjekteTableAdapter.Update(VM2XDataSet.Projekte)
            FillTreeView()
            lbProjekte.Refresh()
            ' Subtracting 1 turns the 1-based navigator position into the 0-based Position, so the
            ' row that moved into the removed row's place becomes current.
            Refresh()

            'Bindung Datagrid an Dataset wieder herstellen
            ProjekteBindingSource.Position = iStelle - 1

            'Focus setzen
            gbProjektdetails.Focus()
        Catch ex As Exception
            ' The error is shown. Whatever dataset changes are pending, including a removal
            ' already made, are still written.
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProjekteBindingSource.EndEdit()
            ProjekteTableAdapter.Update(VM2XDataSet.Projekte)
            Refresh()
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub MessprojekteSpeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessprojekteSpeichern.Click

        'Im Detailbereich der Messprojekte das Event setzen, um Messprojekt zu speichern
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Saves only when the name passes the emptiness and uniqueness check.
            If CheckProjektBezeichung(txtProjektBezeichnung) Then
                MessprojektUpdate()
                FillTreeView()
            Else
                'Wert markieren, damit User direkt schreiben kann.
                txtProjektBezeichnung.SelectAll()
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.strGeneralError + vbNewLine + "MessprojekteSpeichern" + vbNewLine + "Error message:" + vbNewLine + ex.Message + vbNewLine + My.Resources.strContactSupport, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub MessprojektUpdate()
        'Prüfen und ändern des Messprojekts
        Me.Validate()
        ' Validate first pushes the focused control's value into its binding. Both EndEdit calls
        ' then commit pending row edits, so UpdateAll writes every table.
        ProjekteBindingSource.EndEdit()
        Projekte_MessorteBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(VM2XDataSet)
    End Sub

    Private Sub ProjekteTextboxen_Leave(sender As Object, e As System.EventArgs)
        'Update des Datasets, wenn Focus von Textboxen wechselt
        Dim myTextBox As TextBox = sender

        ' Only the project name is checked; leaving any other box saves unconditionally. The back
        ' colour is reset either way.
        If myTextBox.Name = "txtProjektBezeichnung" Then
            'Prüfen des Strings
            If CheckProjektBezeichung(myTextBox) Then
                MessprojektUpdate()
            Else
                'Wert markieren, damit User direkt schreiben kann.
                txtProjektBezeichnung.SelectAll()
            End If
        Else
            MessprojektUpdate()
        End If
        sender.BackColor = myOriginalBackcolor
    End Sub

    Private Sub txtProjekt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'Prüfung auf <Enter> - Update des Datasets, Fokus wechsel, Prüfung auf Eingabedaten hier nicht nötig, da sie bereits erfolgt ist
        If e.KeyCode = Keys.Enter Then
            Dim myTextBox As TextBox = sender
            ' Focus moves on only after a save. An invalid name keeps focus and is selected for
            ' overtyping.
            If myTextBox.Name = "txtProjektBezeichnung" Then
                If CheckProjektBezeichung(myTextBox) Then
                    'Update nur durchführen, wenn Eingabe korrekt
                    MessprojektUpdate()
                    Me.SelectNextControl(myTextBox, True, True, True, False)
                Else
                    'Wert markieren, damit User direkt schreiben kann.
                    txtProjektBezeichnung.SelectAll()
                End If
            Else
                'Kein Messprojekt -> kein STRCHECK
                MessprojektUpdate()
                Me.SelectNextControl(myTextBox, True, True, True, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks if the value of textboxes is not empty
    ''' </summary>
    Private Function CheckProjektBezeichung(ByVal txtbox As TextBox) As Boolean
        'Prüfen, ob Eingabedaten für Messprojekt in Ordnung sind.
        Dim myinteger As Integer

        ' Only the empty string fails here; a name made of spaces passes this test.
        If txtbox.Text = "" Then
            epMain.Icon = My.Resources.eventlogError
            epMain.SetError(txtbox, My.Resources.strEindeutigeProjektbezeichnug)
            txtbox.Focus()
            Return False
        Else
            ' Zero means no project has this name. Otherwise the name is accepted only when it
            ' belongs to the project shown in ProjektIDTextBox, so saving a project again keeps
            ' its own name.
            myinteger = ProjekteTableAdapter.GetAnzahlByBezeichung(txtbox.Text)
            If myinteger = 0 Then
                'Eindeutiger Name, daher alles gut
                If Not epMain.GetError(txtbox) = "" Then
                    epMain.SetError(txtbox, "")
                    epMain.Icon = My.Resources.Annotate_info
                End If
                Return True
            Else
                'Name wurde vergeben, oder wird gerade bearbeitet -> dann OK, sonst Focus setzen
                myinteger = ProjekteTableAdapter.GetProjektNrByBezeichnung(txtbox.Text)
                If myinteger = CInt(ProjektIDTextBox.Text) Then
                    'Name wird gerade bearbeitet
                    epMain.Icon = My.Resources.Annotate_info
                    epMain.SetError(txtbox, "")
                    Return True
                Else
                    'Name bereits vergeben
                    epMain.Icon = My.Resources.eventlogError
                    epMain.SetError(txtbox, My.Resources.strEindeutigeProjektbezeichnug)
                    txtbox.Focus()
                    Return False
                End If
            End If
        End If
    End Function

    Private Sub txtProjektBezeichnung_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtProjektBezeichnung.Validating
        ' Validating never sets e.Cancel. An invalid name is marked, but focus can still leave the
        ' box.
        If bClosing Then
            Exit Sub
        Else
            CheckProjektBezeichung(sender)
        End If
    End Sub

    Private Sub txtProjektBezeichnung_TextChanged(sender As Object, e As System.EventArgs) Handles txtProjektBezeichnung.TextChanged
        If bClosing Then
            Exit Sub
        Else
            ' Runs on every keystroke, so each change issues the table adapter queries in the
            ' check.
            CheckProjektBezeichung(sender)
        End If
    End Sub

    Private Sub dgvProjekte_Messorte_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProjekte_Messorte.CellContentClick

        ' Column 2 is the jump-to-location cell. Cell 0 holds the lfdNr looked up in
        ' MessorteBindingSource.
        If e.ColumnIndex = 2 Then
            Dim i As Integer = dgvProjekte_Messorte.Rows(e.RowIndex).Cells(0).Value
            tcMain.SelectedTab = tpMessort

            MessorteBindingSource.Position = MessorteBindingSource.Find("lfdNr", i) 'Row stellung auf den Tabellencontent angleichen
        End If

    End Sub

    ''' <summary>
    ''' An empty handler suppresses the grid's default error dialog, so data errors in this grid
    ''' pass silently.
    ''' </summary>
    Private Sub dgvProjekte_Messorte_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvProjekte_Messorte.DataError

    End Sub

    Private Sub tpProjects_Leave(sender As Object, e As System.EventArgs) Handles tpProjects.Leave

        'Update des Datasets, wenn Focus von Pagetab wechselt, Prüfung auf Eingabedaten!
        If epMain.GetError(txtProjektBezeichnung) = "" Then
            ' Saves only when no name error is shown. With an error, the edits stay pending in the
            ' dataset.
            Me.Cursor = Cursors.WaitCursor
            Me.Validate()
            ProjekteBindingSource.EndEdit()
            Projekte_MessorteBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(VM2XDataSet)
            Me.Refresh()
            Me.Cursor = Cursors.Default
        End If

    End Sub

#End Region

#Region "Messort"
    ''' <summary>
    ''' Same reload rule as the projects page, driven by bMessortaktualisieren.
    ''' </summary>
    Private Sub tpMessort_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpMessort.Enter
        'Synchronizing the data everytime the focus is set on the tabpage of the measuring locations, but only if they have not changed inside the dataset by newly entered
        'data. If the TabPage is selected and the focus stays in the textbox of the measuring locations, the bClosing-Flag can not be set False.
        If bMessortaktualisieren Or gbMesssorteDetails.Visible = False Then
        Else : Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' Same bClosing guard as on the projects page while Fill runs.
        bClosing = True
        MessorteTableAdapter.Fill(VM2XDataSet.Messorte)

        If bDoNotFill = False Then
            'definieren und zuweisen des Faktors der Aktualität aller Daten
        End If
        If VM2XDataSet.Messorte.Rows.Count = 0 Then
            gbMesssorteDetails.Enabled = False
            tsbtnDeleteMessort.Enabled = False
        Else
            gbMesssorteDetails.Enabled = True
            tsbtnDeleteMessort.Enabled = True
        End If

        Refresh()
        bClosing = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessorteAddNewItem.Click
        'M-Messort hinzufügen

        Try

            gbMesssorteDetails.Enabled = True
            txtMessstellenbezeichnung.Focus()
            Messortupdate()
        Catch ex As Exception
            MessageBox.Show(My.Resources.strGeneralError + vbNewLine + "BindingNavigatorAddNewItem_Click" + vbNewLine + "Error message:" + vbNewLine + ex.Message + vbNewLine + My.Resources.strContactSupport, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SpeichernToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessorteSpeichern.Click

        'Modifiziertes Messort speichern
        Me.Cursor = Cursors.WaitCursor
        Try
            Messortupdate()
            FillTreeView()
        Catch ex As Exception
            MessageBox.Show(My.Resources.strGeneralError + vbNewLine + "SpeichernToolStripButton_Click" + vbNewLine + "Error message:" + vbNewLine + ex.Message + vbNewLine + My.Resources.strContactSupport, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub MessorteDeleteItem_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessorteDeleteItem.EnabledChanged

        'Nav-Bar können nicht via Visible ein- und ausgeblendet werden
        Try
            If MessorteDeleteItem.Enabled = False Then
                gbMesssorteDetails.Enabled = False
                tsbtnDeleteMessort.Enabled = False
            Else
                gbMesssorteDetails.Enabled = True
                tsbtnDeleteMessort.Enabled = True
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub tsbtnDeleteMessort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbtnDeleteMessort.Click

        'Messort+Messstelle löschen
        Dim intMessortNr As Integer
        Dim iStelle As Integer
        Dim rc As DialogResult
        ' Yes deletes the location's points and their values first. No removes only the location
        ' row. Cancel aborts.
        rc = MessageBox.Show(My.Resources.strDeleteDataset, My.Application.Info.AssemblyName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If rc = DialogResult.Cancel Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            'Bestehende Position und Bindung zur datengrid aufheben
            iStelle = MessortePositionItem.Text
            ' The location key for the point query comes from TextboxMesstellenlfdNr. Non-numeric
            ' text throws into the Catch.
            intMessortNr = TextboxMesstellenlfdNr.Text

            If rc = DialogResult.Yes Then
                Dim dtmstellen As VM2XDataSet.MesstellenDataTable
                dtmstellen = MesstellenTableAdapter.GetMesstellenByMessortID(intMessortNr)

                For Each row As DataRow In dtmstellen
                    'Alle Messwerte der Messstelle löschen
                    MesswerteTableAdapter.DeleteByMesstellenID(row(1))

                    'Aufzeichnungsdaten löschen
                    MesstellenTableAdapter.DeleteMesstelle(row(0))
                Next row
            End If

            'Messort löschen
            MessorteBindingSource.RemoveCurrent()
            MessorteBindingSource.EndEdit()
            MessorteTableAdapter.Update(VM2XDataSet.Messorte)
            FillTreeView()

            'Bindung Datagrid an Dataset wieder herstellen
            MessorteBindingSource.Position = iStelle - 1

            'Focus setzen
            gbMesssorteDetails.Focus()
            Refresh()
        Catch ex As Exception
            ' As on the projects page, errors are shown, and pending changes are still
            ' written.
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessorteBindingSource.EndEdit()
            MessorteTableAdapter.Update(VM2XDataSet.Messorte)
            Refresh()
        End Try

        Me.Cursor = Cursors.Default

    End Sub

#End Region


End Class

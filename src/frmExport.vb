' Lets the user pick projects, measuring sites or single measuring points from three list views
' filled from the local SQL Server Compact database. It can send the chosen points with their
' stored values to a measuring device on a serial port, show a report or checklist for them, or
' export a whole table as Excel, Word, PDF or XML. The radio buttons decide which list is shown
' and read. Before anything goes to the port, CreateData builds fixed-width text records through
' ExtractPointData and FormatLength. Each database method puts a new connection into the shared
' ceconn field and closes it itself.
Imports System.Data.SqlServerCe
Public Class frmExport
    ''' <summary>
    ''' Holds whichever connection the last database method created. Each method replaces it with a
    ''' new instance and closes it, and FormClosed closes the one left in it when the form goes
    ''' away.
    ''' </summary>
    Dim ceconn As SqlCeConnection
    ''' <summary>
    ''' The numeric order matters: btnExport_Click treats every value up to PDF (Excel 0, Word 1,
    ''' PDF 2) as a rendered report, and only the last value, XML 3, as a table written with
    ''' WriteXml.
    ''' </summary>
    Private Enum Exportformat As Byte
        Excel
        Word
        PDF
        XML
    End Enum

    ''' <summary>
    ''' The lists are filled before the radio buttons are set because setting rbProject and
    ''' rbManuell raises their CheckedChanged handlers. Those handlers show lvProjekte and uncheck
    ''' the items that are already loaded. Both this form and frmMain get the wait cursor until all
    ''' loading, including the device scan, is done.
    ''' </summary>
    Private Sub frmExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        frmMain.Cursor = Cursors.WaitCursor

        'Fill all ListViews
        FillListViews()

        'Init values of controls
        rbProject.Checked = True
        ' With rbManuell set, SelectAndDeselect unchecks every item, so the dialog opens with an
        ' empty selection. rbWithMeas makes ExtractPointData add the stored values, and rbProjects
        ' and rbExcel are the export tab defaults.
        rbManuell.Checked = True
        rbWithMeas.Checked = True
        rbProjects.Checked = True
        rbExcel.Checked = True
        FillDeviceComboBox()

        'Translate all controls
        tpDevice.Text = My.Resources.strfrmExportSendData
        tpReport.Text = My.Resources.strfrmExportReport
        tpExport.Text = My.Resources.strfrmExportExportData

        ' The start date cannot go past the moment the form opened, and the end date starts at
        ' that moment. The two ValueChanged handlers then keep the start from being later than the
        ' end.
        dtpStart.MaxDate = Now()
        dtpEnde.Value = Now()
        hpExport.HelpNamespace = My.Resources.strHelpFile
        Me.Cursor = Cursors.Default
        frmMain.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads every project, site and point into lvProjekte, lvMessorte and lvMesspunkte, in that
    ''' order, over one connection and one reused command. Site rows get their project name as a
    ''' subitem, and point rows get their site and project names. Each name is looked up row by row
    ''' by changing the command text. When a lookup fails, that subitem shows "-" instead of
    ''' stopping the fill.
    ''' </summary>
    Private Sub FillListViews()
        Dim Reader As SqlCeResultSet
        Dim lvItem As New ListViewItem
        ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
        ceconn.Open()

        Dim SelectProjekt As SqlCeResultSet
        Using SelectProjekte As New SqlCeCommand
            With SelectProjekte
                .Connection = ceconn
                ' The count comes first because the Do...Loop While below reads the current row
                ' before calling Read. Its body may only run when the table has at least one row,
                ' and ReadFirst positions on that row.
                .CommandText = "SELECT COUNT(*) FROM Projekte"
                Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                Reader.ReadFirst()

                If Reader(0) <> 0 Then
                    .CommandText = "SELECT * FROM Projekte"
                    Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                    Reader.ReadFirst()

                    ' BeginUpdate and EndUpdate stop the list from redrawing after each of the
                    ' many Items.Add calls.
                    lvProjekte.BeginUpdate()
                    Do
                        Try
                            lvItem = lvProjekte.Items.Add(Reader.Item("Bezeichnung"))
                            ' The Tag keeps ProjektID, but the selection code in CreateData,
                            ' CreateChecklist and btnReport_Click works with the item text, the
                            ' Bezeichnung, when it queries again.
                            lvItem.Tag = Reader.Item("ProjektID")
                        Catch ex As Exception
                            lvItem.SubItems.Add("-")
                        End Try
                    Loop While Reader.Read()
                    lvProjekte.EndUpdate()
                End If

                Reader.Close()

                .CommandText = "SELECT COUNT(*) FROM Messorte"
                Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                Reader.ReadFirst()

                If Reader(0) <> 0 Then
                    .CommandText = "SELECT * FROM Messorte"
                    Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                    Reader.ReadFirst()

                    lvMessorte.BeginUpdate()
                    Do
                        lvItem = lvMessorte.Items.Add(Reader.Item("Bezeichnung"))
                        ' The Tag holds the site's lfdNr, the key that Messtellen.MessOrtID refers
                        ' to in the site and project queries of CreateData.
                        lvItem.Tag = Reader.Item("lfdNr")

                        Try
                            ' A null ProjektNr fails this conversion to Int32. A project row that
                            ' cannot be read fails the same way, and both end in the Catch that
                            ' adds "-" as the project column.
                            Dim i32_ProjektID As Int32 = Reader.Item("ProjektNr")

                            .CommandText = "SELECT Bezeichnung FROM Projekte WHERE ProjektID = " & i32_ProjektID
                            SelectProjekt = .ExecuteResultSet(ResultSetOptions.Scrollable)
                            SelectProjekt.ReadFirst()

                            lvItem.SubItems.Add(SelectProjekt.Item("Bezeichnung"))
                            SelectProjekt.Close()
                        Catch ex As Exception
                            lvItem.SubItems.Add("-")
                        End Try
                    Loop While Reader.Read()
                    lvMessorte.EndUpdate()
                End If

                Reader.Close()

                .CommandText = "SELECT COUNT(*) FROM Messtellen"
                Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                Reader.ReadFirst()

                ' Same count guard as for projects and sites, so an empty Messtellen table leaves
                ' lvMesspunkte empty.
                If Reader(0) <> 0 Then
                    .CommandText = "SELECT * FROM Messtellen"
                    Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                    Reader.ReadFirst()

                    lvMesspunkte.BeginUpdate()
                    Do
                        ' Point rows show the point ID as their text. CreateData, CreateChecklist
                        ' and btnReport_Click pass this same text as @ID to find the point again.
                        lvItem = lvMesspunkte.Items.Add(Reader.Item("ID"))
                        lvItem.Tag = Reader
                        Try
                            ' The first subitem is the site name and the second is the project
                            ' name. If the site lookup fails, the outer Catch adds two "-". If
                            ' only the project lookup fails, the inner Catch adds one "-" after
                            ' the site name.
                            Dim i32_MessOrtID As Int32 = Reader.Item("MessOrtID")

                            .CommandText = "SELECT * FROM Messorte WHERE lfdNr = " & i32_MessOrtID
                            SelectProjekt = .ExecuteResultSet(ResultSetOptions.Scrollable)
                            SelectProjekt.ReadFirst()
                            lvItem.SubItems.Add(SelectProjekt.Item("Bezeichnung"))
                            Try
                                Dim i32_PNr As Int32 = SelectProjekt.Item("ProjektNr")

                                .CommandText = "SELECT Bezeichnung FROM Projekte WHERE ProjektID = " & i32_PNr
                                SelectProjekt = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                SelectProjekt.ReadFirst()
                                lvItem.SubItems.Add(SelectProjekt.Item("Bezeichnung"))
                            Catch ex As Exception
                                lvItem.SubItems.Add("-")
                            End Try
                            SelectProjekt.Close()
                        Catch ex As Exception
                            lvItem.SubItems.Add("-")
                            lvItem.SubItems.Add("-")
                        End Try
                    Loop While Reader.Read()
                    lvMesspunkte.EndUpdate()
                End If

                Reader.Close()
            End With
        End Using
        Me.Refresh()
        ceconn.Close()
    End Sub

    ''' <summary>
    ''' Tab index 0 is the device tab, 1 the report tab and 2 the export tab, matching the captions
    ''' set in Load. Entering tab 0 rescans the serial ports through BtnRefresh, so a device plugged
    ''' in later shows up.
    ''' </summary>
    Private Sub tcOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcOptions.SelectedIndexChanged
        Select Case tcOptions.SelectedIndex
            Case 0
                Me.Text = My.Resources.strfrmExportSendData
                BtnRefresh.PerformClick()
            Case 1
                Me.Text = My.Resources.strfrmExportReport
            Case 2
                Me.Text = My.Resources.strfrmExportExportData
        End Select

        ' The export tab works on whole tables of frmMain.VM2XDataSet and ignores the checked
        ' items. The list views and both selection group boxes are therefore disabled there and
        ' enabled again on the other two tabs.
        If tcOptions.SelectedIndex = 2 Then
            lvMessorte.Enabled = False
            lvMesspunkte.Enabled = False
            lvProjekte.Enabled = False
            gbOptions.Enabled = False
            gbSelectionOption.Enabled = False
            Me.TopMost = True
        Else
            lvMessorte.Enabled = True
            lvMesspunkte.Enabled = True
            lvProjekte.Enabled = True
            gbOptions.Enabled = True
            gbSelectionOption.Enabled = True
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the radio button that lost its check as well as the one that gained
    ''' it, and the If lets only the newly checked one act. Exactly one list view is visible at a
    ''' time. That visible list is the one CreateData, CreateChecklist and btnReport_Click read.
    ''' </summary>
    Private Sub rbProject_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProject.CheckedChanged
        If rbProject.Checked = True Then
            ' The project list has only its name column, so the form is 500 wide. The site and
            ' point lists carry the extra subitem columns filled in FillListViews and get 800.
            Me.Width = 500
            lvProjekte.Visible = True
            lvMessorte.Visible = False
            lvMesspunkte.Visible = False

            SelectAndDeselect()
        End If
    End Sub

    Private Sub rbMeasuringSite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMeasuringSite.CheckedChanged
        If rbMeasuringSite.Checked = True Then
            Me.Width = 800
            lvProjekte.Visible = False
            lvMessorte.Visible = True
            lvMesspunkte.Visible = False

            SelectAndDeselect()
        End If
    End Sub

    Private Sub rbVMiD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVMiD.CheckedChanged
        If rbVMiD.Checked = True Then
            Me.Width = 800
            lvProjekte.Visible = False
            lvMessorte.Visible = False
            lvMesspunkte.Visible = True
            ' In point mode chbxOpenSubreports is disabled. The Else branch runs when rbVMiD loses
            ' its check and enables the box again. Its Checked value still reaches the reports as
            ' prmHidden either way.
            chbxOpenSubreports.Enabled = False
            SelectAndDeselect()
        Else
            chbxOpenSubreports.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' rbManuell and rbAlle both raise CheckedChanged when the choice flips, so SelectAndDeselect
    ''' runs twice. Both calls read the same radio states and set the same checks.
    ''' </summary>
    Private Sub rbManuell_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbManuell.CheckedChanged
        SelectAndDeselect()
    End Sub

    Private Sub rbAlle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAlle.CheckedChanged
        SelectAndDeselect()
    End Sub

    ''' <summary>
    ''' Checks every item of the active list when rbAlle is set and unchecks every item otherwise.
    ''' Switching level, or switching back to manual, therefore clears any selection made by hand.
    ''' Select Case True runs only the first case whose radio button is checked, so the two hidden
    ''' lists keep whatever checks they had.
    ''' </summary>
    Private Sub SelectAndDeselect()
        Dim bln_Checked As Boolean = False

        If rbAlle.Checked Then bln_Checked = True

        Select Case True
            Case rbProject.Checked
                For Each temListviewItem As ListViewItem In lvProjekte.Items
                    temListviewItem.Checked = bln_Checked
                Next
            Case rbMeasuringSite.Checked
                For Each temListviewItem As ListViewItem In lvMessorte.Items
                    temListviewItem.Checked = bln_Checked
                Next
            Case rbVMiD.Checked
                For Each temListviewItem As ListViewItem In lvMesspunkte.Items
                    temListviewItem.Checked = bln_Checked
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Pulls the start back to the end date when it is set later than the end. Setting Value inside
    ''' its own handler raises ValueChanged again, but then the condition is false and nothing more
    ''' happens.
    ''' </summary>
    Private Sub dtpStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStart.ValueChanged
        If dtpStart.Value > dtpEnde.Value Then
            dtpStart.Value = dtpEnde.Value
        End If
    End Sub

    Private Sub dtpEnde_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpEnde.ValueChanged
        ' The mirror rule: an end earlier than the start is pushed up to the start. For example,
        ' with start on the 10th, choosing the 8th as end leaves both on the 10th.
        If dtpEnde.Value < dtpStart.Value Then
            dtpEnde.Value = dtpStart.Value
        End If
    End Sub

    Private Sub btnAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbort.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ceconn holds a connection once Load has run FillListViews, so the field is not Nothing here
    ''' after a normal open.
    ''' </summary>
    Private Sub frmExport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ceconn.Close()
        frmMain.BringToFront()
    End Sub

    ''' <summary>
    ''' Rescans all serial ports and rebuilds the device list. The wait cursor covers the whole
    ''' scan.
    ''' </summary>
    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        Me.Cursor = Cursors.WaitCursor
        FillDeviceComboBox()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Lists only devices whose licence passes. For each serial port name GetDeviceID is asked, an
    ''' empty return is taken as a found device, and the type and serial it leaves in str_Type and
    ''' int_SerialNumber are used to read the licence from the Geräte table. CheckLicence then
    ''' decides whether the entry "type #serial" is added. btnSend_Click parses exactly this text
    ''' back to find the port again.
    ''' </summary>
    Private Sub FillDeviceComboBox()
        Try
            cbxDevices.Items.Clear()
            cbxDevices.ResetText()
        Catch ex As Exception
            'Brauch man nicht
        End Try

        Dim str_Type As String = ""
        Dim int_SerialNumber As Integer
        'Für alle Ports wird die DeviceID abgefragt
        For Each PortName As String In My.Computer.Ports.SerialPortNames
            If GetDeviceID(PortName, str_Type, int_SerialNumber, #1/1/2012#, "001.001") = "" Then
                Dim str_licence As String = ""
                'Lizenz aus der Datenbank holen
                Using SelectProjekte As New SqlCeCommand
                    ' A new connection is opened for each found device, replacing ceconn each
                    ' time, and closed right after the licence lookup.
                    ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                    ceconn.Open()

                    Dim Reader As SqlCeResultSet
                    With SelectProjekte
                        .Connection = ceconn
                        ' The serial number goes into the SQL text as the digits CStr produces,
                        ' while the type is passed as the @Typ parameter.
                        .CommandText = "SELECT Lizenz FROM Geräte WHERE Typ = @Typ AND Seriennummer = " & CStr(int_SerialNumber)
                        .Parameters.AddWithValue("@Typ", str_Type)
                        Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                        Reader.ReadFirst()
                        Try
                            ' Any failure while reading Lizenz leaves str_licence empty, so
                            ' CheckLicence is then called with an empty licence string.
                            str_licence = CStr(Reader.Item("Lizenz"))
                        Catch ex As Exception
                            str_licence = ""
                        End Try
                    End With
                End Using

                ceconn.Close()

                If CheckLicence(CStr(int_SerialNumber), str_licence, str_Type) Then
                    cbxDevices.Items.Add(str_Type & " #" & CStr(int_SerialNumber))
                End If
            End If
        Next

        Try
            ' Preselects the first device when the list has one. With an empty list, setting index
            ' 0 throws and the Catch leaves the combo without a selection.
            cbxDevices.SelectedIndex = 0
        Catch ex As Exception
            'Soll ja auch leer sein
        End Try
    End Sub

    ''' <summary>
    ''' Sends the checked points to the chosen device over one port session in four stages. It first
    ''' sends the three delete commands #K, #N and #Y, each waiting for its "/a" reply. It then
    ''' writes every record from CreateData and reads one reply per record. Nothing is deleted on
    ''' the device until the user confirms the warning, and nothing is written unless the port of
    ''' the combo's device is found.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim String_Data() As String = New String() {}
        'Create data
        If Not CreateData(String_Data) Then
            'No point selected
            MessageBox.Show(My.Resources.strNoDataSelected, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Data holds the records plus one final empty element, so a length of 1 means no record
        ' was built. This happens when CreateData found checked items but every lookup for them
        ' failed, or when no points belong to them.
        If String_Data.Length = 1 Then
            'No data
            MessageBox.Show(My.Resources.strNoDataToTransfer, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' OK goes on to the delete commands, and Cancel ends here without opening any port.
        Dim result As DialogResult = MessageBox.Show(My.Resources.strDeviceDeleteWarning, My.Application.Info.AssemblyName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If result = DialogResult.OK Then
            Dim datetime_start As Date
            Dim int_refused As Integer = 0
            Dim str_Port As String = ""

            Try
                ' The combo text has the form built in FillDeviceComboBox, type & " #" & serial.
                ' The type is taken as its first 4 characters and the serial as the digits after
                ' '#' (any number of them, as CStr writes it). Without a chosen entry the empty
                ' Catch leaves str_Port empty, and the device-not-found message follows.
                Dim str_type As String = cbxDevices.SelectedItem.ToString.Substring(0, 4)
                Dim int_Serialnumber As Integer = CInt(cbxDevices.SelectedItem.ToString.Substring(cbxDevices.SelectedItem.ToString.IndexOf("#") + 1))
                For Each PortName As String In My.Computer.Ports.SerialPortNames
                    ' A port counts as the selected device only when the device answering there
                    ' has the type and serial number taken from the combo entry.
                    Dim str_PortType As String = "", int_PortSerial As Integer
                    If GetDeviceID(PortName, str_PortType, int_PortSerial, #1/1/2012#, "001.001") = "" AndAlso str_PortType = str_type AndAlso int_PortSerial = int_Serialnumber Then
                        str_Port = PortName
                        Exit For
                    End If
                Next
            Catch ex As Exception
            End Try

            If str_Port = "" Then
                MessageBox.Show(My.Resources.strSelectedDeviceNotFound, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                frmProgress.Show()
                frmProgress.lblInfo.Text = My.Resources.strLöscheMesspunkte
                frmProgress.Refresh()

                Try
                    ' Opens the port at 9600 baud, no parity, 8 data bits and one stop bit. The
                    ' Using closes it when the transfer ends normally and when an exception leaves
                    ' for the Catch blocks below.
                    Using objComPort As IO.Ports.SerialPort = My.Computer.Ports.OpenSerialPort(str_Port, 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
                        Dim counter As Integer = 0
                        frmProgress.pbProgress.Maximum = 100

                        'Delete Measuringpoints on device
                        objComPort.Write("#K" & vbNewLine)
                        ' datetime_start is reset before every wait so that each stage measures
                        ' its own timeout from the moment its command was written.
                        datetime_start = Now()
                        ' Each delete command is finished when the device sends "/a". What
                        ' ReadExisting takes from the receive buffer is kept until then, so a
                        ' marker split across two reads is found too.
                        Dim strReply As String = ""
                        Do Until strReply.Contains("/a")
                            strReply &= objComPort.ReadExisting
                            ' counter cycles from 0 to 100 as a moving indicator while the device
                            ' works. It goes back to 0 at 101 because a ProgressBar Value above
                            ' Maximum, here 100, throws.
                            If counter = 101 Then counter = 0
                            Threading.Thread.Sleep(10)
                            frmProgress.pbProgress.Value = counter
                            frmProgress.Refresh()
                            counter += 1
                            ' The timeout compares the Seconds component of the elapsed span with
                            ' 20. The two later delete stages compare the Minutes component with 1
                            ' and poll every 100 ms instead of every 10 ms. Each stage then pauses
                            ' 250 ms before the next command is written.
                            If (Now - datetime_start).Seconds >= 20 Then Throw New TimeoutException
                        Loop

                        Threading.Thread.Sleep(250)

                        'Delete old measurements
                        objComPort.Write("#N" & vbNewLine)
                        datetime_start = Now()
                        counter = 0
                        frmProgress.lblInfo.Text = My.Resources.strLöscheMesswerte
                        frmProgress.Refresh()

                        ' strReply is emptied before each new command so that the "/a" kept from
                        ' the previous stage does not end this wait at once.
                        strReply = ""
                        Do Until strReply.Contains("/a")
                            strReply &= objComPort.ReadExisting
                            If counter = 101 Then counter = 0
                            Threading.Thread.Sleep(100)
                            frmProgress.pbProgress.Value = counter
                            frmProgress.Refresh()
                            counter += 1
                            If (Now - datetime_start).Minutes >= 1 Then Throw New TimeoutException
                        Loop

                        Threading.Thread.Sleep(250)

                        'Delete all calculated measurements
                        objComPort.Write("#Y" & vbNewLine)
                        datetime_start = Now()
                        counter = 0
                        frmProgress.lblInfo.Text = My.Resources.strLöscheKWerte
                        frmProgress.Refresh()

                        strReply = ""
                        Do Until strReply.Contains("/a")
                            strReply &= objComPort.ReadExisting
                            If counter = 101 Then counter = 0
                            Threading.Thread.Sleep(100)
                            frmProgress.pbProgress.Value = counter
                            frmProgress.Refresh()
                            counter += 1
                            If (Now - datetime_start).Minutes >= 1 Then Throw New TimeoutException
                        Loop

                        Threading.Thread.Sleep(250)

                        frmProgress.lblInfo.Text = My.Resources.strNeueDatenUebertragen
                        ' From here the bar counts records. Maximum is the record count, Length -
                        ' 1 because of the trailing empty element, and Value is set to the index
                        ' of the record just answered.
                        frmProgress.pbProgress.Maximum = String_Data.Length - 1
                        frmProgress.pbProgress.Value = 0
                        frmProgress.lblInfo.Visible = True
                        frmProgress.lblFortschritt.Visible = True
                        frmProgress.Refresh()

                        Dim datetime_recordsStart As Date = Now()
                        Dim ticks As Long

                        ' Runs over the records only and leaves out the empty last element.
                        ' CreateData removed every CR and LF, so each Write sends the bare record
                        ' text.
                        For i As Integer = 0 To String_Data.Length - 2
                            objComPort.Write(String_Data(i))

                            datetime_start = Now()
                            ' Busy-waits until at least one reply byte is in the receive buffer.
                            ' When the Seconds component of the elapsed span exceeds 5, the
                            ' TimeoutException handled below is raised.
                            Do Until objComPort.BytesToRead <> 0
                                If (Now - datetime_start).Seconds > 5 Then
                                    Throw New TimeoutException
                                End If
                            Loop

                            ' A record counts in int_refused only when the device reply contains
                            ' "/n". Any other reply still lets the loop go on to the next record.
                            If objComPort.ReadExisting().Contains("/n") Then
                                int_refused += 1
                            End If

                            frmProgress.pbProgress.Value = i
                            ticks = Now.Subtract(datetime_recordsStart).Ticks
                            ' Estimates the time left as total time minus time spent, where total
                            ' time is spent time scaled by Length over the records done. Example:
                            ' Length 11, 2 records done (i = 1), 4 s spent gives 11 × 4 / 2 − 4 =
                            ' 18 s, shown as 00:18. The Long result of the division is converted
                            ' back for ticks.
                            ticks = ((String_Data.Length * ticks) / (i + 1)) - ticks
                            frmProgress.lblFortschritt.Text = CStr(i + 1) & My.Resources.strRecordstransfered & Format(TimeSpan.FromTicks(ticks).Minutes, "00") & ":" & Format(TimeSpan.FromTicks(ticks).Seconds, "00")
                            frmProgress.Refresh()
                        Next

                        ' After a complete run the bar is set to full and frmProgress is closed
                        ' before the summary message below.
                        frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
                        frmProgress.Refresh()
                        Threading.Thread.Sleep(500)
                        frmProgress.Close()
                    End Using

                    Me.Cursor = Cursors.Default
                Catch ex As TimeoutException
                    MessageBox.Show(My.Resources.strTimeoutError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
                    frmProgress.Refresh()
                    Threading.Thread.Sleep(500)
                    frmProgress.Close()
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Catch ex As Exception
                    MessageBox.Show(My.Resources.strGeneralComError & vbNewLine & ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
                    frmProgress.Refresh()
                    Threading.Thread.Sleep(500)
                    frmProgress.Close()
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If

            ' Reports sent records as total minus refused. Example: Length 11 means 10 records;
            ' with 2 "/n" replies the message reads 8 of 10.
            MessageBox.Show(CStr(String_Data.Length - int_refused - 1) & My.Resources.strOf & CStr(String_Data.Length - 1) & My.Resources.strDatatransferSuccessfully, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
            frmProgress.Refresh()
            Threading.Thread.Sleep(500)
            frmProgress.Close()

            ' The checklist is built from the same list selection that was just sent.
            If chbxChecklist.Checked Then
                'Erstellen der Checkliste
                CreateChecklist()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds all records for the current selection into one string and hands them back split into
    ''' Data. The function returns True as soon as a checked item counts, even if no record comes
    ''' out of it, and btnSend_Click tells these cases apart by Data.Length. For sites and projects
    ''' it first gathers the point IDs, one per line, with one query per checked item. Only after
    ''' that connection is closed does it call ExtractPointData for each point.
    ''' </summary>
    Private Function CreateData(ByRef Data() As String) As Boolean
        CreateData = False
        Dim String_Data As String = ""

        Select Case True
            Case rbVMiD.Checked
                For Each temListviewItem As ListViewItem In lvMesspunkte.Items
                    ' Items whose text contains "Virtual VMiD" are left out and do not count as a
                    ' selection. Checking only such points therefore makes CreateData return
                    ' False.
                    If temListviewItem.Checked = True AndAlso Not temListviewItem.Text.Contains("Virtual VMiD") Then
                        CreateData = True
                        ExtractPointData(String_Data, temListviewItem.Text)
                    End If
                Next
            Case rbMeasuringSite.Checked
                ' This connection is used only to gather point IDs and is disposed after the loop.
                ' ExtractPointData opens its own connection for every point later.
                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Dim Reader As SqlCeResultSet
                Dim String_Selection As String = ""
                For Each temListviewItem As ListViewItem In lvMessorte.Items
                    If temListviewItem.Checked = True Then
                        CreateData = True

                        Try
                            Using SelectMOID As New SqlCeCommand
                                With SelectMOID
                                    .Connection = ceconn
                                    ' Selects all points of every site whose name equals the item
                                    ' text. Any failure for one item, in the query or in reading
                                    ' its rows, drops only that item's IDs. CreateData stays True
                                    ' for it.
                                    .CommandText = "SELECT * FROM Messtellen WHERE MessOrtID IN (SELECT lfdNr FROM Messorte WHERE Bezeichnung = @Bezeichnung)"
                                    .Parameters.AddWithValue("@Bezeichnung", temListviewItem.Text)

                                    Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                    Reader.ReadFirst()
                                    Do
                                        String_Selection = String_Selection & Reader.Item("ID") & vbNewLine
                                    Loop While Reader.Read()
                                End With
                            End Using

                            Reader.Close()
                            Reader.Dispose()
                        Catch ex As Exception
                            'Soll nicht gemacht werden
                        End Try
                    End If
                Next

                ceconn.Close()
                ceconn.Dispose()

                If CreateData Then
                    ' Each ID was followed by CR LF. Splitting on CR and removing the LF turns
                    ' "A1" CRLF "B2" CRLF into "A1", "B2" and a final empty element, and each
                    ' element goes to ExtractPointData unless it contains the virtual marker.
                    Dim String_Points() As String = String_Selection.Split(ControlChars.Cr)
                    For i = 0 To String_Points.Length - 1
                        If Not String_Points(i).Replace(ControlChars.Lf, vbNullString).Contains("Virtual VMiD") Then
                            ExtractPointData(String_Data, String_Points(i).Replace(ControlChars.Lf, vbNullString))
                        End If
                    Next
                End If
            Case rbProject.Checked
                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Dim Reader As SqlCeResultSet
                Dim String_Selection As String = ""
                For Each temListviewItem As ListViewItem In lvProjekte.Items
                    If temListviewItem.Checked = True Then
                        Try
                            CreateData = True
                            Using SelectProjID As New SqlCeCommand
                                With SelectProjID
                                    .Connection = ceconn
                                    ' Follows the links Projekte.ProjektID to Messorte.ProjektNr
                                    ' and Messorte.lfdNr to Messtellen.MessOrtID, giving every
                                    ' point of every site of each project with the item's name.
                                    .CommandText = "SELECT * FROM Messtellen WHERE MessOrtID IN (SELECT lfdNr FROM Messorte WHERE ProjektNr IN (SELECT ProjektID FROM Projekte WHERE Bezeichnung = @Bezeichnung))"
                                    .Parameters.AddWithValue("@Bezeichnung", temListviewItem.Text)

                                    Reader = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                    Reader.ReadFirst()
                                    Do
                                        String_Selection = String_Selection & Reader.Item("ID") & vbNewLine
                                    Loop While Reader.Read()
                                End With
                            End Using

                            Reader.Close()
                            Reader.Dispose()
                        Catch ex As Exception
                            'Soll nicht gemacht werden
                        End Try
                    End If
                Next

                ceconn.Close()
                ceconn.Dispose()

                If CreateData Then
                    ' Same splitting and filtering of the gathered IDs as in the site branch.
                    Dim String_Points() As String = String_Selection.Split(ControlChars.Cr)
                    For i = 0 To String_Points.Length - 1
                        If Not String_Points(i).Replace(ControlChars.Lf, vbNullString).Contains("Virtual VMiD") Then
                            ExtractPointData(String_Data, String_Points(i).Replace(ControlChars.Lf, vbNullString))
                        End If
                    Next
                End If
        End Select

        ' String_Data is a run of records that each end in CR LF. Splitting on CR leaves an LF at
        ' the start of every element after the first, and the loop removes it. Example: "#I…" CRLF
        ' "#W…" CRLF becomes {"#I…", "#W…", ""}, and an empty String_Data becomes {""}.
        Data = String_Data.Split(ControlChars.Cr)
        For i = 0 To Data.Length - 1
            Data(i) = Data(i).Replace(ControlChars.Lf, vbNullString)
        Next

    End Function

    ''' <summary>
    ''' Appends to Records the "#I" line of one point, each line ending in CR LF. When rbWithMeas is
    ''' set, it also appends one "#W" line per measurement with BasisKt = 0, then one "#Z" line per
    ''' row with BasisKt = 1. Records is ByRef, so CreateData's string grows with every call. The
    ''' result becomes True as soon as the connection opens.
    ''' </summary>
    Private Function ExtractPointData(ByRef Records As String, ByVal Point As String) As Boolean
        ExtractPointData = False

        ' Any exception ends this point's records at that place. Those already appended to Records
        ' stay in it.
        Try
            ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
            ceconn.Open()

            ExtractPointData = True

            Dim Reader As SqlCeResultSet
            Using SelectMesspunkte As New SqlCeCommand
                SelectMesspunkte.Connection = ceconn
                SelectMesspunkte.CommandText = "SELECT * FROM Messtellen WHERE ID = @ID"
                SelectMesspunkte.Parameters.AddWithValue("@ID", Point)
                Reader = SelectMesspunkte.ExecuteResultSet(ResultSetOptions.Scrollable)
                Reader.ReadFirst()
                ' The "#I" line is the ID right-aligned in 16 characters padded with "0", both
                ' names left-aligned in 10 characters padded with spaces, and one character of
                ' Messmodus. Example: ID "123" gives "0000000000000123". A name longer than 10
                ' keeps its first 10 characters, and an ID longer than 16 keeps its last 16. That
                ' makes 39 characters before CR LF.
                Records = Records & "#I" & FormatLength(Reader.Item("ID").ToString, 16, CChar("0"), False) & FormatLength(Reader.Item("Bezeichnung_1").ToString, 10, CChar(" "), True) & FormatLength(Reader.Item("Bezeichnung_2").ToString, 10, CChar(" "), True) & FormatLength(Reader.Item("Messmodus").ToString, 1, CChar("0"), False) & vbCrLf

                Dim i32_MesstID As Int32 = Reader.Item("lfdNr")
                ' The mode read here chooses the "#W" layout below. A null or non-numeric
                ' Messmodus makes CByte throw, which ends this point's records after its "#I"
                ' line.
                Dim byte_mode As Byte = CByte(Reader.Item("Messmodus"))

                If rbWithMeas.Checked Then
                    SelectMesspunkte.Parameters.Clear()
                    ' Parameters are cleared because the new text has no @ID. The point's lfdNr
                    ' goes into the SQL text as digits.
                    SelectMesspunkte.CommandText = "SELECT * FROM Messwerte WHERE MessstellenID = " & CStr(i32_MesstID) & " AND BasisKt = 0"
                    Reader = SelectMesspunkte.ExecuteResultSet(ResultSetOptions.Scrollable)

                    If Reader.HasRows Then
                        Reader.ReadFirst()

                        Dim date_Datum As Date
                        Do
                            date_Datum = CDate(Reader.Item("Datum"))
                            ' Every "#W" line starts with the Messstelle value in 16 characters
                            ' padded with "0" on the left. After it comes the date as day, month,
                            ' two-digit year, hour and minute, two digits each, 10 characters in
                            ' all. The value fields and the trailing mode digit depend on the
                            ' mode.
                            Select Case byte_mode
                                Case 6
                                    ' Mode 6 writes both values as whole numbers with at least six
                                    ' digits. Format rounds and pads, so 12.7 gives "000013",
                                    ' while a value with more than six digits keeps all of them
                                    ' and lengthens the line.
                                    Records = Records & "#W" & FormatLength(CStr(Reader.Item("Messstelle")), 16, CChar("0"), False) & Format(date_Datum, "dd") & Format(date_Datum, "MM") & Format(date_Datum, "yy") & Format(date_Datum, "HH") & Format(date_Datum, "mm") & Format(Reader.Item("Effektivwert"), "000000") & Format(Reader.Item("Spitzenwert"), "000000") & CStr(byte_mode) & vbCrLf
                                Case 7
                                    ' Mode 7 sends only the effective value. It is formatted with
                                    ' five decimals, the comma is turned into a point, and the
                                    ' text is cut or right-padded with "0" to 6 characters.
                                    ' Example: 12.3456 gives "12.34560", cut to "12.345"; 0.5
                                    ' gives ".50000". Six spaces take the place of the peak field.
                                    Records = Records & "#W" & FormatLength(CStr(Reader.Item("Messstelle")), 16, CChar("0"), False) & Format(date_Datum, "dd") & Format(date_Datum, "MM") & Format(date_Datum, "yy") & Format(date_Datum, "HH") & Format(date_Datum, "mm") & FormatLength(Format(Reader.Item("Effektivwert"), "#####.00000").Replace(",", "."), 6, CChar("0"), True) & "      " & CStr(byte_mode) & vbCrLf
                                Case Else
                                    ' Every other mode gives both values the 6-character treatment
                                    ' of mode 7. Example: 123456.7 formats to "123456.70000" and
                                    ' is cut to "123456", while 3.2 becomes "3.2000".
                                    Records = Records & "#W" & FormatLength(CStr(Reader.Item("Messstelle")), 16, CChar("0"), False) & Format(date_Datum, "dd") & Format(date_Datum, "MM") & Format(date_Datum, "yy") & Format(date_Datum, "HH") & Format(date_Datum, "mm") & FormatLength(Format(Reader.Item("Effektivwert"), "#####.00000").Replace(",", "."), 6, CChar("0"), True) & FormatLength(Format(Reader.Item("Spitzenwert"), "#####.00000").Replace(",", "."), 6, CChar("0"), True) & CStr(byte_mode) & vbCrLf
                            End Select
                        Loop While Reader.Read()
                    End If

                    ' Rows with BasisKt = 1 go out as "#Z" lines. They have the same point, date
                    ' and 6-character value fields as the default "#W" layout but no mode digit.
                    SelectMesspunkte.CommandText = "SELECT * FROM Messwerte WHERE MessstellenID = " & CStr(i32_MesstID) & " AND BasisKt = 1"
                    Reader = SelectMesspunkte.ExecuteResultSet(ResultSetOptions.Scrollable)

                    If Reader.HasRows Then
                        Reader.ReadFirst()

                        Dim date_Datum As Date
                        Do
                            date_Datum = CDate(Reader.Item("Datum"))
                            Records = Records & "#Z" & FormatLength(CStr(Reader.Item("Messstelle")), 16, CChar("0"), False) & Format(date_Datum, "dd") & Format(date_Datum, "MM") & Format(date_Datum, "yy") & Format(date_Datum, "HH") & Format(date_Datum, "mm") & FormatLength(Format(Reader.Item("Effektivwert"), "#####.00000").Replace(",", "."), 6, CChar("0"), True) & FormatLength(Format(Reader.Item("Spitzenwert"), "#####.00000").Replace(",", "."), 6, CChar("0"), True) & vbCrLf
                        Loop While Reader.Read()
                    End If
                End If
            End Using

            ceconn.Close()
            Reader.Dispose()
            ceconn.Dispose()
        Catch ex As Exception
            ceconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fits Input into exactly RequiredLength characters. With Suffix True the text is
    ''' left-aligned: longer input keeps its first characters and shorter input gets FillCharacter
    ''' appended. With Suffix False it is right-aligned: longer input keeps its last characters and
    ''' shorter input gets FillCharacter in front. Examples: ("123", 5, "0", False) gives "00123",
    ''' ("123456", 4, "0", False) gives "3456", ("AB", 4, " ", True) gives "AB  ". A RequiredLength
    ''' of 0 returns an empty string.
    ''' </summary>
    Private Function FormatLength(ByVal Input As String, ByVal RequiredLength As Integer, ByVal FillCharacter As Char, ByVal Suffix As Boolean) As String
        Dim AppendString As String = ""

        If Input.Length = RequiredLength Then Return Input
        If Input.Length > RequiredLength Then
            If Suffix Then
                Return Input.Substring(0, RequiredLength)
            Else
                Return Input.Substring(Input.Length - RequiredLength)
            End If
        Else
            For i = 1 To RequiredLength - Input.Length
                AppendString &= CStr(FillCharacter)
            Next
        End If

        If Suffix Then
            Return Input & AppendString
        Else
            Return AppendString & Input
        End If
    End Function

    ''' <summary>
    ''' Shows the measuring-point checklist for the current selection. Unlike btnReport_Click, every
    ''' mode here collects Messtellen rows: the checked points themselves, or all points under each
    ''' checked site or project. The rows go into a new VM2XDataSet, not into frmMain's data. The
    ''' report form appears only when at least one item was checked.
    ''' </summary>
    Private Sub CreateChecklist()
        Me.Cursor = Cursors.WaitCursor

        'Erstellen der Checkliste
        Dim Found As Boolean = False

        Dim frm_Report As New frmReport
        Dim ds_VM2x As New VM2XDataSet
        Dim dtr_Messtelle As VM2XDataSet.MesstellenRow
        Select Case True
            Case rbVMiD.Checked
                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Using SelectMesspunkte As New SqlCeCommand
                    With SelectMesspunkte
                        .Connection = ceconn
                        For Each temListviewItem As ListViewItem In lvMesspunkte.Items
                            If temListviewItem.Checked = True Then
                                Found = True
                                Dim reader_Messstellen As SqlCeResultSet
                                .CommandText = "SELECT * FROM Messtellen WHERE ID = @ID"
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@ID", temListviewItem.Text)
                                reader_Messstellen = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                reader_Messstellen.ReadFirst()
                                ' Each nullable column is copied only when it is not DBNull, so
                                ' the typed property never receives DBNull and the column stays
                                ' null in the new row. The key columns lfdNr and ID are copied
                                ' without this test.
                                dtr_Messtelle = DirectCast(ds_VM2x.Messtellen.NewRow, VM2XDataSet.MesstellenRow)
                                dtr_Messtelle.lfdNr = reader_Messstellen.Item("lfdNr")
                                dtr_Messtelle.ID = reader_Messstellen.Item("ID")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_1")) Then dtr_Messtelle.Bezeichnung_1 = reader_Messstellen.Item("Bezeichnung_1")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_2")) Then dtr_Messtelle.Bezeichnung_2 = reader_Messstellen.Item("Bezeichnung_2")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bemerkungen")) Then dtr_Messtelle.Bemerkungen = reader_Messstellen.Item("Bemerkungen")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Messmodus")) Then dtr_Messtelle.Messmodus = reader_Messstellen.Item("Messmodus")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("MessOrtID")) Then dtr_Messtelle.MessOrtID = reader_Messstellen.Item("MessOrtID")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bauteil")) Then dtr_Messtelle.Bauteil = reader_Messstellen.Item("Bauteil")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("MesspunktNr")) Then dtr_Messtelle.MesspunktNr = reader_Messstellen.Item("MesspunktNr")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bewegungsrichtung")) Then dtr_Messtelle.Bewegungsrichtung = reader_Messstellen.Item("Bewegungsrichtung")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Winkellage")) Then dtr_Messtelle.Winkellage = reader_Messstellen.Item("Winkellage")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Achslage")) Then dtr_Messtelle.Achslage = reader_Messstellen.Item("Achslage")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertOK")) Then dtr_Messtelle.GrenzwertOK = reader_Messstellen.Item("GrenzwertOK")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertWarnung")) Then dtr_Messtelle.GrenzwertWarnung = reader_Messstellen.Item("GrenzwertWarnung")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertAlarm")) Then dtr_Messtelle.GrenzwertAlarm = reader_Messstellen.Item("GrenzwertAlarm")
                                ds_VM2x.Messtellen.Rows.Add(dtr_Messtelle)
                                reader_Messstellen.Close()
                            End If
                        Next
                    End With
                End Using

                ceconn.Close()
                ceconn.Dispose()
            Case rbMeasuringSite.Checked
                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Using SelectMesspunkte As New SqlCeCommand
                    With SelectMesspunkte
                        .Connection = ceconn
                        For Each temListviewItem As ListViewItem In lvMessorte.Items
                            If temListviewItem.Checked = True Then
                                Found = True
                                Dim reader_Messstellen As SqlCeResultSet
                                ' Same site query as in CreateData, but here every returned point
                                ' becomes a row of the checklist.
                                .CommandText = "SELECT * FROM Messtellen WHERE MessOrtID IN (SELECT lfdNr FROM Messorte WHERE Bezeichnung = @Bezeichnung)"
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@Bezeichnung", temListviewItem.Text)
                                reader_Messstellen = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                ' A site or project without measuring points adds no row.
                                If Not reader_Messstellen.ReadFirst() Then reader_Messstellen.Close() : Continue For

                                Do
                                    dtr_Messtelle = DirectCast(ds_VM2x.Messtellen.NewRow, VM2XDataSet.MesstellenRow)
                                    dtr_Messtelle.lfdNr = reader_Messstellen.Item("lfdNr")
                                    dtr_Messtelle.ID = reader_Messstellen.Item("ID")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_1")) Then dtr_Messtelle.Bezeichnung_1 = reader_Messstellen.Item("Bezeichnung_1")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_2")) Then dtr_Messtelle.Bezeichnung_2 = reader_Messstellen.Item("Bezeichnung_2")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bemerkungen")) Then dtr_Messtelle.Bemerkungen = reader_Messstellen.Item("Bemerkungen")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Messmodus")) Then dtr_Messtelle.Messmodus = reader_Messstellen.Item("Messmodus")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("MessOrtID")) Then dtr_Messtelle.MessOrtID = reader_Messstellen.Item("MessOrtID")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bauteil")) Then dtr_Messtelle.Bauteil = reader_Messstellen.Item("Bauteil")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("MesspunktNr")) Then dtr_Messtelle.MesspunktNr = reader_Messstellen.Item("MesspunktNr")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bewegungsrichtung")) Then dtr_Messtelle.Bewegungsrichtung = reader_Messstellen.Item("Bewegungsrichtung")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Winkellage")) Then dtr_Messtelle.Winkellage = reader_Messstellen.Item("Winkellage")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Achslage")) Then dtr_Messtelle.Achslage = reader_Messstellen.Item("Achslage")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertOK")) Then dtr_Messtelle.GrenzwertOK = reader_Messstellen.Item("GrenzwertOK")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertWarnung")) Then dtr_Messtelle.GrenzwertWarnung = reader_Messstellen.Item("GrenzwertWarnung")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertAlarm")) Then dtr_Messtelle.GrenzwertAlarm = reader_Messstellen.Item("GrenzwertAlarm")
                                    ds_VM2x.Messtellen.Rows.Add(dtr_Messtelle)
                                Loop While reader_Messstellen.Read
                                reader_Messstellen.Close()
                            End If
                        Next
                    End With
                End Using

                ceconn.Close()
                ceconn.Dispose()
            Case rbProject.Checked
                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Using SelectProjekte As New SqlCeCommand
                    With SelectProjekte
                        .Connection = ceconn
                        For Each temListviewItem As ListViewItem In lvProjekte.Items
                            If temListviewItem.Checked = True Then
                                Found = True
                                Dim reader_Messstellen As SqlCeResultSet
                                .CommandText = "SELECT * FROM Messtellen WHERE MessOrtID IN (SELECT lfdNr FROM Messorte WHERE ProjektNr IN (SELECT ProjektID FROM Projekte WHERE Bezeichnung = @Bezeichnung))"
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@Bezeichnung", temListviewItem.Text)
                                reader_Messstellen = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                ' A site or project without measuring points adds no row.
                                If Not reader_Messstellen.ReadFirst() Then reader_Messstellen.Close() : Continue For

                                Do
                                    dtr_Messtelle = DirectCast(ds_VM2x.Messtellen.NewRow, VM2XDataSet.MesstellenRow)
                                    dtr_Messtelle.lfdNr = reader_Messstellen.Item("lfdNr")
                                    dtr_Messtelle.ID = reader_Messstellen.Item("ID")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_1")) Then dtr_Messtelle.Bezeichnung_1 = reader_Messstellen.Item("Bezeichnung_1")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_2")) Then dtr_Messtelle.Bezeichnung_2 = reader_Messstellen.Item("Bezeichnung_2")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bemerkungen")) Then dtr_Messtelle.Bemerkungen = reader_Messstellen.Item("Bemerkungen")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Messmodus")) Then dtr_Messtelle.Messmodus = reader_Messstellen.Item("Messmodus")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("MessOrtID")) Then dtr_Messtelle.MessOrtID = reader_Messstellen.Item("MessOrtID")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bauteil")) Then dtr_Messtelle.Bauteil = reader_Messstellen.Item("Bauteil")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("MesspunktNr")) Then dtr_Messtelle.MesspunktNr = reader_Messstellen.Item("MesspunktNr")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Bewegungsrichtung")) Then dtr_Messtelle.Bewegungsrichtung = reader_Messstellen.Item("Bewegungsrichtung")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Winkellage")) Then dtr_Messtelle.Winkellage = reader_Messstellen.Item("Winkellage")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("Achslage")) Then dtr_Messtelle.Achslage = reader_Messstellen.Item("Achslage")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertOK")) Then dtr_Messtelle.GrenzwertOK = reader_Messstellen.Item("GrenzwertOK")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertWarnung")) Then dtr_Messtelle.GrenzwertWarnung = reader_Messstellen.Item("GrenzwertWarnung")
                                    If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertAlarm")) Then dtr_Messtelle.GrenzwertAlarm = reader_Messstellen.Item("GrenzwertAlarm")
                                    ds_VM2x.Messtellen.Rows.Add(dtr_Messtelle)
                                Loop While reader_Messstellen.Read
                                reader_Messstellen.Close()
                            End If
                        Next
                    End With
                End Using

                ceconn.Close()
                ceconn.Dispose()
        End Select

        ' Found is set by any checked item, even one that adds no row, so the checklist can open
        ' with an empty table.
        If Found Then
            frm_Report.Show()
            Dim bind As New BindingSource
            Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

            bind.DataSource = ds_VM2x
            bind.DataMember = "Messtellen"

            ' The name given to ReportDataSource has to match the dataset name the embedded report
            ' uses, and the table bound through the BindingSource supplies its rows.
            ds = New Microsoft.Reporting.WinForms.ReportDataSource("Messtellen")
            ds.Value = bind

            frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

            frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasuringpointschecklistLocation
            frm_Report.rvMainReport.LocalReport.DisplayName = My.Resources.strMeasuringpointschecklist
            frm_Report.rvMainReport.LocalReport.EnableExternalImages = True
            frm_Report.Text = My.Resources.strMeasuringpointschecklist

            ' The end day is taken up to 23:59:59 so that values from the whole last day fall
            ' inside the range. For example, an end of 14:20 on some day becomes 23:59:59 on that
            ' same day.
            Dim dateend As Date = New Date(dtpEnde.Value.Year, dtpEnde.Value.Month, dtpEnde.Value.Day, 23, 59, 59)

            Dim prm_Pic As New Microsoft.Reporting.WinForms.ReportParameter("prmBildpfad", "file://" & My.Settings.FirmaLogo)
            Dim prm_Firma As New Microsoft.Reporting.WinForms.ReportParameter("prmFirma", My.Settings.Firma)
            Dim prm_FirmaOrt As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaOrt", My.Settings.FirmenOrt)
            Dim prm_FirmaStr As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaStrasse", My.Settings.Firmenstrasse)
            Dim prm_FirmaPLZ As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaPLZ", My.Settings.FirmenPLZ)
            Dim prm_FirmaTel As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaTelefon", My.Settings.FirmaTelefon)
            Dim prm_FirmaFax As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaFax", My.Settings.FirmaFax)
            Dim prm_FirmaWeb As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaInternet", My.Settings.FirmaWeb)
            Dim prm_FirmaMail As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaMail", My.Settings.FirmaMail)
            ' prmHidden is the inverse of the checkbox, so a checked "open subreports" box sends
            ' "False". CStr writes Booleans as "True" or "False".
            Dim prm_Subreports As New Microsoft.Reporting.WinForms.ReportParameter("prmHidden", CStr(Not chbxOpenSubreports.Checked))
            Dim prm_Barcode As New Microsoft.Reporting.WinForms.ReportParameter("prmBarcode", CStr(chbxBarcode.Checked))
            Dim prm_Werte As New Microsoft.Reporting.WinForms.ReportParameter("prmWerte", CStr(chbxWerte.Checked))
            Dim prm_Diagramm As New Microsoft.Reporting.WinForms.ReportParameter("prmDiagramm", CStr(chbxDiagramm.Checked))
            ' CStr writes the start date in the current culture's format, and the report receives
            ' it as that text.
            Dim prm_Startdatum As New Microsoft.Reporting.WinForms.ReportParameter("prmStartdatum", CStr(dtpStart.Value))
            Dim prm_Enddatum As New Microsoft.Reporting.WinForms.ReportParameter("prmEnddatum", CStr(dateend))

            Dim Params() As Microsoft.Reporting.WinForms.ReportParameter = {prm_Pic, prm_Firma, prm_FirmaOrt, prm_FirmaStr, prm_FirmaPLZ, prm_FirmaTel, prm_FirmaFax, prm_FirmaWeb, prm_FirmaMail, prm_Subreports, prm_Barcode, prm_Werte, prm_Diagramm, prm_Startdatum, prm_Enddatum}

            frm_Report.rvMainReport.LocalReport.SetParameters(Params)

            frm_Report.rvMainReport.RefreshReport()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the point, site or project report, depending on the level chosen. Each mode copies one
    ''' row per checked item from its own table (Messtellen, Messorte or Projekte) into a new
    ''' VM2XDataSet. It then binds that table under the same name and sets the report resource for
    ''' the mode. The parameter block at the end runs only when an item was checked, after a branch
    ''' has set up the data source and the report.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Found As Boolean = False
        Dim frm_Report As New frmReport
        Select Case True
            Case rbVMiD.Checked
                Dim ds_VM2x As New VM2XDataSet
                Dim dtr_Messtelle As VM2XDataSet.MesstellenRow

                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Using SelectMesspunkte As New SqlCeCommand
                    With SelectMesspunkte
                        .Connection = ceconn
                        For Each temListviewItem As ListViewItem In lvMesspunkte.Items
                            If temListviewItem.Checked = True Then
                                Found = True
                                Dim reader_Messstellen As SqlCeResultSet
                                .CommandText = "SELECT * FROM Messtellen WHERE ID = @ID"
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@ID", temListviewItem.Text)
                                reader_Messstellen = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                reader_Messstellen.ReadFirst()
                                ' Same DBNull rule as in CreateChecklist: only non-null columns
                                ' are assigned, and the others stay null in the typed row.
                                dtr_Messtelle = DirectCast(ds_VM2x.Messtellen.NewRow, VM2XDataSet.MesstellenRow)
                                dtr_Messtelle.lfdNr = reader_Messstellen.Item("lfdNr")
                                dtr_Messtelle.ID = reader_Messstellen.Item("ID")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_1")) Then dtr_Messtelle.Bezeichnung_1 = reader_Messstellen.Item("Bezeichnung_1")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bezeichnung_2")) Then dtr_Messtelle.Bezeichnung_2 = reader_Messstellen.Item("Bezeichnung_2")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bemerkungen")) Then dtr_Messtelle.Bemerkungen = reader_Messstellen.Item("Bemerkungen")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Messmodus")) Then dtr_Messtelle.Messmodus = reader_Messstellen.Item("Messmodus")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("MessOrtID")) Then dtr_Messtelle.MessOrtID = reader_Messstellen.Item("MessOrtID")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bauteil")) Then dtr_Messtelle.Bauteil = reader_Messstellen.Item("Bauteil")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("MesspunktNr")) Then dtr_Messtelle.MesspunktNr = reader_Messstellen.Item("MesspunktNr")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Bewegungsrichtung")) Then dtr_Messtelle.Bewegungsrichtung = reader_Messstellen.Item("Bewegungsrichtung")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Winkellage")) Then dtr_Messtelle.Winkellage = reader_Messstellen.Item("Winkellage")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("Achslage")) Then dtr_Messtelle.Achslage = reader_Messstellen.Item("Achslage")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertOK")) Then dtr_Messtelle.GrenzwertOK = reader_Messstellen.Item("GrenzwertOK")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertWarnung")) Then dtr_Messtelle.GrenzwertWarnung = reader_Messstellen.Item("GrenzwertWarnung")
                                If Not DBNull.Value.Equals(reader_Messstellen.Item("GrenzwertAlarm")) Then dtr_Messtelle.GrenzwertAlarm = reader_Messstellen.Item("GrenzwertAlarm")
                                ds_VM2x.Messtellen.Rows.Add(dtr_Messtelle)
                                reader_Messstellen.Close()
                            End If
                        Next
                    End With
                End Using

                ceconn.Close()
                ceconn.Dispose()

                If Found Then
                    frm_Report.Show()
                    Dim bind As New BindingSource
                    Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                    bind.DataSource = ds_VM2x
                    bind.DataMember = "Messtellen"

                    ds = New Microsoft.Reporting.WinForms.ReportDataSource("Messtellen")
                    ds.Value = bind

                    frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                    frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasuringpointsreportLocation
                    frm_Report.rvMainReport.LocalReport.DisplayName = My.Resources.strMeasuringpointsreport
                    frm_Report.rvMainReport.LocalReport.EnableExternalImages = True
                    frm_Report.Text = My.Resources.strMeasuringpointsreport
                End If
            Case rbMeasuringSite.Checked
                Dim ds_VM2x As New VM2XDataSet
                Dim Reader_Messorte As SqlCeResultSet
                Dim row_current As VM2XDataSet.MessorteRow

                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Using SelectMessorte As New SqlCeCommand
                    With SelectMessorte
                        .Connection = ceconn
                        For Each temListviewItem As ListViewItem In lvMessorte.Items
                            If temListviewItem.Checked = True Then
                                Found = True
                                .CommandText = "SELECT * FROM Messorte WHERE Bezeichnung = @Bezeichnung"
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@Bezeichnung", temListviewItem.Text)
                                Reader_Messorte = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                ' Sites are found by name, and ReadFirst copies the first site
                                ' with the item's text.
                                Reader_Messorte.ReadFirst()

                                row_current = DirectCast(ds_VM2x.Messorte.NewRow, VM2XDataSet.MessorteRow)
                                row_current.lfdNr = Reader_Messorte.Item("lfdNr")
                                row_current.Bezeichnung = Reader_Messorte.Item("Bezeichnung")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Bemerkung")) Then row_current.Bemerkung = Reader_Messorte.Item("Bemerkung")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Kennzeichnung")) Then row_current.Kennzeichnung = Reader_Messorte.Item("Kennzeichnung")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Nenndrehzahl")) Then row_current.Nenndrehzahl = Reader_Messorte.Item("Nenndrehzahl")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Nennleistung")) Then row_current.Nennleistung = Reader_Messorte.Item("Nennleistung")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Funktion")) Then row_current.Funktion = Reader_Messorte.Item("Funktion")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("ProjektNr")) Then row_current.ProjektNr = Reader_Messorte.Item("ProjektNr")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Aufstellung")) Then row_current.Aufstellung = Reader_Messorte.Item("Aufstellung")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("Wellenkupplung")) Then row_current.Wellenkupplung = Reader_Messorte.Item("Wellenkupplung")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("MaschinenartID")) Then row_current.MaschinenartID = Reader_Messorte.Item("MaschinenartID")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("AntriebsartID")) Then row_current.AntriebsartID = Reader_Messorte.Item("AntriebsartID")
                                If Not DBNull.Value.Equals(Reader_Messorte.Item("AntriebskonfigurationID")) Then row_current.AntriebskonfigurationID = Reader_Messorte.Item("AntriebskonfigurationID")

                                ds_VM2x.Messorte.Rows.Add(row_current)

                                Reader_Messorte.Close()
                            End If
                        Next
                    End With
                End Using

                ceconn.Close()
                ceconn.Dispose()

                If Found Then
                    frm_Report.Show()
                    Dim bind As New BindingSource
                    Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                    bind.DataSource = ds_VM2x
                    bind.DataMember = "Messorte"

                    ds = New Microsoft.Reporting.WinForms.ReportDataSource("Messorte")
                    ds.Value = bind

                    frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                    frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasuringsitereportLocation
                    frm_Report.rvMainReport.LocalReport.DisplayName = My.Resources.strMeasuringsitereport
                    frm_Report.rvMainReport.LocalReport.EnableExternalImages = True
                    frm_Report.Text = My.Resources.strMeasuringsitereport
                End If
            Case rbProject.Checked
                Dim ds_VM2x As New VM2XDataSet
                Dim Reader_Projekte As SqlCeResultSet
                Dim row_current As VM2XDataSet.ProjekteRow

                ceconn = New SqlCeConnection(My.Settings.VM2XConnectionString)
                ceconn.Open()

                Using SelectProjekte As New SqlCeCommand
                    With SelectProjekte
                        .Connection = ceconn
                        For Each temListviewItem As ListViewItem In lvProjekte.Items
                            If temListviewItem.Checked = True Then
                                Found = True
                                ' Projects are likewise found by name, and only the first match is
                                ' copied.
                                .CommandText = "SELECT * FROM Projekte WHERE Bezeichnung = @Bezeichnung"
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@Bezeichnung", temListviewItem.Text)
                                Reader_Projekte = .ExecuteResultSet(ResultSetOptions.Scrollable)
                                Reader_Projekte.ReadFirst()

                                row_current = DirectCast(ds_VM2x.Projekte.NewRow, VM2XDataSet.ProjekteRow)
                                row_current.ProjektID = Reader_Projekte.Item("ProjektID")
                                row_current.Bezeichnung = Reader_Projekte.Item("Bezeichnung")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Beschreibung")) Then row_current.Beschreibung = Reader_Projekte.Item("Beschreibung")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Projektverantwortlicher")) Then row_current.Projektverantwortlicher = Reader_Projekte.Item("Projektverantwortlicher")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Firma")) Then row_current.Firma = Reader_Projekte.Item("Firma")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Kontakt")) Then row_current.Kontakt = Reader_Projekte.Item("Kontakt")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Adresse")) Then row_current.Adresse = Reader_Projekte.Item("Adresse")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Postleitzahl")) Then row_current.Postleitzahl = Reader_Projekte.Item("Postleitzahl")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Ort")) Then row_current.Ort = Reader_Projekte.Item("Ort")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Land")) Then row_current.Land = Reader_Projekte.Item("Land")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Telefon")) Then row_current.Telefon = Reader_Projekte.Item("Telefon")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Fax")) Then row_current.Fax = Reader_Projekte.Item("Fax")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Email")) Then row_current.Email = Reader_Projekte.Item("Email")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Messdurchfuehrung")) Then row_current.Messdurchfuehrung = Reader_Projekte.Item("Messdurchfuehrung")
                                If Not DBNull.Value.Equals(Reader_Projekte.Item("Standort")) Then row_current.Standort = Reader_Projekte.Item("Standort")
                                ds_VM2x.Projekte.Rows.Add(row_current)

                                Reader_Projekte.Close()
                            End If
                        Next
                    End With
                End Using

                ceconn.Close()
                ceconn.Dispose()

                If Found Then
                    frm_Report.Show()
                    Dim bind As New BindingSource
                    Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                    bind.DataSource = ds_VM2x
                    bind.DataMember = "Projekte"

                    ds = New Microsoft.Reporting.WinForms.ReportDataSource("Projekte")
                    ds.Value = bind

                    frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                    frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strProjectreportLocation
                    frm_Report.rvMainReport.LocalReport.DisplayName = My.Resources.strProjectreport
                    frm_Report.rvMainReport.LocalReport.EnableExternalImages = True
                    frm_Report.Text = My.Resources.strProjectreport
                End If
        End Select

        ' The same fifteen parameters as in CreateChecklist. SetParameters runs after a branch has
        ' set ReportEmbeddedResource, because the names are matched against that report.
        If Found Then
            Dim dateend As Date = New Date(dtpEnde.Value.Year, dtpEnde.Value.Month, dtpEnde.Value.Day, 23, 59, 59)

            Dim prm_Pic As New Microsoft.Reporting.WinForms.ReportParameter("prmBildpfad", "file://" & My.Settings.FirmaLogo)
            Dim prm_Firma As New Microsoft.Reporting.WinForms.ReportParameter("prmFirma", My.Settings.Firma)
            Dim prm_FirmaOrt As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaOrt", My.Settings.FirmenOrt)
            Dim prm_FirmaStr As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaStrasse", My.Settings.Firmenstrasse)
            Dim prm_FirmaPLZ As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaPLZ", My.Settings.FirmenPLZ)
            Dim prm_FirmaTel As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaTelefon", My.Settings.FirmaTelefon)
            Dim prm_FirmaFax As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaFax", My.Settings.FirmaFax)
            Dim prm_FirmaWeb As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaInternet", My.Settings.FirmaWeb)
            Dim prm_FirmaMail As New Microsoft.Reporting.WinForms.ReportParameter("prmFirmaMail", My.Settings.FirmaMail)
            Dim prm_Subreports As New Microsoft.Reporting.WinForms.ReportParameter("prmHidden", CStr(Not chbxOpenSubreports.Checked))
            Dim prm_Barcode As New Microsoft.Reporting.WinForms.ReportParameter("prmBarcode", CStr(chbxBarcode.Checked))
            Dim prm_Werte As New Microsoft.Reporting.WinForms.ReportParameter("prmWerte", CStr(chbxWerte.Checked))
            Dim prm_Diagramm As New Microsoft.Reporting.WinForms.ReportParameter("prmDiagramm", CStr(chbxDiagramm.Checked))
            Dim prm_Startdatum As New Microsoft.Reporting.WinForms.ReportParameter("prmStartdatum", CStr(dtpStart.Value))
            Dim prm_Enddatum As New Microsoft.Reporting.WinForms.ReportParameter("prmEnddatum", CStr(dateend))

            Dim Params() As Microsoft.Reporting.WinForms.ReportParameter = {prm_Pic, prm_Firma, prm_FirmaOrt, prm_FirmaStr, prm_FirmaPLZ, prm_FirmaTel, prm_FirmaFax, prm_FirmaWeb, prm_FirmaMail, prm_Subreports, prm_Barcode, prm_Werte, prm_Diagramm, prm_Startdatum, prm_Enddatum}

            frm_Report.rvMainReport.LocalReport.SetParameters(Params)

            frm_Report.rvMainReport.RefreshReport()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Exports one whole table of frmMain.VM2XDataSet, chosen by the export radio buttons,
    ''' regardless of the checked list items. The format radio buttons set the dialog's extension
    ''' and filter, and the table choice sets the proposed file name. Report formats are rendered
    ''' through a hidden frmReport and ExportData. XML is written with the table's own WriteXml and
    ''' WriteXmlSchema.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim byte_Format As Byte

        Select Case True
            Case rbExcel.Checked
                sfdExport.DefaultExt = ".xls"
                sfdExport.Filter = "Excel-file|*.xls"
                byte_Format = Exportformat.Excel
            Case rbWord.Checked
                sfdExport.DefaultExt = ".doc"
                sfdExport.Filter = "Word-file|*.doc"
                byte_Format = Exportformat.Word
            Case rbPDF.Checked
                sfdExport.DefaultExt = ".pdf"
                sfdExport.Filter = "PDF-file|*.pdf"
                byte_Format = Exportformat.PDF
            Case rbXML.Checked
                sfdExport.DefaultExt = ".xml"
                sfdExport.Filter = "XML-file|*.xml"
                byte_Format = Exportformat.XML
        End Select

        Select Case True
            Case rbProjects.Checked
                sfdExport.FileName = My.Resources.strProjectTable
            Case rbMeasuringSites.Checked
                sfdExport.FileName = My.Resources.strMeasuringsitetable
            Case rbMeasuringPoints.Checked
                sfdExport.FileName = My.Resources.strMeasuringpointtable
            Case rbMeasurements.Checked
                sfdExport.FileName = My.Resources.strMeasurementtable
        End Select

        ' Excel, Word and PDF, values 0 to 2, take the report path, and only XML, value 3, goes to
        ' the Else branch.
        If byte_Format <= Exportformat.PDF Then
            Dim Result As DialogResult = sfdExport.ShowDialog()

            If Result = DialogResult.OK Then
                Dim frm_Report As New frmReport

                ' The form is shown and hidden again. Only its LocalReport is used for rendering,
                ' and the form is closed after the export.
                frm_Report.Show()
                frm_Report.Visible = False

                Select Case True
                    Case rbProjects.Checked
                        Dim bind As New BindingSource
                        Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                        ' Binds frmMain's shared data set directly, so the file holds whatever
                        ' rows that data set has at this moment.
                        bind.DataSource = frmMain.VM2XDataSet
                        bind.DataMember = "Projekte"

                        ds = New Microsoft.Reporting.WinForms.ReportDataSource("Projekte")
                        ds.Value = bind

                        frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                        frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strProjecttablelocation
                        ' The file is opened with its associated program only when ExportData
                        ' returned True. If no program can be started, a message says so.
                        If ExportData(byte_Format, frm_Report.rvMainReport.LocalReport, sfdExport.FileName) Then
                            Try
                                Process.Start(sfdExport.FileName)
                            Catch ex As Exception
                                MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                        End If
                    Case rbMeasuringSites.Checked
                        Dim bind As New BindingSource
                        Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                        bind.DataSource = frmMain.VM2XDataSet
                        bind.DataMember = "Messorte"

                        ds = New Microsoft.Reporting.WinForms.ReportDataSource("Messorte")
                        ds.Value = bind

                        frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                        frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasuringsitetableLocation
                        If ExportData(byte_Format, frm_Report.rvMainReport.LocalReport, sfdExport.FileName) Then
                            Try
                                Process.Start(sfdExport.FileName)
                            Catch ex As Exception
                                MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                        End If
                    Case rbMeasuringPoints.Checked
                        Dim bind As New BindingSource
                        Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                        bind.DataSource = frmMain.VM2XDataSet
                        bind.DataMember = "Messtellen"

                        ds = New Microsoft.Reporting.WinForms.ReportDataSource("Messtellen")
                        ds.Value = bind

                        frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                        frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasuringpointtableLocation
                        If ExportData(byte_Format, frm_Report.rvMainReport.LocalReport, sfdExport.FileName) Then
                            Try
                                Process.Start(sfdExport.FileName)
                            Catch ex As Exception
                                MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                        End If
                    Case rbMeasurements.Checked
                        frm_Report.Show()
                        Dim bind As New BindingSource
                        Dim ds As Microsoft.Reporting.WinForms.ReportDataSource

                        bind.DataSource = frmMain.VM2XDataSet
                        bind.DataMember = "Messwerte"

                        ds = New Microsoft.Reporting.WinForms.ReportDataSource("Messwerte")
                        ds.Value = bind

                        frm_Report.rvMainReport.LocalReport.DataSources.Add(ds)

                        frm_Report.rvMainReport.LocalReport.ReportEmbeddedResource = My.Resources.strMeasurementtableLocation
                        If ExportData(byte_Format, frm_Report.rvMainReport.LocalReport, sfdExport.FileName) Then
                            Try
                                Process.Start(sfdExport.FileName)
                            Catch ex As Exception
                                MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try
                        End If
                End Select

                frm_Report.Close()
            End If
        Else
            Dim Result As DialogResult = sfdExport.ShowDialog()

            If Result = DialogResult.OK Then
                ' Any failure while writing XML or starting Explorer is shown.
                Try
                    ' FileMode.Create replaces an existing file with the same name.
                    Dim fs_Data As New IO.FileStream(sfdExport.FileName, IO.FileMode.Create)

                    Select Case True
                        Case rbProjects.Checked
                            ' Renaming the table sets the element name used in the XML. The new
                            ' TableName stays on frmMain's shared table after the export.
                            frmMain.VM2XDataSet.Projekte.TableName = My.Resources.strProjectTable
                            frmMain.VM2XDataSet.Projekte.WriteXml(fs_Data)
                            fs_Data.Close()
                            ' The schema is written next to the data file with its extension
                            ' changed to ".xsd", for example Projekte.XML gives Projekte.xsd.
                            fs_Data = New IO.FileStream(IO.Path.ChangeExtension(sfdExport.FileName, ".xsd"), IO.FileMode.Create)
                            frmMain.VM2XDataSet.Projekte.WriteXmlSchema(fs_Data)
                        Case rbMeasuringSites.Checked
                            frmMain.VM2XDataSet.Messorte.TableName = My.Resources.strMeasuringsitetable
                            frmMain.VM2XDataSet.Messorte.WriteXml(fs_Data)
                            fs_Data.Close()
                            fs_Data = New IO.FileStream(IO.Path.ChangeExtension(sfdExport.FileName, ".xsd"), IO.FileMode.Create)
                            frmMain.VM2XDataSet.Messorte.WriteXmlSchema(fs_Data)
                        Case rbMeasuringPoints.Checked
                            frmMain.VM2XDataSet.Messtellen.TableName = My.Resources.strMeasuringpointtable
                            frmMain.VM2XDataSet.Messtellen.WriteXml(fs_Data)
                            fs_Data.Close()
                            fs_Data = New IO.FileStream(IO.Path.ChangeExtension(sfdExport.FileName, ".xsd"), IO.FileMode.Create)
                            frmMain.VM2XDataSet.Messtellen.WriteXmlSchema(fs_Data)
                        Case rbMeasurements.Checked
                            frmMain.VM2XDataSet.Messwerte.TableName = My.Resources.strMeasurementtable
                            frmMain.VM2XDataSet.Messwerte.WriteXml(fs_Data)
                            fs_Data.Close()
                            fs_Data = New IO.FileStream(IO.Path.ChangeExtension(sfdExport.FileName, ".xsd"), IO.FileMode.Create)
                            frmMain.VM2XDataSet.Messwerte.WriteXmlSchema(fs_Data)
                    End Select
                    fs_Data.Close()
                    fs_Data.Dispose()

                    ' Starts Explorer with the written file's path, quoted so that paths with
                    ' spaces stay one argument.
                    Shell("explorer /e,""" & sfdExport.FileName & """", AppWinStyle.NormalFocus)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Renders the report with the rendering extension named for the format ("Excel", "Word" or
    ''' "PDF") and an empty device info, then writes the bytes to Path, replacing any existing file.
    ''' Any exception in rendering or writing makes it return False without a message. Only these
    ''' three formats have a case, and btnExport_Click calls it only for them.
    ''' </summary>
    Private Function ExportData(ByVal Exportformat As Exportformat, ByVal Data As Microsoft.Reporting.WinForms.Report, ByVal Path As String) As Boolean
        Try
            Dim DeviceInfo As String = ""
            Dim MimeType As String = ""
            Dim Encoding As String = ""
            Dim Extension As String = ""
            Dim Streams() As String = Nothing
            Dim Warnings() As Microsoft.Reporting.WinForms.Warning = Nothing
            Dim bytes As Byte() = Nothing
            Select Case Exportformat
                Case Exportformat.Excel
                    bytes = Data.Render("Excel", DeviceInfo, MimeType, Encoding, Extension, Streams, Warnings)
                Case Exportformat.Word
                    bytes = Data.Render("Word", DeviceInfo, MimeType, Encoding, Extension, Streams, Warnings)
                Case Exportformat.PDF
                    bytes = Data.Render("PDF", DeviceInfo, MimeType, Encoding, Extension, Streams, Warnings)
            End Select
            Dim Stream As New IO.FileStream(Path, IO.FileMode.Create)
            Stream.Write(bytes, 0, bytes.Length)
            Stream.Flush()
            Stream.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class

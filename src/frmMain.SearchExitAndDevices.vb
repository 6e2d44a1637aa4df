' Handles the main form's tree search, shutdown saving, device discovery over serial ports and the
' device grid's buttons and fields. Every path that changes data ends the same way: Validate,
' EndEdit on the binding sources, then TableAdapterManager.UpdateAll on VM2XDataSet, and often a
' table adapter Fill so the grid shows what the database now holds. The refresh handler is the
' main flow. It polls each serial port, adds or updates the device row, checks the licence, reads
' the device's data, stores it and then rebuilds the tree with FillTreeView. bClosing is set by
' both exit paths before anything is saved.
Imports System.Threading
Imports System.Windows.Forms.MessageBoxIcon
Imports VM2x_Measurement_Management.GlobalerCode

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Treeview"
    ''' <summary>
    ''' Searches depth-first below tn, not tn itself, for the first node whose Text equals name. It
    ''' expands that node's ancestors, selects the node and returns True; it returns False when no
    ''' node matches. The recursive result stops the loop as soon as a deeper call finds the node.
    ''' </summary>
    Public Function findNode(ByVal tn As TreeNode, ByVal name As String) As Boolean
        Dim found As Boolean = False

        For Each tn1 As TreeNode In tn.Nodes
            If tn1.Text = name Then
                found = True

                ' expand starts at the match and climbs one parent per pass, expanding each
                ' ancestor on the way up.
                Dim expand As TreeNode = tn1

                'Vorfahren suchen und aufklappen
                For i As Integer = tn1.Level To -1 Step -1
                    ' The loop runs Level+2 times, which is more than the number of ancestors. For
                    ' a node at level 2, passes one and two expand the level 1 and level 0
                    ' parents. On the third pass expand becomes Nothing and Expand throws. On the
                    ' fourth pass, reading Parent of Nothing throws. The empty Catch absorbs both
                    ' throws.
                    Try
                        expand = expand.Parent
                        expand.Expand()
                    Catch ex As Exception

                    End Try
                Next

                ' tn1 came from tn.Nodes, so its Parent is tn and is never Nothing here.
                tn1.Parent.Expand()
                tn1.TreeView.SelectedNode = tn1

                Exit For
            Else
                ' The result is assigned on every pass. A match found at any depth ends the search
                ' through the Exit For below.
                found = findNode(tn1, name)

                If found Then
                    Exit For
                End If
            End If
        Next

        Return found
    End Function

#End Region 'Treeview

    ''' <summary>
    ''' Entering the search box always empties it, so each search starts from blank text.
    ''' </summary>
    Private Sub txtSuchfeld_Enter(sender As Object, e As System.EventArgs) Handles txtSuchfeld.Enter
        txtSuchfeld.Text = ""
    End Sub

#Region "Form Handling"

    Private Sub BeendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click, BeendenToolStripMenuItem.Click
        ' Both the Exit and Beenden menu items run this handler, so bClosing is set whichever item
        ' is used.
        bClosing = True

        ' Committed changes are written before Close; FormClosing ends the pending edits and
        ' writes them too. Errors here are ignored, FormClosing reports its own.
        Try
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Catch ex As Exception

        End Try

        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one started by the menu handler above. The first block
    ''' writes the tree's child nodes into four settings strings. The second block commits all seven
    ''' binding sources and writes them to the database.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        bClosing = True

        ' The four roots are read by index 0 to 3, so tvMain must have at least four top-level
        ' nodes. If one is missing, the exception skips the rest of this block. Settings already
        ' assigned before it stay assigned.
        Try
            Dim DeviceNodesToSave As TreeNode
            Dim ProjectNodesToSave As TreeNode
            Dim SitesNodesToSave As TreeNode
            Dim PointNodesToSave As TreeNode
            Dim NodeString As String

            ' Each group first resets NodeString and then lets SaveTreenodes add every child of
            ' its root. A group with no children stores an empty string.
            SaveMainNodes()

            'Geräte
            NodeString = ""
            For Each DeviceNodesToSave In tvMain.Nodes(0).Nodes
                Call SaveTreenodes(DeviceNodesToSave, NodeString)
            Next

            My.Settings.DeviceNodes = NodeString

            'Projekte
            NodeString = ""
            For Each ProjectNodesToSave In tvMain.Nodes(1).Nodes
                Call SaveTreenodes(ProjectNodesToSave, NodeString)
            Next

            My.Settings.ProjectNodes = NodeString

            'Messorte
            NodeString = ""
            For Each SitesNodesToSave In tvMain.Nodes(2).Nodes
                Call SaveTreenodes(SitesNodesToSave, NodeString)
            Next

            My.Settings.SitesNodes = NodeString

            'Messstellen
            NodeString = ""
            For Each PointNodesToSave In tvMain.Nodes(3).Nodes
                Call SaveTreenodes(PointNodesToSave, NodeString)
            Next

            My.Settings.PointNodes = NodeString

        Catch ex As Exception

        End Try

        ' Validate pushes the focused control's value into its binding before EndEdit commits the
        ' rows, and UpdateAll writes them to the database.
        Me.Validate()

        Try
            Me.ProjekteBindingSource.EndEdit()
            Me.Projekte_MessorteBindingSource.EndEdit()
            Me.MessorteBindingSource.EndEdit()
            Me.MessorteMesstellenBindingSource.EndEdit()
            Me.MesstellenBindingSource.EndEdit()
            Me.Messstellen_MesswerteBindingSource.EndEdit()
            Me.MesswerteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Catch ex As Exception
            ' The error is only shown; e.Cancel is never set, so the form still closes after a
            ' failed save.
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, Exclamation)
        End Try

    End Sub

    Private Sub frmMain_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
#End Region 'Form Handling

#Region "Geräte"


    Private Sub tsbtnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnRefresh.Click
        ' Pending device edits are saved first, so the Fill calls below do not overwrite unsaved
        ' grid changes.
        GeräteBindingNavigatorSaveItem.PerformClick()
        Me.Refresh()

        frmProgress.Show()
        'Alle seriellen Schnittstellen abfragen
        Dim ComPort As String
        Dim bytFoundDevices As Byte = 0
        Dim bytProgressStep As Byte = 0
        Dim strFoundVM2xString As String = ""
        Me.Cursor = Cursors.WaitCursor
        frmProgress.Cursor = Cursors.WaitCursor

        'Jede Schnittstelle abfragen ob ein VM2x angeschlossen ist

        For Each ComPort In My.Computer.Ports.SerialPortNames
            ' An empty return string counts as an answering device. The code then uses strDevice,
            ' intSerialnumber, dCalibrationDate and strFWVersion as that device's identity. Any
            ' other return means the port is skipped, apart from the progress step.
            If GetDeviceID(ComPort, strDevice, intSerialnumber, dCalibrationDate, strFWVersion) = "" Then
                ' bytFoundDevices counts devices that answered. It is a Byte, so a 256th device would
                ' overflow.
                bytFoundDevices += CByte(1)
                strFoundVM2xString = strDevice & " #" & intSerialnumber & " V.: " & strFWVersion & vbNewLine

                'VM2x ist nicht in der DB
                If GeräteTableAdapter.DeviceInDB(strDevice, intSerialnumber) = 0 Then
                    'VM2x eintragen und als neu markieren
                    GeräteTableAdapter.AddDevice(strDevice, strFWVersion, intSerialnumber, ComPort, dCalibrationDate)
                    ' Each Fill after a direct adapter command reloads the table, so the grid and
                    ' the tree show the row just written.
                    GeräteTableAdapter.Fill(Me.VM2XDataSet.Geräte)
                    Me.GeräteBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

                    ' A newly added device gets only the activation notice. Its stored data is
                    ' read on a later refresh, once it is found in the database and passes the
                    ' licence check.
                    MessageBox.Show(strDevice & " #" & intSerialnumber & ":" & vbNewLine & My.Resources.strActivationNotice, My.Application.Info.AssemblyName, MessageBoxButtons.OK, Asterisk)
                Else    'VM2x ist in der DB
                    'DB-Update des ComPorts, falls notwendig
                    GeräteTableAdapter.UpdateComPortAndCalDate(ComPort, dCalibrationDate, strFWVersion, strDevice, intSerialnumber)
                    GeräteTableAdapter.Fill(Me.VM2XDataSet.Geräte)
                    Me.GeräteBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

                    'Check if the device is licenced 
                    Dim sDBLicence As String = CStr(GeräteTableAdapter.GetDeviceLicence(strDevice, intSerialnumber))

                    ' Device data is read and stored only when CheckLicence accepts the stored
                    ' licence for this serial number and type.
                    If CheckLicence(CStr(intSerialnumber), sDBLicence, strDevice) Then
                        'Die Messstellendetails für diesen VM2x aus dem Gerät lesen
                        Dim btMessstellen(-1) As Byte   'Array für Messstellendaten erstellen
                        Dim strMeasurementPointError As String = ""
                        Dim strKtValueError As String = ""
                        Dim strMessageError As String = ""

                        ' Each GetVM2XData call returns an empty string on success. Each result is
                        ' then checked on its own, so one failed read does not block storing the
                        ' others.
                        strMeasurementPointError = GetVM2XData(ComPort, btMessstellen, DataSelector.MeasurementPoints)

                        'Die Ktwerte für diesen VM2x aus dem Gerät lesen (nur für VM25)
                        Dim btKtValues(-1) As Byte  'Array für KtValues erstellen
                        ' For devices other than VM25 this stays empty. The store step therefore
                        ' also tests the device type, so Kt values are never stored for those
                        ' devices.
                        strKtValueError = ""
                        If strDevice = "VM25" Then
                            strKtValueError = GetVM2XData(ComPort, btKtValues, DataSelector.KtValues)
                        End If
                        'Message dummy erstellen
                        Dim smessages(-1) As String
                        Dim btMessages(-1) As Byte
                        strMessageError = GetVM2XData(ComPort, btMessages, DataSelector.Measurements)
                        'MEssung in die DB rein

                        'Wenn alles OK ist (keine Fehler...) Messstellen, Messwerte und Messungen in die DB schreiben
                        'Erst Messstellen speichern
                        If strMeasurementPointError = "" Then
                            StoreMeasurementPoints(btMessstellen)       'Messstellen in die DB
                            Try
                                Me.MesstellenTableAdapter.Fill(Me.VM2XDataSet.Messtellen)
                                Me.MesstellenBindingSource.EndEdit()
                                Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

                            Catch ex As Exception

                            End Try
                        End If

                        'Messwerte abspeichern (KT-ID -1)
                        If strDevice = "VM25" And strKtValueError = "" Then
                            ' The second argument separates the two kinds of data: True for the Kt
                            ' values read from a VM25, False for the measurements read from every
                            ' licensed device.
                            StoreMeasurements(btKtValues, True)        'Es sind Messwerte
                            Me.MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
                            Me.MesswerteBindingSource.EndEdit()
                            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)


                        End If
                        'Messungen abspeichern (Kt-ID = 0)
                        If strMessageError = "" Then
                            StoreMeasurements(btMessages, False)        'Es sind Messungen
                            Me.MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
                            Me.MesswerteBindingSource.EndEdit()
                            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

                        End If
                    Else
                        MessageBox.Show(My.Resources.strActivationNotice, My.Application.Info.AssemblyName, MessageBoxButtons.OK, Asterisk)
                        'No licence, no service
                    End If


                End If
            End If

            bytProgressStep += CByte(1)
            ' bytProgressStep cycles 0 to 10 and wraps, so the bar moves 0, 10 … 100 and restarts. For
            ' example, the 11th port shows 0 again. This assumes Maximum is at least 100.
            If bytProgressStep = 11 Then bytProgressStep = 0
            frmProgress.pbProgress.Value = bytProgressStep * 10
            frmProgress.Refresh()

            ' The loop runs on the UI thread. The explicit Refresh calls repaint the progress
            ' form, because no messages are handled while the sleeps block.
            Thread.Sleep(100)
        Next

        ' The tree is rebuilt once after all ports are polled, so it reflects every device added
        ' or updated in this pass.
        FillTreeView()

        frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
        frmProgress.Cursor = Cursors.Default
        frmProgress.Refresh()

        Thread.Sleep(500)

        Me.Cursor = Cursors.Default
        If bytFoundDevices = 0 Then
            MessageBox.Show(My.Resources.strNoDevice, My.Application.Info.AssemblyName, MessageBoxButtons.OK, Exclamation)
        Else
            frmProgress.Refresh()
            Thread.Sleep(500)
        End If


        frmProgress.HideForm()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Keeps the custom delete button enabled exactly when the navigator's own delete item is
    ''' enabled.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_EnabledChanged(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.EnabledChanged
        If BindingNavigatorDeleteItem.Enabled = True Then
            tsbtnDeleteDevice.Enabled = True
        Else
            tsbtnDeleteDevice.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the device in the first selected grid row directly in the database, using column 0
    ''' of its row as the key. It then saves, reloads and moves the position back by one. For
    ''' example, deleting at position 3 leaves position 2 selected.
    ''' </summary>
    Private Sub tsbtnDeleteDevice_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnDeleteDevice.Click
        Me.Cursor = Cursors.WaitCursor
        Dim positionToGoTo As Integer
        Dim VM2XdeviceID As Integer

        positionToGoTo = Me.GeräteBindingSource.Position

        Try
            ' With no selected row this line throws. The Catch path then saves, reloads and
            ' rebuilds the tree without deleting anything.
            Dim drv As DataRowView = CType(dgvGeräte.SelectedRows(0).DataBoundItem, DataRowView)
            VM2XdeviceID = CInt(drv.Row(0))

            GeräteTableAdapter.Delete(VM2XdeviceID)
            Me.Validate()
            Me.GeräteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

            GeräteTableAdapter.Fill(Me.VM2XDataSet.Geräte)
            Me.dgvGeräte.Refresh()

            'Treeview aktualisieren
            FillTreeView()

            Me.GeräteBindingSource.Position = positionToGoTo - 1
            Me.Refresh()

        Catch ex As Exception
            Me.Validate()
            Me.GeräteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
            GeräteTableAdapter.Fill(Me.VM2XDataSet.Geräte)
            Me.dgvGeräte.Refresh()
            FillTreeView()
            Me.Refresh()
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The refresh handler also triggers this through PerformClick. The handler name in the message
    ''' shows which path failed.
    ''' </summary>
    Private Sub GeräteBindingNavigatorSaveItem_Click_2(sender As System.Object, e As System.EventArgs) Handles GeräteBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor

        Try
            Me.Validate()
            Me.GeräteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

        Catch ex As Exception
            Dim strError As String = My.Resources.strGeneralError & vbNewLine & _
                                     "GeräteBindingNavigatorSaveItem_Click_2" & vbNewLine & _
                                     "Error message:" & vbNewLine & ex.Message & vbNewLine & _
                                     My.Resources.strContactSupport

            MessageBox.Show(strError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, [Error])
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BemerkungenTextBox_Leave(sender As System.Object, e As System.EventArgs) Handles BemerkungenTextBox.Leave
        ' sender is Object, so BackColor is set through a late-bound call. This compiles only with
        ' Option Strict Off. The colour is reset to the value kept in myOriginalBackcolor.
        sender.BackColor = myOriginalBackcolor
        Try
            Me.Validate()
            Me.GeräteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Catch ex As Exception
            Dim strError As String = My.Resources.strGeneralError & vbNewLine & _
                                     "BemerkungenTextBox_Leave" & vbNewLine & _
                                     "Error message:" & vbNewLine & ex.Message & vbNewLine & _
                                     My.Resources.strContactSupport

            MessageBox.Show(strError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, [Error])
        End Try
    End Sub

    Private Sub BemerkungenTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles BemerkungenTextBox.KeyUp
        Try

            ' Enter commits the remark at once, without waiting for the box to lose focus.
            If e.KeyCode = Keys.Enter Then
                Me.Validate()
                Me.GeräteBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
                Me.Refresh()
            End If
        Catch ex As Exception
            Dim strError As String = My.Resources.strGeneralError & vbNewLine & _
                                     "BemerkungenTextBox_KeyUp" & vbNewLine & _
                                     "Error message:" & vbNewLine & ex.Message & vbNewLine & _
                                     My.Resources.strContactSupport

            MessageBox.Show(strError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, [Error])
        End Try

    End Sub

    Private Sub btnActivate_Click(sender As Object, e As EventArgs) Handles btnActivate.Click
        Try
            If TypTextBox.Text = "" Then Return

            ' frmSWKey is the default form instance, so the values set after Show reach the form
            ' that is shown. If the serial number text is not numeric, CInt throws after the form
            ' is already visible, and the error is reported below.
            frmSWKey.Show()

            frmSWKey.strDevice = TypTextBox.Text
            frmSWKey.intSerialnumber = CInt(SeriennummerTextBox.Text)
        Catch ex As Exception
            Dim strError As String = My.Resources.strGeneralError & vbNewLine & _
                                    "btnActivate_Click" & vbNewLine & _
                                    "Error message:" & vbNewLine & ex.Message & vbNewLine & _
                                    My.Resources.strContactSupport

            MessageBox.Show(strError, My.Application.Info.AssemblyName, MessageBoxButtons.OK, [Error])
        End Try


    End Sub

    ''' <summary>
    ''' Rewrites a parseable date as month and year. It then marks the field green when the date is
    ''' less than 360 days in the past, otherwise orange-red with the recalibration error. For
    ''' example, a date 400 days back gives TotalDays of 400 and the warning. A future date gives a
    ''' negative span and counts as green.
    ''' </summary>
    Private Sub CalDateTextBox_TextChanged(sender As Object, e As EventArgs) Handles CalDateTextBox.TextChanged
        Try
            Dim d As Date = CDate(CalDateTextBox.Text)
            'Text ändern
            CalDateTextBox.Text = Microsoft.VisualBasic.Strings.Format(d, "MMMM yyyy")
            'Check Age
            Dim p As TimeSpan = Now.Subtract(d)
            If p.TotalDays < 360 Then
                epMain.SetError(CalDateTextBox, "")
                CalDateTextBox.BackColor = Color.LightGreen
            Else
                epMain.SetError(CalDateTextBox, My.Resources.strRecalibrate)
                CalDateTextBox.BackColor = Color.OrangeRed
            End If
        Catch ex As Exception
            ' Text that cannot be parsed is replaced by the current month and year. Setting Text
            ' runs this handler again on the new value.
            CalDateTextBox.Text = Microsoft.VisualBasic.Strings.Format(Now, "MMMM yyyy")
        End Try
    End Sub

    ''' <summary>
    ''' Activation is offered only while no licence is shown for the device.
    ''' </summary>
    Private Sub LizenzTextBox_TextChanged(sender As Object, e As EventArgs) Handles LizenzTextBox.TextChanged
        If LizenzTextBox.Text = "" Then
            btnActivate.Enabled = True
        Else
            btnActivate.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clicking the header row gives RowIndex -1. Rows(-1) then throws, and the Catch only resets
    ''' the cursor and closes the progress form.
    ''' </summary>
    Private Sub dgvGeräte_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvGeräte.CellContentClick
        Try
            ' Cells(1) holds the type and Cells(2) the serial number.
            Select Case e.ColumnIndex
                Case Manual.Index
                    Call OpenManual(CStr(dgvGeräte.Rows(e.RowIndex).Cells(1).Value))
                Case Firmware.Index

                    'Firmwareupdate
                    Dim utResult As String = ""
                    Dim bResult As Byte

                    'Firmware updaten
                    bResult = Firmwareupdate(CStr(dgvGeräte.Rows(e.RowIndex).Cells(1).Value), CInt((dgvGeräte.Rows(e.RowIndex).Cells(2).Value)), utResult, LastFirmwareUpdate, LastComPortUpdate)
                    'Resultat Auswerten und anzeigen
                    Call UpdateAuswertung(bResult, utResult)
                    'Reset
                    Me.Cursor = Cursors.Default
                    frmProgress.Close()

            End Select

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            frmProgress.Close()

        End Try
    End Sub

#End Region 'Geräte

    ''' <summary>
    ''' The resource paths are appended to the program directory without a separator, and
    ''' GetDirectoryName returns no trailing separator. Each path therefore has to supply its own
    ''' leading separator. Types other than the three listed open nothing.
    ''' </summary>
    Private Sub OpenManual(ByVal Type As String)
        Try

            Dim executablepath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            Try

                Select Case Type
                    Case "VM22"
                        Process.Start(executablepath & My.Resources.strVM22Manual)
                    Case "VM24"
                        Process.Start(executablepath & My.Resources.strVM24Manual)
                    Case "VM25"
                        Process.Start(executablepath & My.Resources.strVM25Manual)
                End Select
            Catch ex As Exception
                ' Process.Start opens the file with its associated program, so a missing file or a
                ' missing viewer ends up here.
                MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            End Try

        Catch ex As Exception
            MessageBox.Show(My.Resources.strFollowingError & vbNewLine & ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Only errors outside the inner Try reach this handler, such as a failure to resolve
            ' the program directory. It then closes the main form.
            Me.Close()
        End Try

    End Sub

End Class

' Handles the main window's tree selection and menu commands. Selecting a node in tvMain switches
' tcMain to the matching tab and moves the matching binding source to the record named by the
' node's Tag. Menu items open the settings, export, about and help windows, or write to the local
' SQL Server Compact database. Tags are either a group caption from the resources or a "type-id"
' pair. bDoNotFill is raised only while a tab switch runs, and every database change is followed
' by FillTreeView so the tree shows the new rows.
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Imports System.Math


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every selection change and also from tvMain_NodeMouseClick with Nothing arguments,
    ''' so it must read only tvMain.SelectedNode and never sender or e.
    ''' </summary>
    Private Sub tvMain_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles tvMain.AfterSelect
        Try

            Dim sText As String

            ' Group nodes carry a resource caption as their tag, record nodes carry "type-id".
            sText = CStr(tvMain.SelectedNode.Tag)
            Select Case True
                Case sText = My.Resources.strGeräte
                    'So kann auch auf non selected Textlabel geklickt werden 
                    tcMain.SelectedTab = tpDevices

                Case sText = My.Resources.strProjekte
                    tcMain.SelectedTab = tpProjects


                Case sText = My.Resources.strMessstellen
                    tcMain.SelectedTab = tpMessort


                Case sText = My.Resources.strMesspunkte
                    tcMain.SelectedTab = tpMesspunkte

                ' A record tag such as "3-42" splits into "3" and "42", giving type 3 and key 42;
                ' the type picks the binding source and the key is searched in its ID column.
                Case sText.Contains("-")
                    Dim sSplitt() As String
                    Dim iTyp As Integer
                    Dim iID As Integer
                    Dim iIndex As Integer

                    sSplitt = sText.Split("-"c)
                    iTyp = CInt(sSplitt(0))
                    iID = CInt(sSplitt(1))


                    Select Case True
                        Case iTyp = enNodeType.Gerät
                            iIndex = GeräteBindingSource.Find("Nr", iID)
                            ' The current tab index is compared with the numeric value of the node
                            ' type, so the tab is only changed when that index differs.
                            If Not tcMain.SelectedIndex = enNodeType.Gerät Then tcMain.SelectedTab = tpDevices
                            GeräteBindingSource.Position = iIndex
                            gbGerätedetails.Focus()

                        Case iTyp = enNodeType.Projekt
                            ' If searching by the ID column throws, the row is looked up instead
                            ' by matching the node's visible text against the name column.
                            Try
                                iIndex = ProjekteBindingSource.Find("ProjektID", iID)
                            Catch ex As Exception
                                iIndex = ProjekteBindingSource.Find("Bezeichung", tvMain.SelectedNode.Text)
                            End Try
                            If Not tcMain.SelectedIndex = enNodeType.Projekt Then
                                ' The flag is set only for the duration of the tab change and
                                ' cleared right after it.
                                bDoNotFill = True
                                tcMain.SelectedTab = tpProjects
                                bDoNotFill = False
                            End If
                            ProjekteBindingSource.Position = iIndex
                            gbProjektdetails.Focus()

                        Case iTyp = enNodeType.Messort
                            Try
                                iIndex = MessorteBindingSource.Find("lfdNr", iID)
                            Catch ex As Exception
                                iIndex = MessorteBindingSource.Find("Bezeichnung", tvMain.SelectedNode.Text)
                            End Try
                            If Not tcMain.SelectedIndex = enNodeType.Messort Then
                                bDoNotFill = True
                                tcMain.SelectedTab = tpMessort
                                bDoNotFill = False
                            End If
                            MessorteBindingSource.Position = iIndex

                        Case iTyp = enNodeType.Messstelle
                            Try
                                iIndex = MesstellenBindingSource.Find("lfdNr", iID)
                            Catch ex As Exception
                                iIndex = MesstellenBindingSource.Find("ID", tvMain.SelectedNode.Text)
                            End Try
                            If Not tcMain.SelectedIndex = enNodeType.Messstelle Then
                                bDoNotFill = True
                                tcMain.SelectedTab = tpMesspunkte
                                bDoNotFill = False
                            End If
                            MesstellenBindingSource.Position = iIndex
                            gbMesssorteDetails.Focus()

                            ' A node with a state image turns the zone display on and one without
                            ' turns it off; PerformClick runs the menu item's own handler rather
                            ' than just setting Checked.
                            If tvMain.SelectedNode.StateImageIndex >= 0 Then
                                If tsmiDisplayZones.Checked = False Then tsmiDisplayZones.PerformClick()
                            Else
                                If tsmiDisplayZones.Checked Then tsmiDisplayZones.PerformClick()
                            End If

                    End Select

            End Select
        Catch ex As Exception
            ' Any failure, such as a tag whose parts are not numbers, ends in a full rebuild of
            ' the tree.
            bNotFillTreeview = False
            FillTreeView()
            bNotFillTreeview = False
        End Try
    End Sub

    Private Sub tvMain_NodeMouseClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvMain.NodeMouseClick
        ' Clicking the node that is already selected raises no AfterSelect, so the handler is
        ' called here to jump to its record again.
        If e.Node.IsSelected Then
            tvMain_AfterSelect(Nothing, Nothing)
        End If
    End Sub


#Region "Verschiedenes"
    Private Sub tsmiCreateRecordSample_Click(sender As Object, e As EventArgs) Handles tsmiCreateRecordSample.Click, CreateToolStripMenuItem1.Click
        ' The old sample is deleted first so that repeated clicks leave only one set of demo
        ' records, and the tree is then rebuilt to show it.
        DeleteDemoDatensatz()
        DemoDatensatz()
        FillTreeView()
        Colorit(False)
        Me.Refresh()
    End Sub

    Private Sub tsmiDeleteRecordSample_Click(sender As Object, e As EventArgs) Handles tsmiDeleteRecordSample.Click, DeleteToolStripMenuItem.Click
        DeleteDemoDatensatz()
    End Sub

    Private Sub tsmiEinstellungen_Click(sender As Object, e As EventArgs) Handles tsmiEinstellungen.Click, CreateToolStripMenuItem.Click
        frmSettings.Show()
    End Sub

    Private Sub GetDataFromVM2xToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GetDataFromVM2xToolStripMenuItem.Click
        ' Reuses the refresh button's handler on the devices tab instead of duplicating the read
        ' logic.
        tcMain.SelectedTab = tpDevices
        tsbtnRefresh.PerformClick()
    End Sub

    Private Sub tsmiSendVMiD_Click(sender As Object, e As EventArgs) Handles tsmiSendVMiD.Click, SendDataToVM2xToolStripMenuItem.Click
        ' All three export commands open the same frmExport instance and differ only in caption
        ' and, for reports and export, in the options tab preselected.
        frmExport.Show()
        frmExport.Text = My.Resources.strfrmExportSendData
    End Sub

    Private Sub CreateReportsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CreateReportsToolStripMenuItem.Click, CreateReportsToolStripMenuItem1.Click
        frmExport.Show()
        frmExport.Text = My.Resources.strfrmExportReport
        frmExport.tcOptions.SelectTab(1)

    End Sub

    Private Sub ExportDataToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportDataToolStripMenuItem.Click, ExportDataToolStripMenuItem1.Click
        frmExport.Show()
        frmExport.Text = My.Resources.strfrmExportExportData
        frmExport.tcOptions.SelectTab(2)
    End Sub


    ''' <summary>
    ''' Adds a measuring point named "Virtual VMiD NNN" with the first free number it can find.
    ''' </summary>
    Private Sub CreateAVirtualVMiDToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CreateAVirtualVMiDToolStripMenuItem.Click
        Dim sqlConnection1 As New SqlCeConnection(My.Settings.VM2XConnectionString)
        Dim reader As SqlCeResultSet

        Using cmd = New SqlCeCommand With {
            .Connection = sqlConnection1}

            sqlConnection1.Open()
            ' The number of existing virtual entries is the first candidate, so with 7 existing
            ' the name tried is "Virtual VMiD 007".
            cmd.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE ID LIKE 'Virtual VMID%'"
            reader = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)

            reader.ReadFirst()
            Dim iCount As Integer = CInt(reader(0))

            ' Above 1000 existing entries nothing is inserted and control jumps past the Using
            ' block, which disposes the command, to the cleanup that still closes the open reader.
            If iCount > 1000 Then
                MessageBox.Show("", My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                GoTo CloseConnection
            End If
            reader.Close()

            ' Format pads to three digits, but a count of exactly 1000 yields "Virtual VMiD 1000".
            Dim sVMiD As String = "Virtual VMiD " & Format(iCount, "000")

            cmd.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE ID = '" & sVMiD & "'"
            reader = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
            reader.ReadFirst()
            iCount = CInt(reader(0))
            ' The first candidate can be taken when numbers have gaps, for example 000, 001 and
            ' 003 give a count of 3 while 003 exists.
            If iCount = 0 Then
                cmd.CommandText = "INSERT INTO Messtellen (ID, Bezeichnung_1, Bezeichnung_2, Messmodus) VALUES ('" & sVMiD & "', 'NO ID     ', 'NO PAD    ', 8 )"
                cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                MessageBox.Show(sVMiD & My.Resources.strCreated, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' Scans 000 to 999 and inserts the first free name, which in the example above is
                ' 002; if every name is taken, nothing is inserted and no message appears.
                For i As Integer = 0 To 999
                    sVMiD = "Virtual VMiD " & Format(i, "000")
                    ' The previous result set is closed before the command is reused for the next
                    ' query.
                    reader.Close()
                    cmd.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE ID = '" & sVMiD & "'"
                    reader = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                    reader.ReadFirst()

                    iCount = CInt(reader(0))
                    If iCount = 0 Then
                        cmd.CommandText = "INSERT INTO Messtellen (ID, Bezeichnung_1, Bezeichnung_2, Messmodus) VALUES ('" & sVMiD & "', 'NO ID     ', 'NO PAD    ', 8 )"
                        cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                        MessageBox.Show(sVMiD & My.Resources.strCreated, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit For
                    End If
                Next
            End If
        End Using
CloseConnection:
        ' Reached both normally and through the GoTo, so the cleanup runs on either path.
        reader.Close()
        reader.Dispose()
        sqlConnection1.Close()
        sqlConnection1.Dispose()
        ' Reloads the Messtellen table into the dataset so that the bound controls and the tree
        ' rebuild include the new row.
        Me.MesstellenTableAdapter.Fill(Me.VM2XDataSet.Messtellen)

        FillTreeView()
        Me.Refresh()
    End Sub

    Private Sub OpenProgramFileFolderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenProgramFileFolderToolStripMenuItem.Click
        Try
            Select Case True
                ' The folder opened depends on the MITEZAVersion setting, and a missing folder is
                ' reported in a message box instead of ending the program.
                Case My.Settings.MITEZAVersion = True
                    Process.Start("C:\Users\Public\Documents\MITEZA Instrumente\VM2xMDB\Resources")
                Case Else
                    Process.Start("C:\Users\Public\Documents\Belvora Torlebex\VM2XDB\Resources")
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        ' Opens the help file named by the HelpNamespace of the hpMain provider.
        Help.ShowHelp(Me, hpMain.HelpNamespace.ToString)
    End Sub


    Private Sub SendSupportRequestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendSupportRequestToolStripMenuItem.Click
        'http://www.vbforums.com/archive/index.php?t-409235.html
        Try
            ' The mailto link opens the default mail program with the subject filled in; if none
            ' is registered, the exception leads to the message below.
            Process.Start("mailto:support@vendor.example?subject=VM2xMDB Support Request")
        Catch ex As Exception
            MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbout.Show()
    End Sub

#End Region


End Class

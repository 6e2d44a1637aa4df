Imports Res = VM2x_Measurement_Management.My.Resources.Resources

''' <summary>
''' Reports, exports, the readings chart (save) and the menu's outside programs, run through the program's own handlers.
''' </summary>
Public Class ReportExportTests
    Implements IDisposable

    Private ReadOnly strDir As String = Path.Combine(Path.GetTempPath(), "vm2x-out-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Read before the constructor changes PATH, so that Dispose can put back the value the process
    ''' started with.
    ''' </summary>
    Private ReadOnly strSavedPATH As String = Environment.GetEnvironmentVariable("PATH")

    Public Sub New()
        Directory.CreateDirectory(strDir)
        ' Explorer, which the program opens after saving, is any program called explorer on the PATH.
        File.Copy("/bin/true", Path.Combine(strDir, "explorer"))
        ' The folder goes first, so the copied no-op program is found before any real explorer.
        ' The ":" separator is the Unix PATH form, the same one that /bin/true already assumes.
        Environment.SetEnvironmentVariable("PATH", strDir & ":" & strSavedPATH)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' PATH is restored before the folder is deleted, so PATH never points at a folder that no
        ' longer exists.
        Environment.SetEnvironmentVariable("PATH", strSavedPATH)
        Directory.Delete(strDir, True)
    End Sub

    ''' <summary>The main window as the program's default instance (frmExport works on that one), with the demo data set, on its points page.</summary>
    Private Shared Function StartOnThePointsPage() As frmMain
        Dim frm As frmMain = StartWithDemoData()
        ' DoEvents lets the handlers for the tab change run before callers read the grids on that
        ' page.
        frm.tcMain.SelectedTab = frm.tpMesspunkte
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>frmExport with its lists filled, not shown: its Load would probe every serial port.</summary>
    Private Shared Function ExportForm() As frmExport
        Dim frm As New frmExport
        ' The lists are filled directly because Load, which would fill them, is never reached on a
        ' form that is not shown.
        CallPrivate(frm, "FillListViews")
        frm.rbManuell.Checked = True
        Return frm
    End Function

    ''' <summary>Answers the file and folder dialogs with OK: a file dialog as typed FileName and clicked Save.</summary>
    Private Class Dialogs
        Implements IDisposable
        Public FileName As String
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread's message loop. It therefore keeps firing
        ''' while a modal dialog runs its own loop, and it checks every 100 ms.
        ''' </summary>
        Private WithEvents tmrClose As New Timer With {.Interval = 100, .Enabled = True}

        Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
            ' Flattens the control tree depth-first, with each control placed before its children,
            ' so controls nested inside panels are found too.
            Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
        End Function

        Private Sub tmrClose_Tick(sender As Object, e As EventArgs) Handles tmrClose.Tick
            For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                ' Only the toolkit's own modal dialogs are handled here. The program's forms live
                ' in another namespace, and message boxes are left to MessageBoxes.
                If frm.Modal AndAlso frm.GetType().Name <> "MessageBoxForm" AndAlso frm.GetType().Namespace = "System.Windows.Forms" Then
                    ' An editable combo box marks a file dialog's name field. A folder dialog has
                    ' none.
                    Dim cbxName = AllControls(frm).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    If cbxName Is Nothing Then
                        ' A folder dialog is closed with OK, which keeps whatever SelectedPath the
                        ' test set beforehand.
                        frm.DialogResult = DialogResult.OK
                    Else
                        ' The name is typed and the accept button is clicked, so the dialog does
                        ' its own checks and adds the extension, as it would for a user.
                        cbxName.Text = FileName
                        CType(frm.AcceptButton, Button).PerformClick()
                    End If
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tmrClose.Dispose()
        End Sub
    End Class

    Private Shared Function Rendered(ByVal frm As frmReport) As String
        Dim mime = "", enc = "", ext = "", streams As String() = Nothing, warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
        ' The rendered bytes are decoded as UTF-8 so that the assertions can search the report's
        ' content as text.
        Return Text.Encoding.UTF8.GetString(frm.rvMainReport.LocalReport.Render("Word", Nothing, mime, enc, ext, streams, warnings))
    End Function

    <Fact>
    Public Sub SaveChartWritesTheDrawnChartInEachFormat()
        Using boxes As New MessageBoxes, dlg As New Dialogs, frm As frmMain = StartOnThePointsPage()
            CallPrivate(frm, "tsmiToggle_Click", Nothing, EventArgs.Empty)
            ' The folder dialog is answered with OK, so this preset folder is where the charts are
            ' written.
            frm.fbdMain.SelectedPath = strDir
            For Each item In {frm.tsmiBMP, frm.tsmiEMF, frm.tsmiJPEG, frm.tsmiPNG}
                ' The clicked item is passed as the sender, and that is how the handler picks the
                ' image format.
                CallPrivate(frm, "tsmiSave_Click", item, EventArgs.Empty)
            Next
            ' EMF is written as PNG data: libgdiplus cannot record a metafile.
            For Each strExt In {"bmp", "emf", "jpeg", "png"}
                ' Each file is named after the ID box's text plus the format's extension.
                Using img = Drawing.Image.FromFile(Path.Combine(strDir, frm.IDTextBox.Text & "." & strExt))
                    Assert.Equal(frm.MesswerteChart.Size, img.Size)
                End Using
            Next
            ' None of the four saves may show a message box.
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub ReadingsGridAndChartFollowTheSelectedPointOnceThePointsAreLoaded()
        Using boxes As New MessageBoxes, frm As frmMain = StartOnThePointsPage()
            ' Position 5 is the sixth point. The demo set has 36 points and 180 readings, so each
            ' point has 5 readings, which is the row count checked below.
            frm.MesstellenBindingSource.Position = 5
            Dim iPoint As Integer = CInt(CType(frm.MesstellenBindingSource.Current, DataRowView)("lfdNr"))
            Assert.Equal(5, frm.dgvMessstellen_Messwerte.Rows.Count)
            Assert.All(frm.dgvMessstellen_Messwerte.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(iPoint, CType(r.DataBoundItem, DataRowView)("MessstellenID")))
            Assert.IsType(Of Date)(frm.dgvMessstellen_Messwerte.Rows(0).Cells(1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ReportsShowTheCheckedRowsWithTheCompanyData()
        ' Set before any report is built, so the report's prmFirma parameter picks it up.
        Global.VM2x_Measurement_Management.My.MySettings.Default.Firma = "Acme Test GmbH"
        Using boxes As New MessageBoxes, main As frmMain = StartOnThePointsPage(), frm As frmExport = ExportForm()
            frm.chbxOpenSubreports.Checked = True
            ' Each tuple holds the report scope, its list, and the name of the related table that
            ' the subreport must show.
            For Each t In {(frm.rbProject, frm.lvProjekte, "[Messorte]"), (frm.rbMeasuringSite, frm.lvMessorte, "[Messtellen]"), (frm.rbVMiD, frm.lvMesspunkte, "[Messwerte]")}
                Dim lv = t.Item2
                t.Item1.Checked = True
                ' Only the second item is checked, so the first item must stay out of the report.
                lv.Items(1).Checked = True
                CallPrivate(frm, "btnReport_Click", Nothing, EventArgs.Empty)
                ' Single also asserts that exactly one report is open. Closing it at the end of
                ' each pass keeps this true for the next scope.
                Dim rep = Application.OpenForms.OfType(Of frmReport).Single()
                Dim strText = Rendered(rep)
                Assert.Contains("prmFirma: Acme Test GmbH", strText)
                Assert.Contains(lv.Items(1).Text, strText)
                Assert.DoesNotContain(lv.Items(0).Text & " |", strText)
                ' The subreport handler hands over the related tables, e.g. a project's sites, a site's points.
                Assert.Contains(t.Item3, strText)
                rep.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ReportWithNothingCheckedShowsNothing()
        Using boxes As New MessageBoxes, main As frmMain = StartOnThePointsPage(), frm As frmExport = ExportForm()
            ' Every scope is tried with no list item checked, and none of them may open a report
            ' form.
            For Each rb In {frm.rbProject, frm.rbMeasuringSite, frm.rbVMiD}
                rb.Checked = True
                CallPrivate(frm, "btnReport_Click", Nothing, EventArgs.Empty)
            Next
            Assert.Empty(Application.OpenForms.OfType(Of frmReport))
        End Using
    End Sub

    <Fact>
    Public Sub PointsReportFromThePointsGridShowsTheSelectedPoints()
        Using boxes As New MessageBoxes, frm As frmMain = StartOnThePointsPage()
            frm.dgvMesstellen.ClearSelection()
            ' Exactly one row, the third, is selected, so the report must contain that point and
            ' not its neighbour.
            frm.dgvMesstellen.Rows(2).Selected = True
            CallPrivate(frm, "tsmiMesstelleDrucken_Click", Nothing, EventArgs.Empty)
            Dim strText = Rendered(Application.OpenForms.OfType(Of frmReport).Single())
            Assert.Contains(frm.dgvMesstellen.Rows(2).Cells(1).Value.ToString(), strText)
            Assert.DoesNotContain(frm.dgvMesstellen.Rows(1).Cells(1).Value.ToString() & " |", strText)
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesEachTableInEachFormat()
        Using boxes As New MessageBoxes, dlg As New Dialogs, main As frmMain = StartOnThePointsPage(), frm As frmExport = ExportForm()
            ' Mono's file dialog opens in ~/Desktop and refuses to save while that folder is missing.
            frm.sfdExport.InitialDirectory = strDir
            ' These are the demo set's row counts: 3 projects, 8 sites, 36 points and 180
            ' readings.
            Dim tables = {(frm.rbProjects, 3), (frm.rbMeasuringSites, 8), (frm.rbMeasuringPoints, 36), (frm.rbMeasurements, 180)}
            For Each fmt In {frm.rbExcel, frm.rbWord, frm.rbPDF, frm.rbXML}
                fmt.Checked = True
                For Each t In tables
                    t.Item1.Checked = True
                    ' The radio button names make each of the 16 format and table combinations
                    ' write its own file.
                    dlg.FileName = Path.Combine(strDir, t.Item1.Name & "-" & fmt.Name)
                    CallPrivate(frm, "btnExport_Click", Nothing, EventArgs.Empty)
                    ' The dialog adds the format's extension, e.g. ".xls".
                    Dim strFile = frm.sfdExport.FileName
                    Select Case True
                        Case fmt Is frm.rbXML
                            Dim doc As New Xml.XmlDocument
                            doc.Load(strFile)
                            ' The root element has one child for each row, for example 36 for the
                            ' points.
                            Assert.Equal(t.Item2, doc.DocumentElement.ChildNodes.Count)
                            Assert.True(File.Exists(Path.ChangeExtension(strFile, ".xsd")))
                        Case fmt Is frm.rbPDF
                            Assert.StartsWith("%PDF", File.ReadAllText(strFile))
                        Case Else
                            ' The table's header line and one line a row.
                            Assert.Equal(t.Item2 + 1, File.ReadAllLines(strFile).SkipWhile(Function(s) Not s.StartsWith("[")).Count(Function(s) s <> "") - 1)
                    End Select
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HelpHandsTheShippedHelpFileToTheHelpViewer()
        ' The help viewer is set to a program that does nothing, so opening help starts no real
        ' viewer.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "/bin/true")
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            frm.HelpToolStripMenuItem1.PerformClick()
            ' The help file lies beside the program (in a test run the program's Info.DirectoryPath is the runner's).
            Assert.EndsWith(Res.strHelpFile, frm.hpMain.HelpNamespace)
            ' The resource path uses backslashes, which are turned into "/" here. It is joined to
            ' the folder with no separator added, so the result depends on the resource text
            ' starting with one.
            Assert.True(File.Exists(Path.GetDirectoryName(GetType(frmMain).Assembly.Location) & Res.strHelpFile.Replace("\", "/")))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub MenuOutsideProgramsShowTheProgramsNoticeWhenMissingAndGoOn()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            frm.SendSupportRequestToolStripMenuItem.PerformClick()
            CallPrivate(frm, "OpenManual", "VM25")
            frm.AboutToolStripMenuItem.PerformClick()
            Dim about = Application.OpenForms.OfType(Of frmAbout).Single()
            ' The link handler is called with no arguments, as the test's only way to click the
            ' link.
            CallPrivate(about, "llPELSANOR_LinkClicked", Nothing, Nothing)
            ' Following the link closes the About form, while the main window stays open.
            Assert.True(about.IsDisposed)
            Assert.False(frm.IsDisposed)
            ' Exactly three notices must appear, one each for the support request, the manual and
            ' the About link, all with the same text.
            Assert.Equal(Enumerable.Repeat(Res.strNoCompatibleProgram, 3), boxes.Texts)
        End Using
    End Sub
End Class

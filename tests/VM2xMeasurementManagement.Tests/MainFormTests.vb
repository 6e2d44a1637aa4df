Imports Res = VM2x_Measurement_Management.My.Resources.Resources

Public Class MainFormTests
    Private Shared Function Count(ByVal strTable As String) As Integer
        ' The text is appended after FROM, so callers add a WHERE clause inside it, as in
        ' Count("Maschinenarten WHERE Maschinenart = 'Motor X'"); CInt narrows the Long that COUNT
        ' returns.
        Return CInt(TestDatabase.Scalar("SELECT COUNT(*) FROM " & strTable))
    End Function

    Private Shared Function Node(ByVal tnParent As TreeNode, ByVal strTag As String) As TreeNode
        ' Tags have the form level-key, e.g. "1-2" for ProjektID 2 and "3-3" for the point with
        ' lfdNr 3. First throws when no child has the tag.
        Return tnParent.Nodes.Cast(Of TreeNode).First(Function(n) CStr(n.Tag) = strTag)
    End Function

    ''' <summary>Types into a box, then moves the focus to the next control as a click on it does.</summary>
    Private Shared Sub TypeAndLeave(ByVal txt As Control, ByVal strText As String, ByVal ctlNext As Control)
        txt.Focus()
        txt.Text = strText
        ' Moving the focus away raises the box's Leave and Validating events, which is where the
        ' form saves or checks the typed text; DoEvents lets queued handlers run before the test
        ' asserts.
        ctlNext.Focus()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub StartSeedsTheLookupTablesAndBuildsTheTree()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            ' The seeded lookups number 9 modes, matching modes 0 to 8, along with 6 machine types
            ' and 5 axis positions; the tree starts with 4 root nodes, and start-up shows no box.
            Assert.Equal(9, frm.VM2XDataSet.Messmodi.Count)
            Assert.Equal(6, frm.VM2XDataSet.Maschinenarten.Count)
            Assert.Equal(5, frm.VM2XDataSet.Achslagen.Count)
            Assert.Equal(4, frm.tvMain.Nodes.Count)
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsApplySavesAndCancelDiscards()
        ' The shared default settings outlive this test, so the Finally block puts Firma and RMS
        ' back for the tests that follow.
        Dim mySettings = Global.VM2x_Measurement_Management.My.MySettings.Default
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            Try
                Dim settings As frmSettings = Global.VM2x_Measurement_Management.My.MyProject.Forms.frmSettings
                settings.Show()
                settings.txtFirma.Text = "Acme Vibration GmbH"
                ' Choosing peak makes RMS False once the settings are applied.
                settings.rbPEAK.Checked = True
                ' "+" shows the new, empty row; what is typed there is added by Apply.
                settings.BindingNavigatorAddNewItem.PerformClick()
                Assert.Equal("", settings.MaschinenartTextBox.Text)
                TypeAndLeave(settings.MaschinenartTextBox, "Motor X", settings.btnÜbernehmen)
                settings.btnÜbernehmen.PerformClick()
                Assert.Equal("Acme Vibration GmbH", mySettings.Firma)
                Assert.False(mySettings.RMS)
                ' 6 seeded types plus the typed one give 7, and the typed one is stored exactly
                ' once.
                Assert.Equal({7, 1}, {Count("Maschinenarten"), Count("Maschinenarten WHERE Maschinenart = 'Motor X'")})
                Assert.Equal("Motor X", frm.VM2XDataSet.Maschinenarten.Rows(6)("Maschinenart"))

                ' My.Forms gives a new instance once the earlier one is closed, and it must show
                ' the saved company name.
                settings = Global.VM2x_Measurement_Management.My.MyProject.Forms.frmSettings
                settings.Show()
                Assert.Equal("Acme Vibration GmbH", settings.txtFirma.Text)
                ' The text is validated into the binding, so only Cancel stands between it and the
                ' database, where it must not appear.
                settings.ActiveControl = settings.MaschinenartTextBox
                settings.MaschinenartTextBox.Text = "Pump Y"
                settings.Validate()
                CallPrivate(settings, "btnCancel_Click", Nothing, EventArgs.Empty)
                Assert.Equal(0, Count("Maschinenarten WHERE Maschinenart = 'Pump Y'"))

                ' Deleting the machine type the sites page shows: that page shows the last one left.
                frm.tcMain.SelectedTab = frm.tpMessort
                ' Index 6 is "Motor X", the seventh type added above; after it is deleted the box
                ' falls back to index 5, the last type left.
                frm.cbxMaschinenart.SelectedIndex = 6
                settings = Global.VM2x_Measurement_Management.My.MyProject.Forms.frmSettings
                settings.Show()
                settings.MaschinenartenBindingSource.Position = 6
                settings.BindingNavigatorDeleteItem.PerformClick()
                settings.btnÜbernehmen.PerformClick()
                Assert.Equal({6, 5}, {Count("Maschinenarten"), frm.cbxMaschinenart.SelectedIndex})
            Finally
                mySettings.Firma = ""
                mySettings.RMS = True
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DemoDataSetIsCreatedAndDeleted()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            ' The demo data holds 3 projects, 8 sites, 36 points and 180 readings, 5 per point.
            Assert.Equal({3, 8, 36, 180}, {Count("Projekte"), Count("Messorte"), Count("Messtellen"), Count("Messwerte")})
            Assert.Equal(3, frm.tvMain.Nodes(1).Nodes.Count)
            ' Deleting the sample empties all four tables, readings included.
            CallPrivate(frm, "tsmiDeleteRecordSample_Click", Nothing, EventArgs.Empty)
            Assert.Equal({0, 0, 0, 0}, {Count("Projekte"), Count("Messorte"), Count("Messtellen"), Count("Messwerte")})
        End Using
    End Sub

    <Fact>
    Public Sub RefillingTheTreeSelectsNoTabAndLeavesThePointsEditable()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            Dim tpShown As TabPage = frm.tcMain.SelectedTab
            ' Creating the sample refills the tree, which must neither switch the tab nor leave
            ' the point details group box disabled.
            frm.tsmiCreateRecordSample.PerformClick()
            Assert.Same(tpShown, frm.tcMain.SelectedTab)
            frm.tcMain.SelectedTab = frm.tpMesspunkte
            Assert.True(frm.gbMesspunkteDetails.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TreeSelectionOpensTheRowAndStateIconsFollowTheLimits()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            ' Site 1 has the limits 1.8, 4.5 and 9.3: 1 lies below A/B, 5 in zone C and 20 past C/D.
            TestDatabase.Scalar("UPDATE Messwerte SET Effektivwert = 5 WHERE MessstellenID <= 4")
            TestDatabase.Scalar("UPDATE Messwerte SET Effektivwert = 1 WHERE MessstellenID = 1")
            TestDatabase.Scalar("UPDATE Messwerte SET Effektivwert = 20 WHERE MessstellenID = 3")
            CallPrivate(frm, "FillTreeView")
            Dim tnSite As TreeNode = Node(frm.tvMain.Nodes(2), "2-1")
            Assert.Equal({0, 1, 2, 1}, tnSite.Nodes.Cast(Of TreeNode).Select(Function(n) n.StateImageIndex).ToArray())
            Assert.Equal(2, tnSite.StateImageIndex)
            ' A point without limits is not judged, whatever the point before it had.
            TestDatabase.Scalar("UPDATE Messtellen SET GrenzwertOK = NULL, GrenzwertWarnung = NULL, GrenzwertAlarm = NULL WHERE lfdNr = 4")
            CallPrivate(frm, "FillTreeView")
            tnSite = Node(frm.tvMain.Nodes(2), "2-1")
            Assert.Equal({0, 1, 2, -1}, tnSite.Nodes.Cast(Of TreeNode).Select(Function(n) n.StateImageIndex).ToArray())

            ' Selecting a point node switches to the points tab and moves the binding source to
            ' that row; a project node does the same for projects.
            frm.tvMain.SelectedNode = Node(tnSite, "3-3")
            Assert.Same(frm.tpMesspunkte, frm.tcMain.SelectedTab)
            Assert.Equal(3, CInt(CType(frm.MesstellenBindingSource.Current, DataRowView)("lfdNr")))
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(1), "1-2")
            Assert.Same(frm.tpProjects, frm.tcMain.SelectedTab)
            Assert.Equal(2, CInt(CType(frm.ProjekteBindingSource.Current, DataRowView)("ProjektID")))

            ' A tree that cannot be built is said so and left as far as it came.
            TestDatabase.Scalar("UPDATE Messtellen SET Messmodus = NULL WHERE lfdNr = 1")
            CallPrivate(frm, "FillTreeView")
            Assert.Equal(3, frm.tvMain.Nodes.Count)
            Assert.Single(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub SearchSelectsTheFirstMatchOrSaysThatNothingMatches()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.txtSuchfeld.Text = "Generator Windrad II"
            CallPrivate(frm, "btnFind_Click", Nothing, EventArgs.Empty)
            ' An exact text match selects the node and expands its parent so it can be seen.
            Assert.Equal("Generator Windrad II", frm.tvMain.SelectedNode.Text)
            Assert.True(frm.tvMain.SelectedNode.Parent.IsExpanded)
            frm.txtSuchfeld.Text = ""
            ' An empty search text shows no box; only the unmatched search adds strNoMatch.
            CallPrivate(frm, "btnFind_Click", Nothing, EventArgs.Empty)
            frm.txtSuchfeld.Text = "no such node"
            CallPrivate(frm, "btnFind_Click", Nothing, EventArgs.Empty)
            Assert.Equal({Res.strNoMatch}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub ProjectNameMustBeUniqueAndIsSavedOnEnter()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(1), "1-2")
            Dim txt As TextBox = frm.txtProjektBezeichnung
            ' Empty text and the name of another demo project are refused, while the project's own
            ' current name is accepted.
            Assert.False(CallPrivate(frm, "CheckProjektBezeichung", New TextBox With {.Text = ""}))
            Assert.False(CallPrivate(frm, "CheckProjektBezeichung", New TextBox With {.Text = "Windpark Dresden der Windkraft Muster AG"}))
            Assert.True(CallPrivate(frm, "CheckProjektBezeichung", New TextBox With {.Text = txt.Text}))
            frm.ActiveControl = txt
            txt.Text = "Gaskraftwerk Nord"
            ' Enter in the box saves at once, with no save button clicked.
            CallPrivate(frm, "txtProjekt_KeyUp", txt, New KeyEventArgs(Keys.Enter))
            Assert.Equal("Gaskraftwerk Nord", TestDatabase.Scalar("SELECT Bezeichnung FROM Projekte WHERE ProjektID = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub NewProjectIsShownAfterAddNewAndSavedBoxByBox()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(1), "1-1")
            Dim strFirst As String = frm.txtProjektBezeichnung.Text
            frm.MessprojekteAddNew.PerformClick()
            ' AddNew moves the binding to a new, empty row, so the typed values go there and
            ' project 1 keeps its name.
            Assert.Equal("", frm.txtProjektBezeichnung.Text)
            TypeAndLeave(frm.txtProjektBezeichnung, "Pumpwerk Nord", frm.txtProjektverantwortlicher)
            TypeAndLeave(frm.txtProjektverantwortlicher, "M. Muster", frm.txtFirma)
            frm.MessprojekteSpeichern.PerformClick()
            Assert.Equal(1, Count("Projekte WHERE Bezeichnung = 'Pumpwerk Nord' AND Projektverantwortlicher = 'M. Muster'"))
            Assert.Equal(strFirst, TestDatabase.Scalar("SELECT Bezeichnung FROM Projekte WHERE ProjektID = 1"))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub NewSiteIsShownAfterAddNewAndSavedWithItsRatedSpeed()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(2), "2-1")
            frm.MessorteAddNewItem.PerformClick()
            Assert.Equal("", frm.txtMessstellenbezeichnung.Text)
            ' Rated speed must be a whole number; the rated power box is left empty.
            TypeAndLeave(frm.txtMessstellenbezeichnung, "Pumpe 3", frm.NenndrehzahlTextBox)
            TypeAndLeave(frm.NenndrehzahlTextBox, "1500", frm.NennleistungTextBox)
            ' Saved while the rated power box, empty, shows its "-".
            frm.MessorteSpeichern.PerformClick()
            ' The two other columns are stored as 0, and the save shows no box.
            Assert.Equal("1500 0 0", TestDatabase.Scalar("SELECT Nenndrehzahl || ' ' || Aufstellung || ' ' || Wellenkupplung FROM Messorte WHERE Bezeichnung = 'Pumpe 3'"))
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingAZoneLimitSavesItAtOnce()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(3), "3-1")
            ' Leaving the A/B limit box writes it to point 1 at once, without a save click.
            TypeAndLeave(frm.txtZoneLimitAB, "2.2", frm.BauteilTextBox)
            Assert.Equal(2.2, CDbl(TestDatabase.Scalar("SELECT GrenzwertOK FROM Messtellen WHERE lfdNr = 1")))
        End Using
    End Sub

    <Fact>
    Public Sub InputChecksOfSitesAndPoints()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            ' Rated speed and power: whole numbers from 0, an empty box becomes "-".
            Assert.True(CallPrivate(frm, "ValidateNundP", New TextBox With {.Text = "1500"}))
            ' The cases are a fraction, text, a negative number and a value above Integer's
            ' 2147483647, and all of them are refused.
            For Each strCase In {"1.5", "abc", "-5", "99999999999"}
                Assert.False(CallPrivate(frm, "ValidateNundP", New TextBox With {.Text = strCase}), strCase)
            Next
            ' Point number and angle: whole numbers, in the Integer range.
            Assert.False(CallPrivate(frm, "ValidateNumberTextBox", New TextBox With {.Name = "txtMesspunktNr", .Text = "99999999999"}))
            Dim txtEmpty As New TextBox
            ' An empty box passes and is set to "-".
            Assert.True(CallPrivate(frm, "ValidateNundP", txtEmpty))
            Assert.Equal("-", txtEmpty.Text)

            ' ID parts keep A-Z, digits and spaces only.
            Dim txtID As New TextBox With {.Text = "ab1 C"}
            ' Lower-case letters are removed rather than upper-cased, so "ab1 C" keeps "1 C", and
            ' the changed text counts as a failed check.
            Assert.False(CallPrivate(frm, "ValidateTextBox", txtID))
            Assert.Equal("1 C", txtID.Text)

            ' Zone limits: a number or "-", coloured by their zone.
            Dim txtLimit As New TextBox With {.Name = "txtZoneLimitBC", .Text = "7.1"}
            ' The check is chosen by the box's Name, so 7.1 in the B/C limit box is coloured
            ' orange.
            Assert.True(CallPrivate(frm, "ValidateLimitTextBox", txtLimit))
            Assert.Equal(Drawing.Color.Orange, txtLimit.BackColor)
            Assert.False(CallPrivate(frm, "ValidateLimitTextBox", New TextBox With {.Text = "x"}))
        End Using
    End Sub

    <Fact>
    Public Sub MimosaCodeIsBuiltFromItsParts()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            ' The axis enum is private and nested, so it is reached through reflection and its
            ' values are parsed by name.
            Dim tAxis As Type = GetType(frmMain).GetNestedType("Messachslage", Reflection.BindingFlags.NonPublic)
            ' Number 5 and angle 90 come out as 005 and 090; a number of 0 and an angle of "-"
            ' come out as X placeholders, as the second case shows.
            Assert.Equal("M1XX005AC090RN", CallPrivate(frm, "MIMOSA", "M1", "5", "90", [Enum].Parse(tAxis, "radial"), True))
            Assert.Equal("PUMP1XXXACXXXXR", CallPrivate(frm, "MIMOSA", "PUMP1", "0", "-", [Enum].Parse(tAxis, "Unbekannt"), False))
        End Using
    End Sub

    <Fact>
    Public Sub PointsAreMovedAndReadingsAssignedToAVirtualVMiD()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(3), "3-1")
            frm.dgvMesstellen.ClearSelection()
            frm.dgvMesstellen.Rows(0).Selected = True
            ' Entry 7 stands for the site with MessOrtID 8, and choosing it moves the selected
            ' point there at once.
            frm.tscbxNeuerMessort.SelectedIndex = 7
            Assert.Equal(8, CInt(TestDatabase.Scalar("SELECT MessOrtID FROM Messtellen WHERE lfdNr = 1")))

            CallPrivate(frm, "CreateAVirtualVMiDToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            ' The first virtual VMiD gets the number 000 and is announced in one box.
            Assert.Equal({"Virtual VMiD 000" & Res.strCreated}, boxes.Texts)
            Dim iVirtual As Integer = CInt(TestDatabase.Scalar("SELECT lfdNr FROM Messtellen WHERE ID = 'Virtual VMiD 000'"))

            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(3), "3-2")
            frm.dgvMessstellen_Messwerte.ClearSelection()
            frm.dgvMessstellen_Messwerte.Rows(0).Selected = True
            frm.dgvMessstellen_Messwerte.Rows(1).Selected = True
            ' FillVirtualVMiD fills the combo with the virtual points; picking entry 0 moves the
            ' two selected readings of point 2 there, and point 2 keeps 3 of its 5.
            Assert.True(CallPrivate(frm, "FillVirtualVMiD"))
            frm.tscbxVirtualVMiD.SelectedIndex = 0
            Assert.Equal(2, Count("Messwerte WHERE MessstellenID = " & iVirtual & " AND Messstelle = 'Virtual VMiD 000'"))
            Assert.Equal(3, Count("Messwerte WHERE MessstellenID = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub ReadingsAreFilteredByTheDateRange()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(3), "3-1")
            ' The demo readings of point 1 are taken on 10 to 14 March 2011.
            frm.dtpStart.Value = #3/11/2011#
            frm.dtpEnde.Value = #3/12/2011#
            CallPrivate(frm, "SetMeasurementFilter")
            ' Two of the point's five readings fall between 11 and 12 March.
            Assert.Equal(2, frm.Messstellen_MesswerteBindingSource.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ExitSavesPendingEditsAndTheTreeState()
        Using boxes As New MessageBoxes, frm As frmMain = StartWithDemoData()
            ' the current point moved to another site
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(3), "3-2")
            ' Entry 5 stands for MessOrtID 6, which must reach the database on exit.
            frm.tscbxNeuerMessort.SelectedIndex = 5
            Assert.Equal(6, CInt(frm.MessOrtIDComboBox.SelectedValue))
            ' a box typed into and not left
            frm.tvMain.SelectedNode = Node(frm.tvMain.Nodes(1), "1-3")
            frm.txtProjektverantwortlicher.Focus()
            frm.txtProjektverantwortlicher.Text = "typed"
            ' The description is changed only in the dataset and the responsible person is typed
            ' but never left, so only exit can save them.
            frm.VM2XDataSet.Projekte(0).Beschreibung = "pending"
            frm.tvMain.Nodes(1).Expand()
            Node(frm.tvMain.Nodes(1), "1-2").Expand()
            Node(frm.tvMain.Nodes(2), "2-1").Expand()
            frm.ExitToolStripMenuItem.PerformClick()
        End Using
        ' These checks run after the form is disposed, so they see what exit wrote to the
        ' database.
        Assert.Equal(1, Count("Projekte WHERE Beschreibung = 'pending'"))
        Assert.Equal(1, Count("Projekte WHERE ProjektID = 3 AND Projektverantwortlicher = 'typed'"))
        Assert.Equal(6, CInt(TestDatabase.Scalar("SELECT MessOrtID FROM Messtellen WHERE lfdNr = 2")))
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm(False)
            ' The new form restores the expansion state saved on exit: 1-2 and 2-1 are open, while
            ' 1-1, never expanded, stays closed.
            Assert.True(frm.tvMain.Nodes(1).IsExpanded)
            Assert.True(Node(frm.tvMain.Nodes(1), "1-2").IsExpanded)
            Assert.False(Node(frm.tvMain.Nodes(1), "1-1").IsExpanded)
            Assert.True(Node(frm.tvMain.Nodes(2), "2-1").IsExpanded)
        End Using
    End Sub
End Class

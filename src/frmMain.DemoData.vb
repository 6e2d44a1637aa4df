' Builds and removes a fixed demo data set for the form, and adds field highlighting and a tree
' search. The demo builder writes rows straight through the table adapters in parent-to-child
' order: Projekte, then Messorte, then Messtellen, then Messwerte. After each parent is inserted,
' its database ID is looked up by name and passed to its children as their foreign key. Once all
' rows exist, the VM2XDataSet tables are refilled so the form sees them. The highlight handlers
' share the field myOriginalBackcolor, so Enter must run before the matching Leave restores the
' colour.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates three Projekte with eight Messorte, 36 Messtellen and five Messwerte per Messtelle,
    ''' 180 in total. The values come from Random, so each run stores different numbers. All of this
    ''' runs on the UI thread, so the progress form is refreshed explicitly before the work starts.
    ''' </summary>
    Private Sub DemoDatensatz()             'Kleinen Demodatensatz erstellen
        ' The wait cursor and the progress window stay up until the end of the method, where both
        ' are reset after the final refill.
        Me.Cursor = Cursors.WaitCursor
        frmProgress.Show()
        frmProgress.lblInfo.Text = My.Resources.strCreateDemo
        frmProgress.pbProgress.Maximum = 100
        ' Refresh paints the progress form now, because the message loop does not run again until
        ' the inserts finish; the 100 ms sleep follows before the blocking work.
        frmProgress.Refresh()
        Threading.Thread.Sleep(100)

        Dim myValue As Double
        Dim myMessortID As Integer
        Dim myProjektID As Integer
        Dim myMesspunktID As Integer
        Dim myMesswertID As Integer
        Dim myZeitpunkt As Date
        Dim myLoop1 As Integer
        Dim myLoop2 As Integer
        Dim myRandom As New Random
        ' Despite its name, this counter numbers Messtellen. It grows by one per Messtelle and is
        ' never reset between Messorte, so the formatted keys run from 0001 to 0036 without
        ' repeats (4 Messorte × 4 points, then 4 × 5).
        myMesswertID = 0

        'Messort 1
        ProjekteTableAdapter.Insert("Windpark Dresden der Windkraft Muster AG", "Messüberwachung des Maschinenparks der Windkraftanlage", _
            "Grüne Allee 12", "projektleitung@windpark-demo.example", "0351-1000001", "Windkraft Muster AG", "Erika Muster", "Deutschland", "Max Beispiel", "Dresden", "01129", _
            "Lena Probe", "Pieschen", "0351-1000000", True)
        ' The return value of Insert is not used; the new project's ID is read back by its name,
        ' and every Messort of this project needs it as its foreign key.
        myProjektID = CInt(ProjekteTableAdapter.GetDemoProjektID("Windpark Dresden der Windkraft Muster AG"))

        MessorteTableAdapter.Insert("Generator Windrad I", "Generator des 1. Windrades", "Stromerzeugung", "ABB03456-1201", 600, 20, myProjektID, False, True, 0, 0, 1, True)
        ' The same pattern one level down: the Messort is looked up by the name just inserted, and
        ' its ID becomes the parent key for the Messtellen below.
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Generator Windrad I"))

        ' Four Messtellen per Messort here. The loop index also drives the two Short arguments,
        ' giving 1, 2, 3, 4 and 0, 90, 180, 270.
        For myLoop1 = 0 To 3
            myMesswertID = myMesswertID + 1
            ' The three identifying strings share the counter, e.g. counter 7 gives
            ' "0000000014600007", "PAD   0007" and "POINT 0007". The same three strings are
            ' repeated on every Messwert so that they match their Messtelle.
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 0, myMessortID, _
                "FRNT", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 9.3, 1.8, 4.5, True)
            ' The Messtelle ID is fetched by the full key string, which must stay identical to the
            ' one passed to Insert just above.
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                ' Each Messwert of a Messtelle lies one day after the previous one at 9 o'clock,
                ' and each Messtelle adds five minutes. For example, myLoop1 = 2 and myLoop2 = 3
                ' gives three days after the first Messwert at 09:10.
                myZeitpunkt = New Date(2011, 3, 10 + myLoop2, 9, 0 + (5 * myLoop1), 0)
                ' Next(0, 10) yields 0 to 9 and NextDouble adds a fraction below 1, so after
                ' rounding to three places the value lies between 0 and 10, e.g. 4 + 0.51237 gives
                ' 4.512.
                myValue = Math.Round(CDbl(myRandom.Next(0, 10)) + myRandom.NextDouble, 3)
                ' The second numeric argument is the first value times the square root of two,
                ' rounded again, e.g. 4.512 gives 6.381.
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                    "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 3), "mm/s", "10Hz", _
                    "1kHz", "VM24", 1, myMesspunktID, "", False, True)
            Next
        Next


        'Messort 2
        MessorteTableAdapter.Insert("Generator Windrad II", "Generator des 2. Windrades", "Stromerzeugung", "ABB03456-1202", 600, 20, myProjektID, False, True, 0, 0, 1, True)
        ' Messorte 2 to 4 repeat the first block. They differ only in name, serial string and the
        ' hour of their timestamps, and Messorte 3 and 4 pass "BACK" instead of "FRNT".
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Generator Windrad II"))

        For myLoop1 = 0 To 3
            myMesswertID = myMesswertID + 1
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 0, myMessortID, _
                "FRNT", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 9.3, 1.8, 4.5, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                myZeitpunkt = New Date(2011, 3, 10 + myLoop2, 10, 0 + (5 * myLoop1), 0)
                myValue = Math.Round(CDbl(myRandom.Next(0, 10)) + myRandom.NextDouble, 3)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                    "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 3), "mm/s", "10Hz", _
                    "1kHz", "VM24", 1, myMesspunktID, "", False, True)
            Next
        Next


        'Messort 3
        MessorteTableAdapter.Insert("Generator Windrad III", "Generator des 3. Windrades", "Stromerzeugung", "ABB03456-1203", 600, 20, myProjektID, False, True, 0, 0, 1, True)
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Generator Windrad III"))

        For myLoop1 = 0 To 3
            myMesswertID = myMesswertID + 1
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 0, myMessortID, _
                "BACK", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 9.3, 1.8, 4.5, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                myZeitpunkt = New Date(2011, 3, 10 + myLoop2, 11, 0 + (5 * myLoop1), 0)
                myValue = Math.Round(CDbl(myRandom.Next(0, 10)) + myRandom.NextDouble, 3)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                    "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 3), "mm/s", "10Hz", _
                    "1kHz", "VM24", 1, myMesspunktID, "", False, True)
            Next
        Next


        'Messort 4
        MessorteTableAdapter.Insert("Generator Windrad IV", "Generator des 4. Windrades", "Stromerzeugung", "ABB03456-1204", 600, 20, myProjektID, False, True, 0, 0, 1, True)
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Generator Windrad IV"))

        For myLoop1 = 0 To 3
            myMesswertID = myMesswertID + 1
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 0, myMessortID, _
                "BACK", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 9.3, 1.8, 4.5, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                ' The hour is 13 here, so the four blocks use hours 9, 10, 11 and 13.
                myZeitpunkt = New Date(2011, 3, 10 + myLoop2, 13, 0 + (5 * myLoop1), 0)
                myValue = Math.Round(CDbl(myRandom.Next(0, 10)) + myRandom.NextDouble, 3)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                    "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 3), "mm/s", "10Hz", _
                    "1kHz", "VM24", 1, myMesspunktID, "", False, True)
            Next
        Next

        ' This is the first of four AddWaitingPoint(25) calls; together they add up to the
        ' progress bar maximum of 100 set at the start.
        AddWaitingPoint(25)

        'Messort 5
        ProjekteTableAdapter.Insert("Gaskraftwerk der Gasstrom Muster GmbH", "Messüberwachung des Maschinenparks des Gaskraftwerkes", _
            "Baumstrasse 20", "projektleitung@gaskraftwerk-demo.example", "0351-2000001", "Gasstrom Muster GmbH", "Otto Normal", "Deutschland", _
            "Jana Test", "Dresden", "01127", "Paul Demo", "Prohlis", "0351-2000000", True)
        ' Second project. myProjektID is overwritten, so Messorte 5 and 6 belong to this project,
        ' not the first.
        myProjektID = CInt(ProjekteTableAdapter.GetDemoProjektID("Gaskraftwerk der Gasstrom Muster GmbH"))

        ' Unlike the other Messorte, this one passes 2, 0, 2 as the three numbers before the last
        ' flag. Messorte 1 to 4, 6 and 7 pass 0, 0, 1, and Messort 8 passes 0, 0, 0.
        MessorteTableAdapter.Insert("Gasturbine", "Hauptgasturbine", "Kraft-Wärmekopplung", _
                     "SIE089223658-DE58566", 1200, 300, myProjektID, False, True, 2, 0, 2, True)
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Gasturbine"))

        For myLoop1 = 0 To 4
            myMesswertID = myMesswertID + 1
            ' There are five Messtellen here instead of four, so the second Short argument reaches
            ' 4 × 90 = 360. The number before the Messort ID is 4, and the three Doubles are 50,
            ' 10 and 25.
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 4, myMessortID, _
                "BAR", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 50, 10, 25, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                ' Here the month advances per Messwert while the day stays fixed, so the five
                ' Messwerte of a Messtelle span five consecutive months; the five-minute offset
                ' per Messtelle stays.
                myZeitpunkt = New Date(2011, 3 + myLoop2, 10, 7, 0 + (5 * myLoop1), 0)
                ' Next(2, 50) yields 2 to 49, so the value lies from 2 up to 50 after rounding to
                ' three places; the unit string changes to "m/s^2".
                myValue = Math.Round(CDbl(myRandom.Next(2, 50)) + myRandom.NextDouble, 3)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                      "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 3), "m/s^2", "1Hz", "10kHz", _
                      "VM25", 2, myMesspunktID, "", False, True)
            Next
        Next

        'Messort 6
        MessorteTableAdapter.Insert("Generator", "Generator der Gasturbine", "Stromerzeugung", "ABB03456-1357", 1200, 300, myProjektID, False, True, 0, 0, 1, True)
        ' Messort 6 mirrors Messort 5, but uses hour 8 instead of 7 and the arguments 0, 0, 1.
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Generator"))

        For myLoop1 = 0 To 4
            myMesswertID = myMesswertID + 1
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 4, myMessortID, _
                "BAR", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 50, 10, 25, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                myZeitpunkt = New Date(2011, 3 + myLoop2, 10, 8, 0 + (5 * myLoop1), 0)
                myValue = Math.Round(CDbl(myRandom.Next(2, 50)) + myRandom.NextDouble, 3)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                      "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 3), "m/s^2", "1Hz", "10kHz", _
                      "VM25", 2, myMesspunktID, "", False, True)
            Next
        Next

        AddWaitingPoint(25)

        'Messort 7
        ProjekteTableAdapter.Insert("Spitzenheizkraftwerk der Stadtwerke Muster", "Messüberwachung des Maschinenparks des Heizkraftwerkes", _
            "Am Kraftwerk 1", "projektleitung@heizkraftwerk-demo.example", "0351-3000001", "Stadtwerke Muster", "Ida Muster", "Deutschland", _
            "Karl Beispiel", "Dresden", "01126", "Tom Probe", "Dresden-Mitte", "0351-3000000", True)
        ' Third project; Messorte 7 and 8 take this ID.
        myProjektID = CInt(ProjekteTableAdapter.GetDemoProjektID("Spitzenheizkraftwerk der Stadtwerke Muster"))

        MessorteTableAdapter.Insert("Umwälzpumpe", "Umwälzpumpe vom Hauptheizkreis", "Heizwasserumwälzung", _
                         "M2000-3453.456", 3000, 50, myProjektID, False, True, 0, 0, 1, True)
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Umwälzpumpe"))

        For myLoop1 = 0 To 4
            myMesswertID = myMesswertID + 1
            ' Five Messtellen again, passing 1 before the Messort ID and 4.5, 1.4 and 2.8 as the
            ' three Doubles.
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 1, myMessortID, _
                "FRNT", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 4.5, 1.4, 2.8, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                ' Timestamps move to the following year on the first of the month, one month apart
                ' per Messwert, with hour 14 here and hour 15 for Messort 8.
                myZeitpunkt = New Date(2012, 3 + myLoop2, 1, 14, 0 + (5 * myLoop1), 0)
                ' Next(0, 7) caps the integer part at 6, and rounding keeps four places here, e.g.
                ' 3.27186 gives 3.2719 and its √2 companion 4.6272.
                myValue = Math.Round(CDbl(myRandom.Next(0, 7)) + myRandom.NextDouble, 4)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                      "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 4), "mm/s", "2Hz", "300Hz", _
                      "VM22", 3, myMesspunktID, "", False, True)
            Next
        Next

        'Messort 8
        MessorteTableAdapter.Insert("Umwälzpumpenantrieb", "Antrieb der Umwälzpumpe", "Pumpenantrieb", _
                         "M2000-3453.458", 3000, 50, myProjektID, False, True, 0, 0, 0, True)
        ' Messort 8 passes 0, 0, 0 in place of the 0, 0, 1 used by Messort 7.
        myMessortID = CInt(MessorteTableAdapter.GetDemoMessortID("Umwälzpumpenantrieb"))

        For myLoop1 = 0 To 4
            myMesswertID = myMesswertID + 1
            MesstellenTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                "POINT " & Format$(myMesswertID, "0000"), "", 1, myMessortID, _
                "FRNT", True, CShort(myLoop1 + 1), CShort(0 + (myLoop1 * 90)), 1, 4.5, 1.4, 2.8, True)
            myMesspunktID = CInt(MesstellenTableAdapter.GetDemoMesspunktID("000000001460" & Format$(myMesswertID, "0000")))

            For myLoop2 = 0 To 4                                    'Messwerte je Messpunkt
                myZeitpunkt = New Date(2012, 3 + myLoop2, 1, 15, 0 + (5 * myLoop1), 0)
                myValue = Math.Round(CDbl(myRandom.Next(0, 7)) + myRandom.NextDouble, 4)
                MesswerteTableAdapter.Insert("000000001460" & Format$(myMesswertID, "0000"), "PAD   " & Format$(myMesswertID, "0000"), _
                      "POINT " & Format$(myMesswertID, "0000"), myZeitpunkt, myValue, Math.Round(myValue * Math.Sqrt(2), 4), "mm/s", "2Hz", "300Hz", _
                      "VM22", 3, myMesspunktID, "", False, True)
            Next
        Next

        AddWaitingPoint(25)

        'Alle Daten neu fuellen
        ProjekteTableAdapter.Fill(Me.VM2XDataSet.Projekte)
        ' The Insert calls wrote to the database without touching VM2XDataSet, so every table is
        ' reloaded, parents before children.
        MessorteTableAdapter.Fill(Me.VM2XDataSet.Messorte)
        MesstellenTableAdapter.Fill(Me.VM2XDataSet.Messtellen)
        MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)

        ' The fourth AddWaitingPoint(25) comes after the reload and before the progress form
        ' closes.
        AddWaitingPoint(25)
        frmProgress.Close()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Removes the demo rows through the adapters' DeleteDemo queries, then reloads the tables and
    ''' redraws the tree.
    ''' </summary>
    Private Sub DeleteDemoDatensatz()       'Kleinen Demodatensatz wieder loeschen
        ProjekteTableAdapter.DeleteDemoProjekte()
        MessorteTableAdapter.DeleteDemoMessorte()
        MesstellenTableAdapter.DeleteDemoMesstellen()
        MesswerteTableAdapter.DeleteDemoMesswerte()

        ' UpdateAll writes any pending VM2XDataSet changes before the Fill calls below reload the
        ' tables from the database.
        TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        ProjekteTableAdapter.Fill(Me.VM2XDataSet.Projekte)
        MessorteTableAdapter.Fill(Me.VM2XDataSet.Messorte)
        MesstellenTableAdapter.Fill(Me.VM2XDataSet.Messtellen)
        MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
        ' FillTreeView and Colorit(False) are called only after all four tables have been
        ' reloaded.
        FillTreeView()
        Colorit(False)
        Me.Refresh()
    End Sub

#Region "Color the parent's childcontrols"

    ''' <summary>
    ''' One handler serves seven text boxes. sender is used late-bound, so BackColor is read and
    ''' written without a cast.
    ''' </summary>
    Private Sub Textboxen_Enter(sender As Object, e As EventArgs) Handles txtIDPart1.Enter, txtIDPart2.Enter, BauteilTextBox.Enter, BemerkungenTextBox.Enter, BemerkungenTextBox1.Enter, txtWinkellage.Enter, txtMesspunktNr.Enter
        ' A box that is already Khaki is left alone, so a repeated Enter cannot store Khaki as the
        ' original colour and lock the highlight in.
        If CType(sender.BackColor, System.Drawing.Color) = System.Drawing.Color.Khaki Then Exit Sub
        ' One field serves all boxes: it holds the colour of the box entered last, which Leave
        ' writes back.
        myOriginalBackcolor = sender.BackColor

        sender.BackColor = System.Drawing.Color.Khaki
    End Sub

    ''' <summary>
    ''' Restores whichever colour Enter stored last, so it depends on Enter having run first for the
    ''' same box.
    ''' </summary>
    Private Sub Textboxen_Leave(sender As Object, e As EventArgs)
        sender.BackColor = myOriginalBackcolor
    End Sub
#End Region

#Region "Search"
    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' An empty search field ends the click without any message.
        If txtSuchfeld.Text = "" Then Exit Sub
        Dim myStringToSearch As String = txtSuchfeld.Text
        Dim x As TreeNode
        Dim myFound As Boolean = False
        ' Only the top-level nodes are walked here. findNode receives each one with the search
        ' text, and the loop stops at the first True.
        For Each x In tvMain.Nodes
            myFound = findNode(x, myStringToSearch)
            If myFound Then Exit For
        Next
        ' The message appears only when no top-level node produced a match, and it is titled with
        ' the assembly name.
        If Not myFound Then MessageBox.Show(My.Resources.strNoMatch, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

#End Region

End Class

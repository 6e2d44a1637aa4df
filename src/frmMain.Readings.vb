' Turns a raw byte dump of readings into rows of the SQL Server Compact database and handles the
' grid that shows those rows. StoreMeasurements converts the bytes to text and pairs
' carriage-return-separated lines into fixed-width records. For each record it makes sure a
' Messtellen row exists, parses the date, RMS and peak, then inserts a Messwerte row or updates
' existing ones; GetDate and GetMode parse the date field and classify the unit and high-pass
' text. It drives the shared frmProgress dialog throughout and puts that dialog's bar and labels
' back as they were on every exit. The event handlers save, delete and navigate through the form's
' bound Messwerte data.
Imports System.Threading
Imports System.Globalization
Imports System.Data.SqlServerCe


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region " Eigenschaften "

    ''' <summary>
    ''' Backed by Byte; members take the values 0 to 5 in declaration order, with Unbekannt last at
    ''' 5.
    ''' </summary>
    Private Enum Messachslage As Byte
        radial
        axial
        tangential
        horizontal
        vertikal
        Unbekannt
    End Enum

    ''' <summary>
    ''' Values are set explicitly from 0 to 3 rather than left to declaration order.
    ''' </summary>
    Private Enum enNodeType
        Gerät = 0
        Projekt = 1
        Messort = 2
        Messstelle = 3
    End Enum

#End Region


#Region " Prozeduren "

    ''' <summary>
    ''' Speichern einer Messung in der Datenbank
    ''' </summary>
    ''' <param name="Measurements">Messdaten als Byte-Array</param>
    ''' <param name="KValues">Angabe, ob es K-Werte-Updates sind (True) oder reguläre Messdaten (False)</param>
    ''' <remarks></remarks>
    Private Sub StoreMeasurements(ByVal Measurements As Byte(), ByVal KValues As Boolean)

        ' The dialog's current bar state is saved because this method rescales the bar to a 0–100
        ' percentage and must restore it on each of its three exits.
        Dim intProgressValue As Integer = frmProgress.pbProgress.Value
        Dim intProgressMaximum As Integer = frmProgress.pbProgress.Maximum
        frmProgress.lblFortschritt.Text = ""
        frmProgress.lblFortschritt.Visible = True
        frmProgress.Refresh()
        Thread.Sleep(100)

        Dim lngTimeSpan As Long
        Dim cnConnection As SqlCeConnection
        Dim rsResult As SqlCeResultSet
        Dim tsTimeSpan As TimeSpan
        Dim datStartDate As Date
        Dim strDatensatz As String
        Dim strMeasurements As String = ""
        Dim strID As String
        Dim strTitle1 As String
        Dim strTitle2 As String
        Dim strData() As String
        Dim lngCounter As Integer
        Dim lngCounterMeasurements As Integer
        Dim strMessdaten() As String
        Dim i As Integer

        Dim intMode As Integer
        Dim dblRMS As Double
        Dim dblPEAK As Double
        Dim datMessdatum As Date
        Dim intMessstellenID As Integer
        Dim intDuplicates As Integer
        Dim intNumberOfRecords As Integer
        Dim strMessstelle As String
        Dim strTiefpass As String
        Dim strDecimalSeparator As String
        Dim strEinheit As String
        Dim strHochpass As String

        frmProgress.lblInfo.Text = My.Resources.strDatenaufbereiten
        frmProgress.Refresh()

        'Zusammenfügen der Array-Teile in einem String (Konvertierung von Bytes in Strings)
        For lngCounter = 0 To Measurements.Length - 1
            ' Each byte is mapped to one character through Chr, and the string is rebuilt by
            ' concatenation on every byte.
            strMeasurements = strMeasurements & Chr(Measurements(lngCounter))
            GlobalerCode.UpdateWindow(lngCounter)
        Next

        ' An empty array is set before the Try so that strData is defined even if the parse below
        ' throws.
        ReDim strData(-1)

        Try
            ' Both markers throw only to reach the Catch below, which restores the dialog and
            ' leaves before the database is touched.
            If strMeasurements = "/n" Then Throw New System.ArgumentException()
            If strMeasurements.Contains("no data") Then Throw New System.ArgumentException()

            ' The '/a' markers are stripped before splitting so they do not end up inside the
            ' fixed-width fields.
            strMeasurements = strMeasurements.Replace("/a", "")
            strMessdaten = strMeasurements.Split(ControlChars.Cr)
            ' The array gets one more slot than there are pairs. For example, "A", Cr, "B", Cr,
            ' "C", Cr, "D", Cr splits into 5 parts, so ReDim strData(2) gives 3 slots; the loop
            ' fills "A B" and "C D", slot 2 stays Nothing, and an odd leftover line would be
            ' dropped.
            ReDim strData(strMessdaten.Length \ 2)

            For i = 0 To strMessdaten.Length - 2 Step 2
                ' Each record is two consecutive lines joined by a space, which gives the
                ' fixed-width layout that the Substring offsets below read.
                strData(i \ 2) = strMessdaten(i) & " " & strMessdaten(i + 1)
                GlobalerCode.UpdateWindow(i)
            Next

        Catch ex As Exception
            ' Restores the bar value, maximum and labels saved at the start, the same reset that
            ' the success path and the database-failure path perform.
            frmProgress.lblInfo.Text = My.Resources.strWait
            frmProgress.pbProgress.Value = intProgressValue
            frmProgress.pbProgress.Maximum = intProgressMaximum
            frmProgress.lblFortschritt.Text = ""
            frmProgress.lblFortschritt.Visible = False
            frmProgress.Refresh()
            Thread.Sleep(100)
            Exit Sub
        End Try

        ' From here on the bar shows the percentage of records processed.
        frmProgress.pbProgress.Maximum = 100
        frmProgress.pbProgress.Value = 0

        ' Only the heading differs here; otherwise the K-value flag affects only the BasisKT value
        ' of the insert.
        If KValues = False Then
            frmProgress.lblInfo.Text = My.Resources.strUpdateMeasurements
        Else
            frmProgress.lblInfo.Text = My.Resources.strUpdateKValues
        End If
        frmProgress.Refresh()
        Thread.Sleep(100)

        ' Starts at 1 so that the first progress update already counts the record just handled.
        lngCounterMeasurements = 1
        datStartDate = Now

        'Initialisierung der Datenbankverbindung und des Kommandos
        strID = "0"
        ' Title placeholders stay until the first Messtellen lookup replaces them. strID "0" never
        ' equals a 16-character ID, so the first record always triggers that lookup.
        strTitle1 = "TEST"
        strTitle2 = "TEST"

        ' The connection is opened once and shared by every statement in the loop through the
        ' single command object.
        cnConnection = New SqlCeConnection(My.Settings.VM2XConnectionString)
        Try

            Using cmdCommand As New SqlCeCommand

                cmdCommand.Connection = cnConnection
                cnConnection.Open()

                For Each strDatensatz In strData
                    ' Unfilled trailing slots of strData are Nothing and are skipped here without
                    ' advancing the counter or the estimate.
                    If IsNothing(strDatensatz) = False Then       'Continue for next iteration if string is empty
                        Try
                            ' Fixed-width fields are: ID at characters 0–15, date 17–30, RMS
                            ' 32–37, peak 39–44, unit 46–50, high-pass 52–58 and low-pass 59–65. A
                            ' record shorter than 66 characters throws in the low-pass Substring
                            ' and is dropped by the Catch below. Spaces are removed from unit and
                            ' filters, and dashes from the high-pass.
                            strMessstelle = strDatensatz.Substring(0, 16)
                            strEinheit = strDatensatz.Substring(46, 5).Replace(" ", "")
                            strHochpass = strDatensatz.Substring(52, 7).Replace(" ", "").Replace("-", "")
                            strTiefpass = strDatensatz.Substring(59, 7).Replace(" ", "")
                            ' Parameters are cleared per record because every statement below
                            ' keeps adding to the same command's collection.
                            cmdCommand.Parameters.Clear()
                            cmdCommand.Parameters.Add("@ID", strMessstelle)

                            'Prüfen, ob schon ein Eintrag mit dieser Messstelle vorhanden ist
                            cmdCommand.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE ID = @ID"
                            ' A Scrollable result set allows ReadFirst; the single COUNT value
                            ' decides whether a point row must be created first.
                            rsResult = cmdCommand.ExecuteResultSet(ResultSetOptions.Scrollable)
                            rsResult.ReadFirst()
                            intNumberOfRecords = CInt(rsResult(0))

                            If intNumberOfRecords = 0 Then    'Wenn keine Messstelle in der Datenbank vorhanden -> Anlegen einer Messstelle
                                ' An all-zero ID gets fixed placeholder names and mode 8 instead
                                ' of a result from GetMode.
                                If strMessstelle = "0000000000000000" Then      'Wenn sich die Messstelle aus Nullen zusammensetzt
                                    cmdCommand.CommandText = "INSERT INTO Messtellen (ID, Bezeichnung_1, Bezeichnung_2, Messmodus) VALUES (@ID, 'NO ID     ', 'NO PAD    ', 8 )"
                                    cmdCommand.ExecuteResultSet(ResultSetOptions.None)
                                Else
                                    intMode = GetMode(strEinheit, strHochpass)
                                    ' The integer mode from GetMode is concatenated into the SQL.
                                    ' The names take the currently cached titles, which are still
                                    ' TEST until the first lookup.
                                    cmdCommand.CommandText = "INSERT INTO Messtellen (ID, Bezeichnung_1, Bezeichnung_2, Messmodus) VALUES (@ID, @Bez1, @Bez2, " & intMode & ")"
                                    cmdCommand.Parameters.Add("@Bez1", strTitle1)
                                    cmdCommand.Parameters.Add("@Bez2", strTitle2)
                                    cmdCommand.ExecuteResultSet(ResultSetOptions.None)
                                End If
                            End If

                            ' Closed before the next statement on the same command opens another
                            ' result set.
                            rsResult.Close()

                            'Die Textbestandteile sollen nicht bei jedem Datensatz aus der Datenbank geladen werden, da es sehr verzögert
                            If strID <> strMessstelle Then
                                ' Titles are read from columns 2 and 3 of the row and reused while
                                ' consecutive records share an ID; any change of ID reloads them.
                                strID = strMessstelle
                                cmdCommand.CommandText = "SELECT * FROM Messtellen WHERE ID = @ID"
                                rsResult = cmdCommand.ExecuteResultSet(ResultSetOptions.Scrollable)
                                rsResult.ReadFirst()
                                strTitle1 = CStr(rsResult(2))
                                strTitle2 = CStr(rsResult(3))
                                rsResult.Close()
                            End If

                            'Datumsangaben aus dem String entnehmen
                            datMessdatum = GetDate(strDatensatz.Substring(17, 14))

                            'Prüfungen, ob in den Stellen der Messdaten auch wirklich Daten vorhanden sind
                            strDecimalSeparator = NumberFormatInfo.CurrentInfo.CurrencyDecimalSeparator

                            ' CDbl parses with the current culture, so under a comma separator the
                            ' dot in the record is swapped first; for example "12.345" becomes
                            ' "12,345" and parses as 12.345. An unparsable or blank field is
                            ' stored as 0.0 instead of dropping the record.
                            Try
                                If strDecimalSeparator = "," Then
                                    dblRMS = CDbl(strDatensatz.Substring(32, 6).Replace(".", ","))
                                Else
                                    dblRMS = CDbl(strDatensatz.Substring(32, 6))
                                End If
                            Catch ex As Exception
                                dblRMS = 0.0
                            End Try

                            ' The peak is parsed exactly like the RMS, with the same 0.0 fallback.
                            Try
                                If strDecimalSeparator = "," Then
                                    dblPEAK = CDbl(strDatensatz.Substring(39, 6).Replace(".", ","))
                                Else
                                    dblPEAK = CDbl(strDatensatz.Substring(39, 6))
                                End If
                            Catch ex As Exception
                                dblPEAK = 0.0
                            End Try

                            'Die ID des Datensatzes muss nicht geprüft werden
                            cmdCommand.CommandText = "SELECT lfdNr FROM Messtellen WHERE ID = @ID"
                            ' lfdNr is read after the possible insert above, so it also resolves
                            ' for a point created in this same iteration.
                            rsResult = cmdCommand.ExecuteResultSet(ResultSetOptions.Scrollable)
                            rsResult.ReadFirst()
                            intMessstellenID = CInt(rsResult(0))
                            rsResult.Close()

                            'Prüfen, ob bereits ein Eintrag mit dieser Messstelle und diesem Datum vorhanden ist
                            cmdCommand.CommandText = "SELECT COUNT(*) FROM Messwerte WHERE Messstelle = @ID AND Datum = @Date AND Effektivwert = @RMS AND Spitzenwert = @PEAK"
                            ' A duplicate is a reading with the same point, date, RMS and peak;
                            ' only such exact matches are kept from being inserted again.
                            cmdCommand.Parameters.Add("@Date", datMessdatum)
                            cmdCommand.Parameters.Add("@RMS", dblRMS)
                            cmdCommand.Parameters.Add("@PEAK", dblPEAK)
                            rsResult = cmdCommand.ExecuteResultSet(ResultSetOptions.Scrollable)
                            rsResult.ReadFirst()
                            intDuplicates = CInt(rsResult(0))
                            rsResult.Close()

                            ' These parameters are added after the count so that they serve
                            ' whichever insert or update runs next.
                            cmdCommand.Parameters.Add("@Title1", strTitle1)
                            cmdCommand.Parameters.Add("@Title2", strTitle2)
                            cmdCommand.Parameters.Add("@Unit", strEinheit)
                            cmdCommand.Parameters.Add("@HP", strHochpass)
                            cmdCommand.Parameters.Add("@TP", strTiefpass)
                            ' If returns an empty string when strDevice is Nothing, so the column
                            ' never receives a null from this path.
                            cmdCommand.Parameters.Add("@Device", If(strDevice, ""))

                            'Wenn kein Datensatz vorhanden -> Anlegen eines Messwertes
                            If intDuplicates = 0 Then
                                'Wenn reguläre Messdaten
                                If KValues = False Then
                                    ' The serial number and intMessstellenID are integers concatenated into
                                    ' the SQL. The two inserts differ only in BasisKt, which is
                                    ' True for K-value data.
                                    cmdCommand.CommandText = "INSERT INTO Messwerte (Messstelle, Bezeichnung_1, Bezeichnung_2, Datum, Effektivwert, Spitzenwert, Einheit, Hochpass, Tiefpass, Gerät, Gerätenummer, MessstellenID, BasisKt, DemoMesswert) VALUES (@ID, @Title1, @Title2, @Date, @RMS, @PEAK, @Unit, @HP, @TP, @Device, " & intSerialnumber & ", " & intMessstellenID & ", @BasisKT, @Demo)"
                                    cmdCommand.Parameters.Add("@BasisKT", False)
                                    cmdCommand.Parameters.Add("@Demo", False)
                                    cmdCommand.ExecuteResultSet(ResultSetOptions.None)
                                Else           'Wenn K-Werte-Definitionsdaten
                                    cmdCommand.CommandText = "INSERT INTO Messwerte (Messstelle, Bezeichnung_1, Bezeichnung_2, Datum, Effektivwert, Spitzenwert, Einheit, Hochpass, Tiefpass, Gerät, Gerätenummer, MessstellenID, BasisKt, DemoMesswert) VALUES (@ID, @Title1, @Title2, @Date, @RMS, @PEAK, @Unit, @HP, @TP, @Device, " & intSerialnumber & ", " & intMessstellenID & ", @BasisKT, @Demo)"
                                    cmdCommand.Parameters.Add("@BasisKT", True)
                                    cmdCommand.Parameters.Add("@Demo", False)
                                    cmdCommand.ExecuteResultSet(ResultSetOptions.None)
                                End If
                            Else
                                'Datensatz aktualisieren
                                cmdCommand.CommandText = "UPDATE Messwerte SET Bezeichnung_1 = @Title1, Bezeichnung_2 = @Title2, MessstellenID = " & intMessstellenID & " WHERE Messstelle = @ID"
                                ' The update matches on Messstelle alone, so for a duplicate it
                                ' rewrites titles and MessstellenID on every Messwerte row of that
                                ' point, not only the duplicate.
                                cmdCommand.ExecuteResultSet(ResultSetOptions.None)
                            End If
                            cmdCommand.Parameters.Clear()
                        Catch ex As Exception
                            ' A failing record is dropped silently and not counted, so the next
                            ' record reuses its number. Its open result set is closed.
                            If rsResult IsNot Nothing Then rsResult.Close()
                            lngCounterMeasurements = lngCounterMeasurements - 1
                        End Try

                        ' The percentage is taken against strData.Length, which includes the
                        ' unfilled trailing slot; for example, 2 records in 3 slots peak at 67,
                        ' which is why the bar is forced to its maximum after the loop.
                        frmProgress.pbProgress.Value = CInt((lngCounterMeasurements / strData.Length) * 100)

                        ' Elapsed ticks since datStartDate feed the remaining-time estimate below.
                        tsTimeSpan = Now.Subtract(datStartDate)
                        lngTimeSpan = tsTimeSpan.Ticks
                        ' Remaining time is estimated total minus elapsed. For example, 20 s for 4
                        ' of 10 records gives 20*10/4 - 20 = 30 s. Only the Minutes and Seconds
                        ' parts are shown, so hours are lost. A count of 0 (the first record
                        ' failed) is taken as 1.
                        lngTimeSpan = CLng(((strData.Length * lngTimeSpan) / Math.Max(lngCounterMeasurements, 1)) - lngTimeSpan)
                        frmProgress.lblFortschritt.Text = lngCounterMeasurements & My.Resources.strRecordsprocessed & Format(TimeSpan.FromTicks(lngTimeSpan).Minutes, "00") & ":" & Format(TimeSpan.FromTicks(lngTimeSpan).Seconds, "00")
                        frmProgress.Refresh()
                        ' Incremented after the display, so the label shows records done including
                        ' the current one.
                        lngCounterMeasurements = lngCounterMeasurements + 1
                    End If
                Next
                cmdCommand.Connection.Close()
            End Using
            cnConnection.Close()
            cnConnection.Dispose()

            ' Completion is shown for half a second before the caller's bar state is restored.
            frmProgress.pbProgress.Value = frmProgress.pbProgress.Maximum
            frmProgress.Refresh()
            Thread.Sleep(500)
            frmProgress.pbProgress.Value = intProgressValue
            frmProgress.pbProgress.Maximum = intProgressMaximum
            frmProgress.lblInfo.Text = My.Resources.strWait
            frmProgress.lblFortschritt.Text = ""
            frmProgress.lblFortschritt.Visible = False
            frmProgress.Refresh()
            Thread.Sleep(100)

        Catch ex As Exception
            ' Reached if opening the connection or anything outside the per-record Try fails.
            ' Records already written stay stored, because no transaction wraps the loop.
            cnConnection.Close()
            cnConnection.Dispose()

            frmProgress.lblInfo.Text = My.Resources.strWait
            frmProgress.pbProgress.Value = intProgressValue
            frmProgress.pbProgress.Maximum = intProgressMaximum
            frmProgress.lblFortschritt.Text = ""
            frmProgress.lblFortschritt.Visible = False
            frmProgress.Refresh()
            Thread.Sleep(100)
        End Try

    End Sub

    ''' <summary>
    ''' Datum aus dem String heraushohlen
    ''' </summary>
    ''' <param name="strDate">Zeichenkette mit Datum aus dem VM 250 im Format DD.MM.YY HH:mm</param>
    ''' <returns>Datumsangabe im Datumsformat</returns>
    ''' <remarks></remarks>
    Private Function GetDate(ByVal strDate As String) As DateTime

        Dim Day As Integer, Month As Integer, Year As Integer, Hour As Integer, Minute As Integer
        Dim datReturn As DateTime

        ' Only the exact 14-character "DD.MM.YY HH:mm" layout is accepted: day at 0–1, month 3–4,
        ' year 6–7, hour 9–10 and minute 12–13. The separators at positions 2, 5, 8 and 11 are not
        ' checked.
        If strDate.Length <> 14 Then
            Throw New System.ArgumentOutOfRangeException()
        Else
            Try
                Day = CInt(strDate.Substring(0, 2))
                Month = CInt(strDate.Substring(3, 2))
                ' A two-digit year YY becomes 2000 + YY, so only years 2000 to 2099 can result;
                ' seconds are always 0.
                Year = CInt(2000 + CDbl(strDate.Substring(6, 2)))
                Hour = CInt(strDate.Substring(9, 2))
                Minute = CInt(strDate.Substring(12, 2))
                datReturn = New DateTime(Year, Month, Day, Hour, Minute, 0)
            Catch ex As Exception
                ' Any parse failure, or an impossible date such as day 31 in a 30-day month,
                ' becomes ArgumentOutOfRangeException; the per-record Catch in StoreMeasurements
                ' then drops that record.
                Throw New System.ArgumentOutOfRangeException()
            End Try
        End If

        Return datReturn

    End Function

    ''' <summary>
    ''' Messmodus aus Einheit und Hochpass-Filter ermitteln
    ''' </summary>
    ''' <param name="Unit">Einheit</param>
    ''' <param name="HP">Hochpass-Filter</param>
    ''' <returns>Messmodus als Zahl</returns>
    ''' <remarks></remarks>
    Private Function GetMode(ByVal Unit As String, ByVal HP As String) As Integer

        ' Unit and HP arrive with spaces removed, and HP also without dashes. For m/s^2 the cases
        ' are tested in order: "0.1" gives 2 even if the text also contains "3", "3" alone gives
        ' 3, and "10" gives 4.
        Select Case Unit
            Case "m/s^2"
                Select Case True
                    Case HP.Contains("0.1")
                        Return 2
                    Case HP.Contains("3")
                        Return 3
                    Case Else
                        Return 4
                End Select
            Case "mm/s"
                ' This is a substring match: any high-pass text containing "10", such as "10" or
                ' "100", gives 0, and everything else gives 1.
                If HP.Contains("10") Then
                    Return 0
                Else
                    Return 1
                End If
            Case "mm"
                Return 5
            Case "1/min"
                Return 6
            ' An empty unit, such as a blank field after space removal, gives 7; any unlisted unit
            ' gives 8, the same mode used for all-zero IDs.
            Case ""
                Return 7
            Case Else
                Return 8
        End Select

    End Function

#End Region


#Region " Ereignishandler "

    ''' <summary>
    ''' Validate pushes the focused control's pending value, EndEdit commits the current row to the
    ''' dataset, and UpdateAll writes all changed tables. The order matters, because an edit not yet
    ''' committed would not be saved.
    ''' </summary>
    Private Sub MesswerteSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesswerteSpeichern.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.MesswerteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Me.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub MesswerteDeleteItem_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesswerteDeleteItem.EnabledChanged
        ' Mirrors the navigator's delete item onto the toolbar button so both are enabled
        ' together.
        If MesswerteDeleteItem.Enabled = True Then
            Me.tsbMesswerteLöschen.Enabled = True
        Else
            Me.tsbMesswerteLöschen.Enabled = False
        End If
    End Sub

    Private Sub tsbMesswerteLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMesswerteLöschen.Click
        Me.Cursor = Cursors.WaitCursor
        Dim lngCounter As Integer
        Dim row As DataRow

        Try
            ' Each selected grid row is deleted directly in the database through the table
            ' adapter, keyed by the value in column 12 of its bound row. Pending dataset edits are
            ' then saved, and the table and tree are reloaded so that the removed rows disappear
            ' from view.
            For lngCounter = 0 To dgvMesswerte.SelectedRows.Count - 1
                row = DirectCast(dgvMesswerte.SelectedRows(lngCounter).DataBoundItem, DataRowView).Row
                Me.MesswerteTableAdapter.Delete(CInt(row(12)))
            Next

            Me.Validate()
            Me.MesswerteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

            Me.MesswerteTableAdapter.Fill(Me.VM2XDataSet.Messwerte)
            FillTreeView()
            Me.Refresh()
        Catch ex As Exception
            ' Any failure, even midway through the selection, only repaints; rows deleted before
            ' it stay deleted.
            Me.Refresh()
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub dgvMesswerte_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvMesswerte.CellMouseMove
        ' Column 1 holds the clickable point ID. RowIndex -1 is the header, which keeps the
        ' default cursor.
        If e.ColumnIndex = 1 Then
            If e.RowIndex >= 0 Then
                Cursor = Cursors.Hand
            Else
                Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub dgvMesswerte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvMesswerte.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub dgvMesswerte_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMesswerte.CellContentClick

        Try
            If e.ColumnIndex = 1 Then
                Dim intRowIndex As Integer

                ' The value in column 1 is looked up as ID in the Messstellen binding source; the
                ' Messpunkte tab is then shown and moved to that row, and any error is swallowed.
                intRowIndex = MesstellenBindingSource.Find("ID", dgvMesswerte.Rows(e.RowIndex).Cells(1).Value)

                Me.tcMain.SelectedTab = tpMesspunkte
                Me.MesstellenBindingSource.Position = intRowIndex
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Leaving the readings tab saves pending edits in the same order as the save button.
    ''' </summary>
    Private Sub tpMesswerte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpMesswerte.Leave
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.MesswerteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Me.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

End Class

Imports Res = VM2x_Measurement_Management.My.Resources.Resources

''' <summary>
''' The device functions tested against the stand-in device (stubs/VM2xDevice), which each test starts on /dev/ttyUSB0 of the
''' private /dev that tests/run gives the runner. Licensed paths begin behind CheckLicence; no key is ever made.
''' </summary>
Public Class DeviceTests
    ''' <summary>
    ''' Every Device links its pty to this same path, and GlobalerCode and the forms are given it as
    ''' the device's port, so a test sees only the device that is running now.
    ''' </summary>
    Private Const Port As String = "/dev/ttyUSB0"

    ''' <summary>The stand-in device on Port, started as run-with-device.sh starts it; settings override its data.</summary>
    Private NotInheritable Class Device
        Implements IDisposable
        ''' <summary>
        ''' Each device gets a fresh temp file; the device program writes its state beside it as
        ''' Data &amp; ".state", which Records and the firmware tests read back.
        ''' </summary>
        Public ReadOnly Data As String = Path.GetTempFileName()
        ''' <summary>
        ''' The socat process that runs the device program under mono; Dispose ends it before the
        ''' files are deleted.
        ''' </summary>
        Private ReadOnly prcSocat As Process

        ''' <summary>
        ''' The settings go to the device program as "key=value" arguments after the data file, and
        ''' it loads them after the file's lines, so Device("mute=J") makes #J go unanswered
        ''' whatever the file says.
        ''' </summary>
        Public Sub New(ParamArray settings() As String)
            ' Two points, 101 in mode 0 and 102 in mode 4, and three readings, one of them for
            ' 103, which has no P line. There is also one K(t) value for 102. The device program
            ' pads each ID to 16 digits on loading, so 101 is stored as 0000000000000101.
            File.WriteAllLines(Data, {"type=VM25", "serial=123456", "firmware=001.002", "calibrated=Mar 2013",
                "P|101|PUMP 1|MOTOR DE|0", "P|102|PUMP 1|MOTOR NDE|4", "M|101|10.03.13 07:05|2.345|3.316|0",
                "M|101|10.04.13 07:10|2.871|4.060|0", "M|103|11.04.13 08:00|1480|1480|6", "K|102|01.03.13 08:00|11.00|15.56"})
            ' raw and echo=0 pass each byte unchanged and send no command back to the test as if
            ' it were a reply. mode=0666 lets the test process open the pty. The device program is
            ' taken from the test assembly's own folder.
            prcSocat = Process.Start("socat", "pty,link=" & Port & ",raw,echo=0,mode=0666 ""EXEC:mono " &
                Path.Combine(Path.GetDirectoryName(GetType(DeviceTests).Assembly.Location), "VM2xDevice.exe") & " " & Data & " " & String.Join(" ", settings) & """")
            ' The device program writes the state file once it has loaded its data, so waiting for
            ' both that file and the port link covers start-up. The wait is at most 100 × 100 ms =
            ' 10 s; if neither appears, the constructor returns anyway and the test fails at the
            ' port.
            For i = 1 To 100
                If File.Exists(Data & ".state") AndAlso File.Exists(Port) Then Exit For
                Threading.Thread.Sleep(100)
            Next
        End Sub

        ''' <summary>
        ''' The device program rewrites the whole state file after every change, so this returns its
        ''' "P", "M" or "K" records as they stand after the last handled command.
        ''' </summary>
        Public Function Records(ByVal strKind As String) As String()
            Return File.ReadAllLines(Data & ".state").Where(Function(l) l.StartsWith(strKind & "|")).ToArray()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' kill with no signal option sends SIGTERM; waiting for kill and then for socat lets
            ' the process end before its files are removed.
            Process.Start("kill", CStr(prcSocat.Id)).WaitForExit()
            prcSocat.WaitForExit()
            File.Delete(Data & ".state") : File.Delete(Data)
        End Sub
    End Class

    ''' <summary>Refreshes the devices; then lets frmProgress (a default instance) fade out and close, as the program does.</summary>
    Private Shared Sub Refresh(ByVal frm As frmMain)
        ' The click handler is called through reflection with no sender, as the button would call
        ' it.
        CallPrivate(frm, "tsbtnRefresh_Click", Nothing, EventArgs.Empty)
        ' DoEvents pumps messages so frmProgress's fade-out can run and close the form. Polling
        ' gives up after 300 × 10 ms = 3 s even if it is still open.
        For i = 1 To 300
            If Not Application.OpenForms.OfType(Of frmProgress).Any() Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>GlobalerCode.GetVM2XData on Port: its error text, "" when done.</summary>
    Private Shared Function GetVM2XData(ByVal selector As GlobalerCode.DataSelector, ByRef data As Byte()) As String
        ' The program's argument order is port, ByRef buffer, selector; the buffer receives the
        ' raw reply bytes.
        Return GlobalerCode.GetVM2XData(Port, data, selector)
    End Function

    Private Shared Function Download(ByVal selector As GlobalerCode.DataSelector) As Byte()
        Dim data() As Byte = Nothing
        ' An empty error text is the only success, so any device error fails the calling test here
        ' rather than later at parsing.
        Assert.Equal("", GetVM2XData(selector, data))
        Return data
    End Function

    ''' <summary>The firmware update as the firmware button's retry runs it: with the content and the last port, no dialog.</summary>
    Private Shared Function Firmware(ByVal frm As frmMain, ByVal strContent As String) As Byte
        ' Invoked through reflection with the arguments the retry path passes. The Byte it returns
        ' is the result code the tests compare: 0 for done, 4 for a file processing error, 5 for
        ' no answer and 6 for refused.
        Return GetType(frmMain).GetMethod("Firmwareupdate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {"VM22", 1, "", strContent, Port})
    End Function

    Private Shared Function Latin1(ByVal strText As String) As Byte()
        ' Code page 28591 is ISO-8859-1, the encoding the device program reads and writes, so
        ' hand-made replies have the same bytes a real reply would.
        Return Text.Encoding.GetEncoding(28591).GetBytes(strText)
    End Function

    <Fact>
    Public Sub RefreshAddsTheDeviceUpdatesItAndDownloadsBehindTheLicence()
        Using dev As New Device, boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            ' The first refresh finds the device on Port and adds it to Geräte.
            Refresh(frm)
            ' Port, calibration date and version are set to other values so that the second
            ' refresh must overwrite them. "calibrated=Mar 2013" is expected back as 2013-03-01.
            frm.GeräteTableAdapter.UpdateComPortAndCalDate("COM9", #1/1/2010#, "000.900", "VM25", 123456)
            Refresh(frm)
            Dim row As DataRow = frm.VM2XDataSet.Geräte.Single()
            Assert.Equal({Port, "001.002", "2013-03-01"}, {row("COM"), row("Version"), CDate(row("CalDate")).ToString("yyyy-MM-dd")})
            ' Each refresh shows one box; only the first one, which added the device, names it.
            Assert.Equal({"VM25 #123456:" & vbNewLine & Res.strActivationNotice, Res.strActivationNotice}, boxes.Texts)

            ' behind CheckLicence: the download as tsbtnRefresh_Click makes it
            CallPrivate(frm, "StoreMeasurementPoints", Download(GlobalerCode.DataSelector.MeasurementPoints))
            CallPrivate(frm, "StoreMeasurements", Download(GlobalerCode.DataSelector.KtValues), True)
            CallPrivate(frm, "StoreMeasurements", Download(GlobalerCode.DataSelector.Measurements), False)
            ' Point 103 has no record on the device, yet it appears with mode 6, the mode of its
            ' "1/min" reading. Its names are left out of the check. The other names are padded to
            ' 10 characters as the #J reply sends them.
            Assert.Equal("0000000000000101 PUMP 1     MOTOR DE   0;0000000000000102 PUMP 1     MOTOR NDE  4;0000000000000103 6", TestDatabase.Scalar("SELECT group_concat(ID || ' ' || CASE WHEN ID LIKE '%103' THEN '' ELSE Bezeichnung_1 || ' ' || Bezeichnung_2 || ' ' END || Messmodus, ';') FROM Messtellen"))
            ' Rows are sorted by BasisKt, so the K(t) value comes last. Its unit m/s^2 comes from
            ' point 102's mode 4. printf's %g drops trailing zeros, turning 4.060 into 4.06 and
            ' 11.00 into 11.
            Assert.Equal("0000000000000101 2013-03-10 07:05 2.345 3.316 mm/s 0;0000000000000101 2013-04-10 07:10 2.871 4.06 mm/s 0;0000000000000103 2013-04-11 08:00 1480 1480 1/min 0;0000000000000102 2013-03-01 08:00 11 15.56 m/s^2 1",
                         TestDatabase.Scalar("SELECT group_concat(Messstelle || ' ' || substr(Datum, 1, 16) || ' ' || printf('%g %g', Effektivwert, Spitzenwert) || ' ' || Einheit || ' ' || BasisKt, ';') FROM (SELECT * FROM Messwerte ORDER BY BasisKt, Datum)"))
        End Using
    End Sub

    <Fact>
    Public Sub ADownloadThatStopsBeforeItsEndIsAnError()
        Dim data() As Byte = Nothing
        ' With mute=J the device never answers #J, so the reply has no closing "/a" and
        ' GetVM2XData returns an error text.
        Using dev As New Device("mute=J")
            Assert.NotEqual("", GetVM2XData(GlobalerCode.DataSelector.MeasurementPoints, data))
        End Using
    End Sub

    <Fact>
    Public Sub RefreshWithARefusingDeviceFindsNone()
        ' refuse=S answers the identity request #S with "/n", so no device row is added and the
        ' one box reports that none was found.
        Using dev As New Device("refuse=S"), boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            Refresh(frm)
            Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Geräte"))
            Assert.Contains("No VM2x device found", boxes.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub AWrongLicenceKeyIsRefusedAndCleared()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            ' No Device is started, as the licence dialog needs no port. Fill puts the added row
            ' into the dataset that btnActivate_Click works on.
            frm.GeräteTableAdapter.AddDevice("VM25", "001.002", 123456, Port, #3/1/2013#)
            frm.GeräteTableAdapter.Fill(frm.VM2XDataSet.Geräte)
            CallPrivate(frm, "btnActivate_Click", Nothing, EventArgs.Empty)
            Dim key As frmSWKey = Application.OpenForms.OfType(Of frmSWKey).Single()
            key.Controls.Find("mtxtSWKey", True)(0).Text = "0123-4567-89AB-CDEF"
            CallPrivate(key, "btnOK_Click", Nothing, EventArgs.Empty)
            ' The refused key leaves the Lizenz column as an empty string, not NULL.
            Assert.Equal("", TestDatabase.Scalar("SELECT Lizenz FROM Geräte"))
            Assert.Equal({"The licence key is not valid."}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedDevice()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            frm.GeräteTableAdapter.AddDevice("VM25", "001.002", 123456, Port, #3/1/2013#)
            frm.GeräteTableAdapter.Fill(frm.VM2XDataSet.Geräte)
            ' The selected grid row is the one the delete button removes from both the database
            ' and the dataset.
            frm.dgvGeräte.Rows(0).Selected = True
            frm.tsbtnDeleteDevice.PerformClick()
            Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Geräte"))
            Assert.Empty(frm.VM2XDataSet.Geräte)
        End Using
    End Sub

    ''' <summary>
    ''' The firmware update sends the file line by line: the device takes all (0), refuses a corrupt 2nd line (6), also
    ''' when its reply comes in two pieces, or stops answering (5).
    ''' </summary>
    <Theory, InlineData(":0100010011ED", "", 3, 0), InlineData(":0100010011EE", "", 2, 6), InlineData(":0100010011EE", "split=1", 2, 6), InlineData(":0100010011ED", "fwstop=2", 2, 5)>
    Public Sub FirmwareUpdateSendsTheFileLineByLine(ByVal strLine2 As String, ByVal strSetting As String, ByVal intLines As Integer, ByVal intResult As Integer)
        Using dev As New Device(strSetting), boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            Assert.Equal(CByte(intResult), Firmware(frm, ":0100000000FF" & vbCrLf & strLine2 & vbCrLf & ":00000001FF" & vbCrLf))
            ' The device counts a line before it decides how to answer, so 3 means all lines were
            ' sent, and 2 means the update stopped at the second line (refused or unanswered).
            Assert.Contains("fwlines=" & intLines, File.ReadAllLines(dev.Data & ".state"))
        End Using
    End Sub

    ''' <summary>A last line without a line break is sent too; content without any is a file processing error (4).</summary>
    <Fact>
    Public Sub FirmwareIsSentToItsLastLineAndEmptyFirmwareIsRefused()
        Using dev As New Device(), boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            ' For lines starting with ":" the device only ends a command at CR or LF, so fwlines=2
            ' shows that the program sent a line end after the last line too.
            Assert.Equal(CByte(0), Firmware(frm, ":0100000000FF" & vbCrLf & ":00000001FF"))
            Assert.Contains("fwlines=2", File.ReadAllLines(dev.Data & ".state"))
            ' The same form is used again; content with no lines gives result 4 without anything
            ' being sent.
            Assert.Equal(CByte(4), Firmware(frm, ""))
        End Using
    End Sub

    <Fact>
    Public Sub SendPutsTheChosenProjectOnlyOnTheChosenDevice()
        ' serial=1234 makes the device on the port "VM25 #1234", so only the second combo entry
        ' matches it.
        Using dev As New Device("serial=1234"), boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            CallPrivate(frm, "DemoDatensatz")
            ' a project without points, for the checklist; a point without its first name is sent all the same
            TestDatabase.Scalar("INSERT INTO Projekte (Bezeichnung) VALUES ('Leerprojekt')")
            ' The point ID set here is counted among the 10 points the device holds after the
            ' send.
            TestDatabase.Scalar("UPDATE Messtellen SET Bezeichnung_1 = NULL WHERE ID = '0000000014600027'")
            Using exp As New frmExport
                exp.Show()
                ' behind CheckLicence: the entries FillDeviceComboBox makes for licensed devices
                Dim cbx As ComboBox = exp.Controls.Find("cbxDevices", True)(0)
                cbx.Items.AddRange({"VM25 #123456", "VM25 #1234"})
                CType(exp.Controls.Find("lvProjekte", True)(0), ListView).Items.Cast(Of ListViewItem).Single(Function(i) i.Text.StartsWith("Spitzenheizkraftwerk")).Checked = True
                CType(exp.Controls.Find("lvProjekte", True)(0), ListView).Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "Leerprojekt").Checked = True
                CType(exp.Controls.Find("chbxChecklist", True)(0), CheckBox).Checked = True
                ' Entry 0 names #123456, which is not on the port, so the device keeps its 2
                ' default points and the second box says so.
                cbx.SelectedIndex = 0
                CallPrivate(exp, "btnSend_Click", Nothing, EventArgs.Empty)
                Assert.Equal(2, dev.Records("P").Length)    ' the device on the port is not the chosen one: nothing sent
                cbx.SelectedIndex = 1
                CallPrivate(exp, "btnSend_Click", Nothing, EventArgs.Empty)
                ' 10 points and 50 readings give the 60 records of the last box; the checked empty
                ' project adds none.
                Assert.Equal(10, dev.Records("P").Length)
                Assert.Equal(50, dev.Records("M").Length)
                ' Field 3 of an "M|ID|date|RMS|peak|mode" line is the RMS, compared with the
                ' database value to 3 decimal places.
                Assert.Equal(CDbl(TestDatabase.Scalar("SELECT Effektivwert FROM Messwerte WHERE Messstelle = '0000000014600027' AND Datum LIKE '2012-03-01%'")),
                             Val(dev.Records("M").Single(Function(r) r.StartsWith("M|0000000014600027|01.03.12")).Split("|"c)(3)), 3)
                Assert.Equal("The selected device was not found.", boxes.Texts(1))
                Assert.Equal("60 of 60 records transferred successfully.", boxes.Texts.Last())
                ' With the checklist box checked, the send leaves one frmReport open.
                Assert.Single(Application.OpenForms.OfType(Of frmReport))
            End Using
        End Using
    End Sub

    <Theory, InlineData("/n"), InlineData("no data/a")>
    Public Sub RefusedAndEmptyRepliesStoreNothing(ByVal strReply As String)
        Using frm As frmMain = StartMainForm()
            ' A refusal and an empty list both carry no records, so neither call may add a row.
            CallPrivate(frm, "StoreMeasurementPoints", Latin1(strReply))
            CallPrivate(frm, "StoreMeasurements", Latin1(strReply), False)
            Assert.Equal(0L, TestDatabase.Scalar("SELECT (SELECT COUNT(*) FROM Messtellen) + (SELECT COUNT(*) FROM Messwerte)"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordsAreReadAtFixedOffsets()
        Using frm As frmMain = StartMainForm()
            ' a point record shorter than 40 characters ends the import of points
            CallPrivate(frm, "StoreMeasurementPoints", Latin1("0000000000000007 NAME ONE   NAME TWO   3" & vbCr & "0000000000000008 SHORT" & vbCr & "0000000000000009 NAME ONE   NAME TWO   3" & vbCr & "/a"))
            ' a reading of the all-zero ID makes a "NO ID" point of mode 8; a value that does not parse is 0;
            ' a first record with an impossible date is dropped and the next one stored
            CallPrivate(frm, "StoreMeasurements", Latin1("0000000000000000" & vbCr & "31.02.13 23:59  2.000  1.000  mm/s      2Hz  300Hz" & vbCr &
                                                         "0000000000000000" & vbCr & "31.12.13 23:59 x.xxx  1.000  mm/s      2Hz  300Hz" & vbCr & "/a"), False)
            ' The short second point record ends the import, so 9 is lost as well. The all-zero ID
            ' of the readings creates the "NO ID"/"NO PAD" point in mode 8, with names padded to
            ' 10 characters.
            Assert.Equal("0000000000000000 NO ID      NO PAD     8;0000000000000007 NAME ONE   NAME TWO   3", TestDatabase.Scalar("SELECT group_concat(ID || ' ' || Bezeichnung_1 || ' ' || Bezeichnung_2 || ' ' || Messmodus, ';') FROM (SELECT * FROM Messtellen ORDER BY ID)"))
            ' In the joined record the RMS "x.xxx " starts at 32 and the peak "1.000 " at 39, so
            ' only the RMS becomes 0. The Feb 31 record leaves no row.
            Assert.Equal("2013-12-31 23:59 0 1 mm/s 2Hz 300Hz", TestDatabase.Scalar("SELECT substr(Datum, 1, 16) || ' ' || printf('%g %g', Effektivwert, Spitzenwert) || ' ' || Einheit || ' ' || Hochpass || ' ' || Tiefpass FROM Messwerte"))
        End Using
    End Sub

    <Theory, InlineData("10.03.13 07:05", "2013-03-10 07:05"), InlineData("31.02.13 07:05", Nothing), InlineData("10.03.13 7:05", Nothing)>
    Public Sub GetDateReadsDdMmYyHhMm(ByVal strDate As String, ByVal strExpected As String)
        Using frm As New frmMain
            If strExpected Is Nothing Then
                ' Reflection wraps what GetDate throws in a TargetInvocationException. Feb 31 is
                ' no date, and "7:05" is one character short, so the fixed positions are read
                ' wrongly.
                Assert.IsType(Of ArgumentOutOfRangeException)(Assert.Throws(Of Reflection.TargetInvocationException)(Function() CallPrivate(frm, "GetDate", strDate)).InnerException)
            Else
                ' The expected value is written as ISO text so that Date.Parse reads it the same
                ' under any culture.
                Assert.Equal(Date.Parse(strExpected), CallPrivate(frm, "GetDate", strDate))
            End If
        End Using
    End Sub

    <Theory, InlineData("mm/s", "10Hz", 0), InlineData("mm/s", "2Hz", 1), InlineData("m/s^2", "0.1Hz", 2), InlineData("m/s^2", "3Hz", 3),
        InlineData("m/s^2", "1Hz", 4), InlineData("mm", "5Hz", 5), InlineData("1/min", "", 6), InlineData("", "1Hz", 7), InlineData("?", "", 8)>
    Public Sub GetModeFollowsUnitAndHighPass(ByVal strUnit As String, ByVal strHP As String, ByVal intMode As Integer)
        Using frm As New frmMain
            ' Both parts are needed: "mm/s" alone cannot tell mode 0 from mode 1, and mode 7 has
            ' no unit. The cases follow the order of the device program's mode table, so every
            ' reading it sends is read back in its own mode.
            Assert.Equal(intMode, CallPrivate(frm, "GetMode", strUnit, strHP))
        End Using
    End Sub
End Class

Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO.Ports

Module GlobalerCode
    ''' <summary>
    ''' Chooses what GetVM2XData downloads: MeasurementPoints sends "#J", Measurements "#M" and
    ''' KtValues "#X", each with its own progress label.
    ''' </summary>
    Public Enum DataSelector As Byte
        MeasurementPoints
        Measurements
        KtValues
    End Enum

    ''' <summary>
    ''' Module state shared by the licence check: CheckLicence fills it and Decrypt uses it as the
    ''' TripleDES key, so Decrypt only works after CheckLicence has set it.
    ''' </summary>
    Private Pkey() As Byte
    Dim result() As Byte

    ''' <summary>
    ''' Derives a key from the serial number, turns the hex key text into bytes and decrypts them.
    ''' It accepts only when the digits after the first decrypted character equal the serial number
    ''' and "VM2" plus that first character equals Device.
    ''' </summary>
    Public Function CheckLicence(ByVal Serialnumber As String, ByVal Key As String, ByVal Device As String) As Boolean
        Try
            ' Empty input fails at once. Non-numeric serial text fails before CInt could throw.
            If Serialnumber = "" Or Key = "" Then Return False
            If IsNumeric(Serialnumber) = False Then Return False

            ' For serial "42" this gives "VM2X000042000042": 16 characters, so a 16-byte key, a
            ' size TripleDES accepts. A serial above 999999 formats to more digits, and the longer
            ' key makes CreateDecryptor throw, which ends in False.
            Dim strPkey As String = "VM2X" & Format(CInt(Serialnumber), "000000") & Format(CInt(Serialnumber), "000000")
            ReDim Pkey(strPkey.Length - 1)
            Dim k As Integer = 0
            For Each c As Char In strPkey
                Pkey(k) = Asc(c)
                k += 1
            Next
            ' Dashes only group the key for display; what is left must be pairs of hex digits.
            Key = Key.Replace("-", "")
            ' Eight bytes is one TripleDES block. More than 16 hex digits overruns the array and
            ' throws (so False), while fewer leave trailing zero bytes.
            Dim inputInBytes(7) As Byte
            For k = 0 To Key.Length - 1 Step 2
                Dim number As String = Key.Substring(k, 2)
                ' k is even, so k / 2 is exact. Val("&H1F") is 31, so the pair "1F" becomes byte
                ' 31.
                inputInBytes(k / 2) = Val("&H" & number)
            Next
            Dim ByteKey As String = Decrypt(inputInBytes)
            ' If the decrypted text is "A000042", Substring(1) gives 42, which matches serial 42,
            ' and the device must then be "VM2A".
            If CInt(Serialnumber) = CInt(ByteKey.Substring(1)) Then
                If "VM2" & ByteKey.Substring(0, 1) = Device Then
                    Return True
                Else : Return False
                End If
            Else : Return False
            End If
        Catch ex As Exception
            ' Bad padding from a wrong key, a non-numeric decrypted text or a short key all end
            ' here as False instead of an exception.
            Return False
        End Try
    End Function
    
    ' To decrypt  
    Private Function Decrypt(ByVal inputInBytes As Byte()) As String
        ' Fixed 8-byte IV, matching the TripleDES block size.
        Dim MyIV() As Byte = {3, 6, 19, 80, 31, 1, 20, 9}
        Dim utf8 As New UTF8Encoding()
        Dim MytripleDES As New TripleDESCryptoServiceProvider()
        ' The provider's default CBC mode and PKCS7 padding apply, so a wrong key usually fails
        ' the padding check in FlushFinalBlock.
        Dim TransformDec As ICryptoTransform = MytripleDES.CreateDecryptor(Pkey, MyIV)
        Dim DatesteamDEC As New MemoryStream()
        Dim objDecrStream As New CryptoStream(DatesteamDEC, TransformDec, CryptoStreamMode.Write)

        objDecrStream.Write(inputInBytes, 0, inputInBytes.Length)
        ' Without FlushFinalBlock the last block would not be decrypted and its padding not
        ' removed.
        objDecrStream.FlushFinalBlock()
        ' Writing left the position at the end; it is rewound so Read starts at the first
        ' decrypted byte.
        DatesteamDEC.Position = 0
        Dim decrBytes(DatesteamDEC.Length - 1) As Byte
        DatesteamDEC.Read(decrBytes, 0, DatesteamDEC.Length)
        objDecrStream.Close()
        Dim utf As New UTF8Encoding()
        Return utf.GetString(decrBytes)
    End Function

    ''' <summary>
    ''' Asks the device on ComPort (9600 baud, 8N1) for its identity with "#S" and parses the reply
    ''' into the ByRef parameters. Returns "" on success or the exception message. Parameters are
    ''' assigned one by one, so a parse failure can leave Type set while the others are unchanged.
    ''' </summary>
    Public Function GetDeviceID(ByVal ComPort As String, ByRef Type As String, ByRef Serialnumber As Integer, Optional ByRef CalDate As DateTime = #1/1/2012#, Optional ByRef Firmwareversion As String = "001.001") As String
        Dim ReceiveBuffer As String
        Dim strReplyParts() As String
        Dim intCounter As Integer

        Try
            ReceiveBuffer = ""
            Using objComPort As SerialPort = My.Computer.Ports.OpenSerialPort(ComPort, 9600, Parity.None, 8, StopBits.One)
                objComPort.Write("#S" & vbCrLf)
                ' The 100 ms gives the reply time to start arriving. The loop below stops as soon
                ' as no byte is waiting.
                Threading.Thread.Sleep(100)

                intCounter = 0
                While objComPort.BytesToRead > 0
                    ReceiveBuffer = ReceiveBuffer & Chr(objComPort.ReadByte)
                    intCounter += 1
                    ' Every 10 bytes it pauses 5 ms so further bytes can arrive before BytesToRead
                    ' is checked again.
                    If intCounter = 10 Then
                        Threading.Thread.Sleep(5)
                        intCounter = 0
                    End If
                End While
            End Using
            ' A reply of exactly "/n" counts as a failure; the caller gets ArgumentException's
            ' default message.
            If ReceiveBuffer = "/n" Then Throw New ArgumentException()

            'delete the Answer
            ReceiveBuffer = ReceiveBuffer.Replace("/a", "")
            'split the buffer up into its pieces
            strReplyParts = ReceiveBuffer.Split(New Char() {" "c})
            ' Expected reply order is type, firmware, serial, month abbreviation, year. For "VM2X
            ' 001.002 42 Mar 2015" this gives serial 42, firmware "001.002" and CalDate 1 March
            ' 2015. Fewer than five parts throws IndexOutOfRange, which is caught.
            Type = strReplyParts(0)
            Serialnumber = CInt(strReplyParts(2))
            Firmwareversion = strReplyParts(1)
            CalDate = DateSerial(CInt(strReplyParts(4)), GetMonth(strReplyParts(3)), 1)
            GetDeviceID = ""
        Catch ex As Exception
            GetDeviceID = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Case-sensitive English three-letter month names; anything else, such as "jan", maps to
    ''' January.
    ''' </summary>
    Private Function GetMonth(ByVal strMonth As String) As Integer
        Select Case strMonth
            Case "Jan"
                Return 1
            Case "Feb"
                Return 2
            Case "Mar"
                Return 3
            Case "Apr"
                Return 4
            Case "May"
                Return 5
            Case "Jun"
                Return 6
            Case "Jul"
                Return 7
            Case "Aug"
                Return 8
            Case "Sep"
                Return 9
            Case "Oct"
                Return 10
            Case "Nov"
                Return 11
            Case "Dec"
                Return 12
            Case Else : Return 1
        End Select
    End Function

    ''' <summary>
    ''' Sends the selector's command, then collects bytes until the two-byte marker "/a", and
    ''' returns them, marker included, through Data. The progress form's label and bar are changed
    ''' for the download and put back afterwards on both success and failure.
    ''' </summary>
    Public Function GetVM2XData(ByVal ComPort As String, ByRef Data As Byte(), ByVal DataSelector As DataSelector) As String
        Dim endOfString As Boolean
        Dim pValue As Integer
        Dim pMax As Integer
        Dim strText As String
        Dim strCommand As String
        Dim mStreamBuffer As MemoryStream

        'Save the currentvalues
        pValue = frmProgress.pbProgress.Value
        ' These saved values are written back on both the success and the failure path.
        pMax = frmProgress.pbProgress.Maximum
        strText = frmProgress.lblInfo.Text
        ' A selector outside the three cases leaves this empty, so only vbCrLf is sent.
        strCommand = ""

        'Select the progress windows defaults
        Select Case DataSelector
            Case Is = GlobalerCode.DataSelector.MeasurementPoints
                frmProgress.lblInfo.Text = My.Resources.strDownloadPoints
                strCommand = "#J"
            Case Is = GlobalerCode.DataSelector.Measurements
                frmProgress.lblInfo.Text = My.Resources.strDownloadMeasurements
                strCommand = "#M"
            Case Is = GlobalerCode.DataSelector.KtValues
                frmProgress.lblInfo.Text = My.Resources.strDownloadKValues
                strCommand = "#X"
        End Select

        'set progressbar to default defaults
        frmProgress.pbProgress.Maximum = 100
        frmProgress.pbProgress.Value = 0
        frmProgress.Refresh()
        Threading.Thread.Sleep(100)

        endOfString = False
        mStreamBuffer = New MemoryStream()

        Try
            Try
                Using objComport As SerialPort = My.Computer.Ports.OpenSerialPort(ComPort)
                    ' A device that stops sending before "/a" ends the read with a TimeoutException.
                    objComport.ReadTimeout = 5000
                    objComport.Write(strCommand & vbCrLf)
                    Dim ByteRead As Byte
                    Dim iByte As Integer
                    Dim LastByte As Char

                    iByte = 0
                    Threading.Thread.Sleep(50)
                    LastByte = Nothing

                    While endOfString = False
                        ByteRead = objComport.ReadByte
                        mStreamBuffer.WriteByte(ByteRead)
                        iByte += 1
                        ' The first byte can never complete the marker, since no "/" can precede
                        ' it.
                        If iByte > 1 Then
                            If Chr(ByteRead) = "a" Then
                                ' The end is only recognised when "/" is immediately followed by
                                ' "a"; a lone "a" does not end the read.
                                If LastByte = "/" Then
                                    endOfString = True
                                End If
                            End If
                        End If
                        LastByte = Chr(ByteRead)
                        ' Called for every byte; UpdateWindow itself limits the refreshes to every
                        ' 3000 bytes.
                        UpdateWindow(iByte)
                    End While
                End Using
            Catch ex As Exception
                'A port that fails or a transmission without its end marker is an error for the caller
                Throw
            End Try

            'Download is complete revert to default position
            'Get the result
            Data = mStreamBuffer.ToArray
            'Cleanup
            mStreamBuffer.Dispose()

            'Set progress window to previous state
            frmProgress.lblInfo.Text = strText
            frmProgress.pbProgress.Value = pValue
            frmProgress.pbProgress.Maximum = pMax
            frmProgress.Refresh()
            Threading.Thread.Sleep(100)

            ' An empty string tells the caller the download succeeded.
            GetVM2XData = ""
        Catch ex As Exception
            'restore everything
            frmProgress.lblInfo.Text = strText
            frmProgress.pbProgress.Value = pValue
            frmProgress.pbProgress.Maximum = pMax
            frmProgress.Refresh()
            Threading.Thread.Sleep(100)

            'Return the error message
            GetVM2XData = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Advances the bar by 10 at each multiple of 3000 bytes and wraps to 0 after reaching 100.
    ''' Bytes 3000 through 30000 fill it to 100, and byte 33000 resets it to 0.
    ''' </summary>
    Public Sub UpdateWindow(ByVal Zähler As Integer)
        If Math.IEEERemainder(Zähler, 3000) = 0 Then
            If frmProgress.pbProgress.Value = 100 Then
                frmProgress.pbProgress.Value = 0
            Else : frmProgress.pbProgress.Value += 10
            End If
            frmProgress.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate is an empty stub; the forms' Validate calls come here to do its work
    ''' before EndEdit: the value of the control being left goes into its data source, a grid commits its cell.
    ''' That is the control that still has the focus: Mono raises Leave when ActiveControl already is the next one.
    ''' </summary>
    Public Function ValidateActiveControl(ByVal Container As ContainerControl) As Boolean
        ' The control that really reports Focused is searched first; ActiveControl is only the
        ' fallback when none does.
        Dim ctl As Control = If(FocusedControl(Container), Container.ActiveControl)
        ' Descends through nested containers to the innermost active control, which is the one
        ' holding the edited value.
        While TypeOf ctl Is ContainerControl AndAlso CType(ctl, ContainerControl).ActiveControl IsNot Nothing
            ctl = CType(ctl, ContainerControl).ActiveControl
        End While
        If ctl Is Nothing Then Return True
        ' Covers both a grid itself and a cell editor whose parent is the grid.
        Dim dgv As DataGridView = TryCast(If(TypeOf ctl Is DataGridView, ctl, ctl.Parent), DataGridView)
        If dgv IsNot Nothing Then dgv.EndEdit()
        For Each b As Binding In ctl.DataBindings
            ' The NullValue shown (e.g. "-") goes back as the source's null value, as on .NET; Mono would parse it.
            If Equals(b.NullValue, ctl.Text) Then
                ' Writes DataSourceNullValue straight into the current item's bound property
                ' instead of letting the text be parsed.
                b.BindingManagerBase.GetItemProperties()(b.BindingMemberInfo.BindingField).SetValue(b.BindingManagerBase.Current, b.DataSourceNullValue)
            Else
                b.WriteValue()
            End If
        Next
        ' Always reports success; write errors surface as exceptions instead.
        Return True
    End Function

    Private Function FocusedControl(ByVal Parent As Control) As Control
        ' Depth-first: each child is returned itself if focused, otherwise its own focused
        ' descendant. Select is lazy, so the search stops at the first hit, and it gives Nothing
        ' when no descendant has focus.
        Return Parent.Controls.Cast(Of Control).Select(Function(c) If(c.Focused, c, FocusedControl(c))).FirstOrDefault(Function(c) c IsNot Nothing)
    End Function

    ''' <summary>
    ''' Mono's BindingSource.AddNew leaves the position on the row that was shown: once a navigator's Add new item
    ''' has added its row, that row becomes the current one, as on .NET.
    ''' </summary>
    Public Sub ShowNewRows(ByVal ParamArray Navigators() As BindingNavigator)
        For Each nav As BindingNavigator In Navigators
            ' Each handler captures its own navigator and moves to the last row, where the added
            ' row is appended.
            AddHandler nav.AddNewItem.Click, Sub() nav.BindingSource.Position = nav.BindingSource.Count - 1
        Next
    End Sub

End Module

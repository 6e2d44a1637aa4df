' Stand-in for a VM2x vibration measuring device on a serial line (run by socat on a pty, see run-with-device.sh).
' It holds one device's state, loaded from the data file named as first argument; "key=value" arguments after it
' override the file's settings. Commands end in CR or LF; the records #I/#W/#Z, which the program sends without
' a line end, also end at their fixed length. Replies go to stdout, the log to stderr. Every change is written to
' "<datafile>.state" in the data file's format (also once at start), so a test can read what the device holds.
'
' Data file (Latin-1 text, one item a line, lines starting with # are comments):
'   type=VM25 / serial=123456 / firmware=001.002 / calibrated=Mar 2013     (the "#S" identity)
'   refuse=<letters>   these commands are answered "/n", e.g. S (not found), IWZ (records refused)
'   fwrefuse=N         the N-th firmware line since start is answered "/n" (firmware result 6), as is any line that
'                      is not a well-formed Intel HEX record; 0 = never
'   fwstop=N           from the N-th firmware line on no answer at all (firmware result 5); 0 = never
'   fwlines=N          (state file) firmware lines received
'   mute=<letters>     these commands get no answer at all, e.g. J (a device that stops sending)
'   split=1            each firmware line's reply comes in two writes, its last character 0.2 s after the rest
'   P|<ID>|<name 1>|<name 2>|<mode 0-8>                     measuring point
'   M|<ID>|<dd.MM.yy HH:mm>|<RMS>|<peak>|<mode 0-8>         reading
'   K|<ID>|<dd.MM.yy HH:mm>|<RMS>|<peak>                    K(t) value (VM25), unit from its point's mode
Module VM2xDevice
    ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
    ' Unit (5 chars), high pass and low pass (7 chars each) of a reading for each mode, as GetMode reads them back.
    ReadOnly Modes() As String = {"mm/s|10Hz|1kHz", "mm/s|2Hz|300Hz", "m/s^2|0.1Hz|10kHz", "m/s^2|3Hz|1kHz", "m/s^2|1Hz|10kHz",
                                  "mm|5Hz|200Hz", "1/min||", "|1Hz|10kHz", "?||"}
    ReadOnly Settings As New Dictionary(Of String, String)
    ReadOnly Points As New List(Of String())    ' ID, name 1, name 2, mode
    ReadOnly Readings As New List(Of String())  ' ID, date, RMS, peak, mode
    ReadOnly KValues As New List(Of String())   ' ID, date, RMS, peak
    Dim DataFile As String
    Dim Output As IO.Stream

    Sub Main(args() As String)
        DataFile = args(0)
        For Each line In IO.File.ReadAllLines(DataFile, Latin1) : Load(line) : Next
        For i = 1 To args.Length - 1 : Load(args(i)) : Next
        Save()  ' the state file also tells the start script that the device is up
        Console.Error.WriteLine("VM2x stand-in: " & Setting("type") & " #" & Setting("serial") & ", " & Points.Count & " points, " &
                                Readings.Count & " readings, " & KValues.Count & " K(t) values")
        Output = Console.OpenStandardOutput()
        Dim input = Console.OpenStandardInput()
        Dim cmd As New Text.StringBuilder
        Dim b As Integer = input.ReadByte()
        While b >= 0
            If b <> 13 AndAlso b <> 10 Then cmd.Append(ChrW(b))
            If cmd.Length > 0 AndAlso (b = 13 OrElse b = 10 OrElse RecordComplete(cmd.ToString())) Then
                Handle(cmd.ToString())
                cmd.Clear()
            End If
            b = input.ReadByte()
        End While
    End Sub

    ' #I: ID(16) name(10) name(10) mode(1); #Z: ID(16) ddMMyyHHmm RMS(6) peak(6); #W: as #Z plus mode(1), or
    ' (mode 7, frmExport.vb) RMS(6) " " mode(1).
    Function RecordComplete(s As String) As Boolean
        Select Case Left(s, 2)
            Case "#I" : Return s.Length = 39
            Case "#Z" : Return s.Length = 40
            Case "#W" : Return s.Length = 41 OrElse (s.Length = 36 AndAlso s(34) = " "c AndAlso s(35) <> " "c)
        End Select
        Return False
    End Function

    Sub Handle(cmd As String)
        Console.Error.WriteLine("<- " & cmd)
        Dim c As String = If(cmd.StartsWith("#") AndAlso cmd.Length >= 2, cmd.Substring(0, 2), "")
        Try
            If c <> "" AndAlso Setting("refuse").Contains(c.Substring(1)) Then Reply("/n") : Return
            If c <> "" AndAlso Setting("mute").Contains(c.Substring(1)) Then Return
            Select Case c
                Case "#S" : Reply(Setting("type") & " " & Setting("firmware") & " " & Setting("serial") & " " & Setting("calibrated") & "/a")
                Case "#J" : Reply(ListReply(Points, Function(p) p(0) & " " & Fit(p(1), 10) & " " & Fit(p(2), 10) & " " & p(3) & vbCr))
                Case "#M" : Reply(ListReply(Readings, Function(r) Reading(r, r(4))))
                Case "#X" : Reply(If(Setting("type") = "VM25", ListReply(KValues, Function(k) Reading(k, If(ModeOf(k(0)), "7"))), "no data/a"))
                Case "#K" : Points.Clear() : Save() : Reply("/a")
                Case "#N" : Readings.Clear() : Save() : Reply("/a")
                Case "#Y" : KValues.Clear() : Save() : Reply("/a")
                Case "#I"
                    Dim p() As String = {cmd.Substring(2, 16), cmd.Substring(18, 10), cmd.Substring(28, 10), cmd.Substring(38, 1)}
                    If "012345678".IndexOf(p(3)(0)) < 0 Then Throw New FormatException("mode " & p(3))
                    Points.RemoveAll(Function(x) x(0) = p(0))
                    Points.Add(p) : Save() : Reply("/a")
                Case "#W", "#Z"
                    ' a reading needs its point (sent before by #I); K(t) values only a VM25 keeps
                    Dim d As Date = Date.ParseExact(cmd.Substring(18, 10), "ddMMyyHHmm", Globalization.CultureInfo.InvariantCulture)
                    Dim r As New List(Of String) From {cmd.Substring(2, 16), d.ToString("dd.MM.yy HH:mm", Globalization.CultureInfo.InvariantCulture), cmd.Substring(28, 6)}
                    If c = "#Z" Then r.Add(cmd.Substring(34, 6)) Else r.Add(cmd.Substring(34, cmd.Length - 35).Trim()) : r.Add(cmd.Substring(cmd.Length - 1))
                    If ModeOf(r(0)) Is Nothing OrElse (c = "#Z" AndAlso Setting("type") <> "VM25") OrElse (c = "#W" AndAlso "012345678".IndexOf(r(4)(0)) < 0) Then
                        Reply("/n")
                    Else
                        If c = "#Z" Then KValues.Add(r.ToArray()) Else Readings.Add(r.ToArray())
                        Save() : Reply("/a")
                    End If
                Case Else   ' a firmware line: an Intel HEX record, refused ("/n") when it is not well formed
                    Dim n As Integer = CInt(Val(Setting("fwlines"))) + 1
                    Settings("fwlines") = CStr(n)
                    Save()
                    If Val(Setting("fwstop")) > 0 AndAlso n >= Val(Setting("fwstop")) Then
                        Console.Error.WriteLine("   (firmware line " & n & " not answered)")
                    Else
                        Reply(If(n = Val(Setting("fwrefuse")) OrElse Not IsHexRecord(cmd), "/n", "/a"), Setting("split") = "1")
                    End If
            End Select
        Catch ex As Exception
            Console.Error.WriteLine("   " & ex.Message)
            Reply("/n")
        End Try
    End Sub

    ' ":" and hex digits: byte count, address (2 bytes), type, the data of that count, checksum; all bytes add up to 0.
    Function IsHexRecord(s As String) As Boolean
        If Not s.StartsWith(":") OrElse s.Length < 11 OrElse s.Length Mod 2 = 0 OrElse Not s.Skip(1).All(AddressOf Uri.IsHexDigit) Then Return False
        Dim bytes = Enumerable.Range(0, s.Length \ 2).Select(Function(i) Convert.ToInt32(s.Substring(1 + 2 * i, 2), 16)).ToArray()
        Return bytes(0) + 5 = bytes.Length AndAlso bytes.Sum() Mod 256 = 0
    End Function

    ' "no data" for an empty list, else the records, each ending in CR, then "/a"
    Function ListReply(items As List(Of String()), format As Func(Of String(), String)) As String
        If items.Count = 0 Then Return "no data/a"
        Return String.Concat(items.Select(format)) & "/a"
    End Function

    ' Two CR-ended lines: the ID, then date(14) RMS(6) peak(6) unit(5) high pass(7) low pass(7), read by
    ' StoreMeasurements at 17, 32, 39, 46, 52 and 59 after it joins the lines with a space.
    Function Reading(r() As String, mode As String) As String
        Dim m() As String = Modes(CInt(mode)).Split("|"c)
        Return Fit(r(0), 16, "0"c) & vbCr & Fit(r(1), 14) & " " & Fit(r(2), 6) & " " & Fit(r(3), 6) & " " & Fit(m(0), 5) & " " &
               m(1).PadLeft(7) & m(2).PadLeft(7) & vbCr
    End Function

    ' The mode of a stored point, Nothing when there is no such point.
    Function ModeOf(id As String) As String
        Return Points.Find(Function(x) x(0) = id)?(3)
    End Function

    ' Pads or cuts to n characters: IDs on the left with "0", other fields on the right with spaces.
    Function Fit(s As String, n As Integer, Optional pad As Char = " "c) As String
        If pad = "0"c Then s = s.PadLeft(n, pad) : Return s.Substring(s.Length - n)
        Return s.PadRight(n).Substring(0, n)
    End Function

    Function Setting(key As String) As String
        Return If(Settings.ContainsKey(key), Settings(key), "")
    End Function

    Sub Load(line As String)
        Dim f() As String = line.Split("|"c)
        If f.Length > 1 Then f(1) = Fit(f(1), 16, "0"c)
        Select Case f(0)
            Case "P" : Points.Add(f.Skip(1).Take(4).ToArray())
            Case "M" : Readings.Add(f.Skip(1).Take(5).ToArray())
            Case "K" : KValues.Add(f.Skip(1).Take(4).ToArray())
            Case Else
                If Not line.StartsWith("#") AndAlso line.Contains("=") Then Settings(line.Split("="c)(0).Trim()) = line.Substring(line.IndexOf("="c) + 1).Trim()
        End Select
    End Sub

    Sub Save()
        Dim lines As New List(Of String)
        lines.AddRange(Settings.Select(Function(s) s.Key & "=" & s.Value))
        lines.AddRange(Points.Select(Function(p) "P|" & String.Join("|", p)))
        lines.AddRange(Readings.Select(Function(r) "M|" & String.Join("|", r)))
        lines.AddRange(KValues.Select(Function(k) "K|" & String.Join("|", k)))
        IO.File.WriteAllLines(DataFile & ".state", lines, Latin1)
    End Sub

    Sub Reply(s As String, Optional split As Boolean = False)
        Dim bytes() As Byte = Latin1.GetBytes(s)
        Dim n As Integer = If(split, bytes.Length - 1, bytes.Length)
        Output.Write(bytes, 0, n)
        Output.Flush()
        If n < bytes.Length Then Threading.Thread.Sleep(200) : Output.Write(bytes, n, 1) : Output.Flush()
        Console.Error.WriteLine("-> " & s.Replace(vbCr, "\r"))
    End Sub
End Module

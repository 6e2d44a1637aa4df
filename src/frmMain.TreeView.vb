' Rebuilds the main tree view from the local SQL Server Compact database while keeping which nodes
' the user had expanded. FillTreeView first records the expansion state of the four root nodes in
' the settings, and of every deeper node as text lines in four per-root strings. It then clears
' the tree and reloads devices, projects with their sites and points, sites with their points and
' a limit state, and all points. Afterwards RestoreMainNodes and ExpandTreenodes reopen nodes by
' matching their text against what was saved. GetLimits and GetUnitAsString supply the limit
' values and the measurement unit used to judge each point on the sites branch.
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Aufbau der Treeview"
    ''' <summary>
    ''' The root order is fixed as devices, projects, sites, points, and the save and restore code
    ''' addresses the roots by index 0 to 3, so adding or reordering roots must change both places.
    ''' Each list is read with a COUNT query first and only then with the row query, all through one
    ''' command on one connection.
    ''' </summary>
    Private Sub FillTreeView()


        Dim I As Integer
        Dim CE As SqlCeConnection
        ' There is one string per root, each holding a line of node text, a tab and 1 or 0 for
        ' every node below that root; they are filled before the clear and read after the rebuild.
        Dim strGeräteStack As String = ""
        Dim strProjekteStack As String = ""
        Dim strMessorteStack As String = ""
        Dim strMesspunkteStack As String = ""

        ' When the flag is set, the tree is left exactly as it is, without saving or reloading
        ' anything.
        If bNotFillTreeview Then Exit Sub

        SaveMainNodes()

        ' On the first call the tree has no roots, so Item(0) throws and the handler leaves all
        ' four strings empty; nothing below the roots is expanded afterwards.
        Try
            If tvMain.Nodes.Item(0).Nodes.Count <> 0 Then
                For Each n As TreeNode In tvMain.Nodes.Item(0).Nodes
                    SaveTreenodes(n, strGeräteStack)
                Next
            End If

            If tvMain.Nodes.Item(1).Nodes.Count <> 0 Then
                For Each n As TreeNode In tvMain.Nodes.Item(1).Nodes
                    SaveTreenodes(n, strProjekteStack)
                Next
            End If


            If tvMain.Nodes.Item(2).Nodes.Count <> 0 Then
                For Each n As TreeNode In tvMain.Nodes.Item(2).Nodes
                    SaveTreenodes(n, strMessorteStack)
                Next
            End If

            If tvMain.Nodes.Item(3).Nodes.Count <> 0 Then
                For Each n As TreeNode In tvMain.Nodes.Item(3).Nodes
                    SaveTreenodes(n, strMesspunkteStack)
                Next
            End If

        Catch ex As Exception

        End Try


        ' Drawing is suspended for the whole rebuild, so both the normal end and the error handler
        ' call EndUpdate.
        tvMain.BeginUpdate()
        ' No node stays selected while the roots are removed, so clearing selects none of them.
        tvMain.SelectedNode = Nothing
        tvMain.Nodes.Clear()
        CE = New SqlCeConnection(My.Settings.VM2XConnectionString)
        CE.Open()
        Try
            ' One command serves every query, including the nested ones run while an outer result
            ' set is still being read, so its text and parameters are replaced before each query
            ' and cleared after each branch.
            Dim cmd As New SqlCeCommand
            Try
                Dim rs As SqlCeResultSet
                cmd.Connection = CE
                Dim n As TreeNode = tvMain.Nodes.Add(My.Resources.strGeräte)
                Dim n1 As TreeNode
                Dim n2 As TreeNode

                n.Tag = My.Resources.strGeräte
                cmd.CommandText = "SELECT COUNT(*) FROM Geräte"
                rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                rs.ReadFirst()
                I = rs.Item(0)
                rs.Close()
                ' The Do ... Loop While form runs its body once after ReadFirst, so without the
                ' count guard an empty table would read a column from a missing row and throw.
                If I > 0 Then
                    cmd.CommandText = "SELECT * FROM Geräte ORDER BY Typ, Seriennummer"
                    rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                    rs.ReadFirst()
                    Do
                        n1 = n.Nodes.Add(rs.Item("Typ").ToString & " - " & rs.Item("Seriennummer").ToString)
                        ' A tag holds the node type number, a hyphen and the row key, for example
                        ' the Gerät number followed by -12 for device Nr 12; root nodes carry
                        ' their caption text instead.
                        n1.Tag = CInt(enNodeType.Gerät) & "-" & rs.Item("Nr").ToString

                    Loop While rs.Read
                    rs.Close()
                End If

                n = tvMain.Nodes.Add(My.Resources.strProjekte)
                n.Tag = My.Resources.strProjekte

                cmd.CommandText = "SELECT COUNT(*) FROM Projekte"
                rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                rs.ReadFirst()
                I = rs.Item(0)
                rs.Close()
                If I > 0 Then
                    cmd.CommandText = "SELECT * FROM Projekte ORDER BY Bezeichnung"
                    rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                    rs.ReadFirst()
                    Do
                        n1 = n.Nodes.Add(rs.Item("Bezeichnung").ToString)
                        n1.Tag = CInt(enNodeType.Projekt) & "-" & rs.Item("ProjektID")

                        ' Clearing before adding matters because the nested queries below leave
                        ' @MessOrtID in the collection from the previous project.
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@ProjektNr", rs.Item("ProjektID"))
                        cmd.CommandText = "SELECT COUNT(*) FROM Messorte WHERE ProjektNr = @ProjektNr"
                        Dim rs1 As SqlCeResultSet = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                        rs1.ReadFirst()
                        Dim I1 As Integer = rs1.Item(0)
                        rs1.Close()
                        If I1 > 0 Then
                            cmd.CommandText = "SELECT * FROM Messorte WHERE ProjektNr = @ProjektNr ORDER BY Bezeichnung"
                            rs1 = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                            rs1.ReadFirst()
                            Do
                                n2 = n1.Nodes.Add(rs1.Item("Bezeichnung"))
                                n2.Tag = CInt(enNodeType.Messort) & "-" & rs1.Item("lfdNr")

                                cmd.Parameters.Clear()
                                cmd.Parameters.AddWithValue("@MessOrtID", rs1.Item("lfdNr"))
                                cmd.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE MessOrtID = @MessOrtID"
                                Dim rsMsp As SqlCeResultSet = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                                rsMsp.ReadFirst()
                                Dim Im As Integer = rsMsp.Item(0)
                                rsMsp.Close()
                                If Im > 0 Then
                                    cmd.CommandText = "SELECT * FROM Messtellen WHERE MessOrtID = @MessOrtID ORDER BY ID"
                                    rsMsp = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                                    rsMsp.ReadFirst()
                                    Do
                                        Dim n3 As TreeNode = n2.Nodes.Add(rsMsp.Item("ID"))
                                        n3.Tag = CInt(enNodeType.Messstelle) & "-" & rsMsp.Item("lfdNr")
                                    Loop While rsMsp.Read
                                    rsMsp.Close()
                                End If
                            Loop While rs1.Read

                            rs1.Close()
                        End If


                    Loop While rs.Read

                    rs.Close()
                    cmd.Parameters.Clear()
                End If

                ' The sites root shows each site with its points and gives points and sites a
                ' state image, taken from the newest measurement compared with the point's limits.
                n = tvMain.Nodes.Add(My.Resources.strMessstellen)
                n.Tag = My.Resources.strMessstellen

                cmd.CommandText = "SELECT COUNT(*) FROM Messorte"
                rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                rs.ReadFirst()
                I = rs.Item(0)
                rs.Close()
                If I > 0 Then
                    cmd.CommandText = "SELECT * FROM Messorte ORDER BY Bezeichnung"
                    rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                    rs.ReadFirst()
                    Do
                        n1 = n.Nodes.Add(rs.Item("Bezeichnung"))
                        n1.Tag = CInt(enNodeType.Messort) & "-" & rs.Item("lfdNr")

                        ' These are reset for each site: the worst state index among its judged
                        ' points, and whether any point was judged at all.
                        Dim GrenzwertÜberschritten As Integer = 0
                        Dim GrenzwerteVorhanden As Boolean = False
                        Dim bPunktBewertet As Boolean = False

                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@MessOrtID", rs.Item("lfdNr"))
                        cmd.CommandText = "SELECT COUNT(*) FROM Messtellen WHERE MessOrtID = @MessOrtID"
                        Dim rsMsp As SqlCeResultSet = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                        rsMsp.ReadFirst()
                        Dim Im As Integer = rsMsp.Item(0)
                        rsMsp.Close()
                        If Im > 0 Then
                            'Alle vorhandenen Messstellen durchsuchen
                            cmd.CommandText = "SELECT * FROM Messtellen WHERE MessOrtID = @MessOrtID ORDER BY ID"
                            rsMsp = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                            rsMsp.ReadFirst()
                            Do
                                Dim n3 As TreeNode = n1.Nodes.Add(rsMsp.Item("ID"))
                                n3.Tag = CInt(enNodeType.Messstelle) & "-" & rsMsp.Item("lfdNr")

                                Dim d As Double = 0
                                Dim AB, BC, CD As Double
                                Dim ImMax As Integer
                                ' The unit comes from the point's Messmodus and restricts the
                                ' measurement queries below to values in that unit. A Messmodus
                                ' that does not convert to Integer throws here and ends the whole
                                ' rebuild in the outer handler.
                                Dim strEinheit = GetUnitAsString(rsMsp.Item("Messmodus"))

                                ' The columns are converted to Double at the call. A value that
                                ' will not convert throws here, is caught, and leaves the point
                                ' unjudged, whatever the point before it had.
                                Try
                                    'Grenzwert ok?
                                    GrenzwerteVorhanden = GetLimits(AB, BC, CD, rsMsp.Item("GrenzwertOK"), rsMsp.Item("GrenzwertWarnung"), rsMsp.Item("GrenzwertAlarm"))
                                Catch ex As Exception
                                    GrenzwerteVorhanden = False
                                End Try

                                cmd.Parameters.Clear()
                                cmd.Parameters.AddWithValue("@MessstellenID", rsMsp.Item("lfdNr"))
                                cmd.Parameters.AddWithValue("@Einheit", strEinheit)
                                ' A point without measurements in its unit, or without limits,
                                ' gets no state image and does not count toward its site.
                                cmd.CommandText = "SELECT COUNT(*) FROM Messwerte WHERE MessstellenID = @MessstellenID AND Einheit = @Einheit"
                                Dim rsMsw As SqlCeResultSet = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                                rsMsw.ReadFirst()
                                ImMax = rsMsw.Item(0)
                                rsMsw.Close()
                                If ImMax > 0 Then
                                    Dim dDate As DateTime

                                    If GrenzwerteVorhanden Then

                                        ' This is set once any point of the site has both limits
                                        ' and measurements, so a site with only unjudged points
                                        ' gets no state image or tooltip.
                                        bPunktBewertet = True

                                        'Max-Datum holen
                                        cmd.CommandText = "SELECT MAX(Datum) FROM Messwerte WHERE MessstellenID = @MessstellenID AND Einheit = @Einheit"
                                        ' Only the newest date is judged: its MAX is read first,
                                        ' then the rows at exactly that date are fetched and the
                                        ' first of them is used.
                                        rsMsw = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                                        rsMsw.ReadFirst()
                                        dDate = DirectCast(rsMsw.Item(0), DateTime)
                                        rsMsw.Close()

                                        cmd.CommandText = "SELECT * FROM Messwerte WHERE MessstellenID = @MessstellenID AND Einheit = @Einheit AND Datum = @Date"
                                        cmd.Parameters.Add("@Date", dDate)

                                        rsMsw = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                                        Try
                                            rsMsw.ReadFirst()
                                            ' The RMS setting chooses the effective value,
                                            ' otherwise the peak value is used. A missing row or a
                                            ' value that will not convert gives 0, which lands in
                                            ' the lowest state whenever AB is above 0.
                                            If My.Settings.RMS Then
                                                d = rsMsw.Item("Effektivwert")
                                            Else
                                                d = rsMsw.Item("Spitzenwert")
                                            End If

                                        Catch ex As Exception
                                            d = 0
                                        End Try

                                        rsMsw.Close()
                                        cmd.Parameters.Clear()

                                        ' The first true case wins. And binds tighter than Or, so
                                        ' case two reads d < BC Or (CD = 0 And BC = 0). With AB
                                        ' 2.8, BC 7.1 and CD 18, a value of 5 gives 0, 10 gives 1
                                        ' and 20 gives 2. With only AB set, every value gives 0.
                                        ' If no case holds, the node's state image stays at its
                                        ' default.
                                        Select Case True
                                            Case d < AB
                                                n3.StateImageIndex = 0
                                            Case AB <= d And (d < BC Or CD = 0 And BC = 0)
                                                n3.StateImageIndex = 0
                                            Case BC <= d And (d < CD Or CD = 0)
                                                n3.StateImageIndex = 1
                                            Case CD <= d And CD <> 0
                                                n3.StateImageIndex = 2
                                        End Select

                                        ' The site keeps the highest index among its points, so a
                                        ' single point in alarm marks the whole site with 2.
                                        If n3.StateImageIndex > GrenzwertÜberschritten Then
                                            GrenzwertÜberschritten = n3.StateImageIndex
                                        End If

                                    End If

                                End If


                            Loop While rsMsp.Read
                            rsMsp.Close()

                        End If

                        ' The same index picks both the site's state image and its tooltip text.
                        If bPunktBewertet Then
                            '0 - Neue Maschine
                            '1 - Begrenzter Weiterbetrieb
                            '2 - Risiko Maschinenschaden
                            n1.StateImageIndex = GrenzwertÜberschritten
                            Select Case GrenzwertÜberschritten
                                Case 0
                                    n1.ToolTipText = My.Resources.strNeueMaschine

                                Case 1
                                    n1.ToolTipText = My.Resources.strBegrenzterWeiterbetrieb
                                Case 2
                                    n1.ToolTipText = My.Resources.strRisikoMaschinenschaden
                            End Select

                        End If

                    Loop While rs.Read
                    rs.Close()
                    cmd.Parameters.Clear()
                End If

                n = tvMain.Nodes.Add(My.Resources.strMesspunkte)
                n.Tag = My.Resources.strMesspunkte
                ' The points root lists every point regardless of site, ordered by ID.
                cmd.CommandText = "SELECT COUNT(*) FROM Messtellen"
                rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                rs.ReadFirst()
                I = rs.Item(0)
                rs.Close()
                If I > 0 Then
                    cmd.CommandText = "SELECT * FROM Messtellen ORDER BY ID"
                    rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable)
                    rs.ReadFirst()
                    Do
                        n1 = n.Nodes.Add(rs.Item("ID"))
                        n1.ForeColor = Color.Black
                        n1.ToolTipText = ""

                        Try
                            Dim intMessOrtID As Integer

                            ' A DBNull MessOrtID cannot be converted to Integer and throws. This
                            ' is how points not assigned to a site are found, and they are shown
                            ' in dark blue with an explanatory tooltip.
                            intMessOrtID = rs.Item("MessOrtID")
                        Catch ex As Exception
                            n1.ForeColor = Color.DarkBlue
                            n1.ToolTipText = My.Resources.strNewOrUnassignedVMID
                        End Try


                        n1.Tag = CInt(enNodeType.Messstelle) & "-" & rs.Item("lfdNr")
                    Loop While rs.Read

                    rs.Close()
                End If
            Finally
                ' The command is disposed in Finally so that an error in any branch still releases
                ' it before the outer handler closes the connection.
                If Not cmd Is Nothing Then cmd.Dispose()
            End Try
            CE.Close()
        Catch ex As Exception
            ' On any database error the partly built tree is kept and the saved expansion is not
            ' restored.
            CE.Close()
            ' The tree stays as far as it was built, the user is told and redrawing resumes.
            tvMain.EndUpdate()
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Expansion is restored only after the full rebuild: the roots from the settings, then
        ' every node below each root from that root's string.
        RestoreMainNodes()

        ' Matching is by node text alone, so after a rename or reorder a node takes the state of
        ' whatever saved node had the same text.
        For Each nn As TreeNode In tvMain.Nodes.Item(0).Nodes
            ExpandTreenodes(nn, strGeräteStack)
        Next

        For Each nn As TreeNode In tvMain.Nodes.Item(1).Nodes
            ExpandTreenodes(nn, strProjekteStack)
        Next

        For Each nn As TreeNode In tvMain.Nodes.Item(2).Nodes
            ExpandTreenodes(nn, strMessorteStack)
        Next

        For Each nn As TreeNode In tvMain.Nodes.Item(3).Nodes
            ExpandTreenodes(nn, strMesspunkteStack)
        Next


        tvMain.EndUpdate()


    End Sub


#Region "Save & Restore the Treeviewsettings"
    ''' <summary>
    ''' Stores whether each of the four roots is open in My.Settings. On the first call the roots do
    ''' not exist yet, and the handler leaves the previous settings untouched.
    ''' </summary>
    Private Sub SaveMainNodes()
        Try
            My.Settings.DeviceNode = tvMain.Nodes(0).IsExpanded
            My.Settings.ProjectNode = tvMain.Nodes(1).IsExpanded
            My.Settings.SiteNode = tvMain.Nodes(2).IsExpanded
            My.Settings.PointNode = tvMain.Nodes(3).IsExpanded
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expects all four roots to exist, which holds after a full rebuild, the only point where it
    ''' is called.
    ''' </summary>
    Private Sub RestoreMainNodes()
        If My.Settings.DeviceNode Then
            tvMain.Nodes(0).Expand()
        End If
        If My.Settings.ProjectNode Then
            tvMain.Nodes(1).Expand()
        End If
        If My.Settings.SiteNode Then
            tvMain.Nodes(2).Expand()
        End If
        If My.Settings.PointNode Then
            tvMain.Nodes(3).Expand()
        End If
    End Sub

    ''' <summary>
    ''' Appends one line per node (its text, a tab, then 1 when expanded or 0 when collapsed) for tn
    ''' and every node below it, parents before children. The string is passed ByRef so the
    ''' recursive calls add to the caller's string.
    ''' </summary>
    Private Sub SaveTreenodes(ByVal tn As TreeNode, ByRef oldtreenodes As String)


        If tn.IsExpanded Then
            oldtreenodes &= tn.Text & vbTab & "1" & vbNewLine
        Else
            oldtreenodes &= tn.Text & vbTab & "0" & vbNewLine
        End If

        For Each t As TreeNode In tn.Nodes
            If t.IsExpanded Then
                oldtreenodes &= t.Text & vbTab & "1" & vbNewLine
            Else
                oldtreenodes &= t.Text & vbTab & "0" & vbNewLine
            End If
            ' The recursion on grandchildren writes each of them together with their own
            ' descendants, so every level is covered without writing any node twice.
            For Each tt As TreeNode In t.Nodes
                SaveTreenodes(tt, oldtreenodes)
            Next
        Next


    End Sub

    ''' <summary>
    ''' Expands tn if the first saved line with the same text says 1, then repeats this for every
    ''' child, scanning the whole string once per node.
    ''' </summary>
    Private Sub ExpandTreenodes(ByVal tn As TreeNode, ByRef oldtreenodes As String)

        ' Split receives vbNewLine where a Char is expected, so it splits on the carriage return
        ' only, and each later line still begins with a line feed.
        Dim AllLines() As String = oldtreenodes.Split(vbNewLine)
        For Each zeile As String In AllLines

            Dim words() As String = zeile.Split(vbTab)
            Try


                ' Only the first matching line counts: Exit For stops after it whether it says 1
                ' or 0, so among several nodes with the same text, the first one saved decides for
                ' all of them.
                If words(0).TrimStart(ControlChars.Lf) = tn.Text Then
                    If words(1) = "1" Then
                        tn.Expand()

                    End If

                    Exit For
                End If
            Catch ex As Exception
                ' A matching line without a tab, such as the empty last line when tn.Text is
                ' empty, throws on words(1) and ends the scan for this node.
                Exit For
            End Try

        Next
        'Rekursion
        For Each t As TreeNode In tn.Nodes

            ExpandTreenodes(t, oldtreenodes)

        Next

    End Sub


#End Region

#Region "Functions to detect the limits"
    ''' <summary>
    ''' Copies the three limits into AB, BC and CD and reports whether any of them is set. Because
    ''' the parameters are Double, conversion happens at the call, so a DBNull column throws in the
    ''' caller rather than here.
    ''' </summary>
    Private Function GetLimits(ByRef AB As Double, ByRef BC As Double, ByRef CD As Double, ByVal GrenzwertOK As Double, ByVal GrenzwertWarnung As Double, ByVal Grenzwertalarm As Double) As Boolean
        Try
            AB = GrenzwertOK
        Catch ex As Exception
            AB = 0
        End Try
        Try
            BC = GrenzwertWarnung
        Catch ex As Exception
            BC = 0
        End Try
        Try
            CD = Grenzwertalarm
        Catch ex As Exception
            CD = 0
        End Try

        ' Limits count as present unless all three are 0: 0, 0, 0 gives False, while 2.8, 0, 0
        ' gives True, and that point is then judged against AB alone.
        If AB = 0 And BC = 0 And CD = 0 Then Return False


        Return True

    End Function

    ''' <summary>
    ''' Maps the point's Messmodus to the unit text stored in the measurement rows: modes 0 and 1
    ''' give mm/s, 2 to 4 give m/s^2, 5 gives mm and 6 gives 1/min.
    ''' </summary>
    Private Function GetUnitAsString(ByVal Messmodus As Integer) As String

        Select Case Messmodus
            Case 0
                Return ("mm/s")
            Case 1
                Return ("mm/s")
            Case 2
                Return ("m/s^2")
            Case 3
                Return ("m/s^2")
            Case 4
                Return ("m/s^2")
            Case 5
                Return ("mm")
            Case 6
                Return ("1/min")
            Case 7
                Return ("")
            ' Mode 7 and any unknown mode give the empty string, and the measurement query then
            ' compares Einheit with that.
            Case Else
                Return ("")
        End Select

    End Function

#End Region

#End Region

End Class

' Holds the event handlers of the main form that edit one measurement location (Messort) record
' and save every change straight to the database. Text boxes, combo boxes and check boxes bound to
' MessorteBindingSource call Messortupdate when they lose focus or when Enter is pressed.
' Messortupdate pushes the edit into the typed VM2XDataSet and writes it through
' TableAdapterManager. The name field and the speed and power fields are checked first by
' CheckMessortBezeichung and ValidateNundP, which use the shared error provider epMain to mark bad
' input. Further handlers jump from this page to a project or a measuring point, and handle
' binding and grid data errors.
Imports VM2x_Measurement_Management.My.Resources
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Events Form 1 - Projects"

    ''' <summary>
    ''' Validating and TextChanged both rerun the uniqueness check, so the error icon updates on
    ''' every keystroke. Both skip the check while bClosing is set.
    ''' </summary>
    Private Sub txtMessstellenbezeichnung_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtMessstellenbezeichnung.Validating

        'Nach dem Laden des Formulars können Events auftreten - abfangen
        If (bClosing) Then Exit Sub

        ' The result is discarded and e.Cancel is never set, so a duplicate name only shows the
        ' icon here. Only the Focus call inside the check pulls the caret back.
        CheckMessortBezeichung(sender)

    End Sub

    Private Sub txtMessstellenbezeichnung_TextChanged(sender As Object, e As System.EventArgs) Handles txtMessstellenbezeichnung.TextChanged

        'Nach dem Laden des Formulars können Events auftreten - abfangen
        If (bClosing) Then Exit Sub

        CheckMessortBezeichung(sender)

    End Sub

    ''' <summary>
    ''' The record is written only when the name passes the check. A rejected name stays in the box,
    ''' selected so it can be typed over, and is not saved by this handler.
    ''' </summary>
    Private Sub BezeichnungTextBox_Leave(sender As Object, e As System.EventArgs) Handles txtMessstellenbezeichnung.Leave
        sender.BackColor = myOriginalBackcolor 'Hintergrund wieder normalisieren
        Dim strMessage As String
        Try
            If CheckMessortBezeichung(sender) Then
                Messortupdate()
            Else
                'Texmarkierung, damit überschrieben werden kann
                txtMessstellenbezeichnung.SelectAll()
            End If

        Catch ex As Exception
            ' Each handler in this region builds the same message: the general error text, the
            ' handler's name, the exception text and the support hint. The box is titled with the
            ' assembly name. Most errors caught here come from the database write in
            ' Messortupdate.
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "BezeichnungTextBox_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BezeichnungTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMessstellenbezeichnung.KeyUp

        Try
            ' Enter runs the same check and save as Leave. SelectNextControl then moves forward
            ' among tab-stop controls, including nested containers, and does not wrap past the
            ' last control.
            If e.KeyCode = Keys.Enter Then
                If CheckMessortBezeichung(sender) Then
                    Messortupdate()
                    Me.SelectNextControl(txtMessstellenbezeichnung, True, True, True, False)
                Else
                    'Texmarkierung, damit überschrieben werden kann
                    txtMessstellenbezeichnung.SelectAll()
                End If

            End If

        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "BezeichnungTextBox_KeyUp" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Prüft die Eindeutigkeit der Messortbezeichnung
    Private Function CheckMessortBezeichung(txtbox As TextBox) As Boolean
        'Keine leere Bezeichnung
        If txtbox.Text = "" Then
            ' An empty name fails at once with the uniqueness message. The icon is switched to the
            ' error image before SetError, so the mark appears as an error.
            epMain.Icon = My.Resources.eventlogError
            epMain.SetError(txtbox, My.Resources.strEindeutigeMessortbezeichung)
            ' Focus returns the caret to the box. When the check runs from Leave, this pulls focus
            ' back to the name field.
            txtbox.Focus()
            Return False
        End If

        'Eindeutige Bezeichnung
        Dim iMessortNr As Integer = MessorteTableAdapter.GetAnzahlByBezeichnung(txtbox.Text)

        ' GetAnzahlByBezeichnung counts the rows that already carry this name, and 0 means the
        ' name is free. The error is cleared only if one is showing, which also restores the info
        ' icon.
        If iMessortNr = 0 Then
            If epMain.GetError(txtbox) <> "" Then
                epMain.SetError(txtbox, "")
                epMain.Icon = My.Resources.Annotate_info
            End If
            Return True
        Else
            ' A count above zero may just be the current record's own unchanged name. The row
            ' number owning the name is compared with the current record's number shown in
            ' TextboxMesstellenlfdNr. For example, if the current record is 7 and the name belongs
            ' to row 7, the name is accepted. If it belongs to row 4, it is a clash.
            iMessortNr = MessorteTableAdapter.GetMessortNrByBezeichnung(txtbox.Text)
            If iMessortNr <> Me.TextboxMesstellenlfdNr.Text Then
                epMain.Icon = My.Resources.eventlogError
                epMain.SetError(txtbox, My.Resources.strEindeutigeMessortbezeichung)
                txtbox.Focus()
                Return False
            Else
                ' The name belongs to the current record, so the error and icon are reset without
                ' first asking whether an error was shown.
                epMain.Icon = My.Resources.Annotate_info
                epMain.SetError(txtbox, "")
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Combo boxes and check boxes are not validated here. Leaving them writes the whole dataset
    ''' through Messortupdate, whether or not anything changed.
    ''' </summary>
    Private Sub cbxMessorte_ProjektNr_Leave(sender As Object, e As System.EventArgs) Handles cbxMessorte_ProjektNr.Leave
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "cbxMessorte_ProjektNr_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Text fields reset the highlight background stored in myOriginalBackcolor before saving, so
    ''' the field looks normal again even if the write fails.
    ''' </summary>
    Private Sub KennzeichnungTextBox_Leave(sender As Object, e As System.EventArgs) Handles KennzeichnungTextBox.Leave
        Try
            sender.BackColor = myOriginalBackcolor 'Hintergrund wieder normalisieren
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "KennzeichnungTextBox_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KennzeichnungTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KennzeichnungTextBox.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                Messortupdate()
                Me.SelectNextControl(KennzeichnungTextBox, True, True, True, False)
            End If
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "KennzeichnungTextBox_KeyUp" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cbxMaschinenart_Leave(sender As Object, e As System.EventArgs) Handles cbxMaschinenart.Leave
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "cbxMaschinenart_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cbxAntriebsart_Leave(sender As Object, e As System.EventArgs) Handles cbxAntriebsart.Leave
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "cbxAntriebsart_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cbxAntriebskonfiguration_Leave(sender As Object, e As System.EventArgs) Handles cbxAntriebskonfiguration.Leave
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "cbxAntriebskonfiguration_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' TextChanged and Validating only refresh the error mark, and the result of ValidateNundP is
    ''' ignored. Nothing is saved until the box is left or Enter is pressed.
    ''' </summary>
    Private Sub NenndrehzahlTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles NenndrehzahlTextBox.TextChanged

        Dim Textbox As TextBox

        Textbox = sender 'Contrtol konvertieren

        ' When the box is cleared, ValidateNundP writes "-" into it. That raises TextChanged a
        ' second time, and this time "-" is accepted.
        ValidateNundP(Textbox)

    End Sub

    Private Sub NenndrehzahlTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles NenndrehzahlTextBox.Validating

        Dim Textbox As TextBox

        Textbox = sender 'Contrtol konvertieren

        ValidateNundP(Textbox)

    End Sub

    ''' <summary>
    ''' Only a valid value is saved and has its background reset. An invalid value keeps its error
    ''' mark and background and is not written by this handler.
    ''' </summary>
    Private Sub NenndrehzahlTextBox_Leave(sender As Object, e As System.EventArgs) Handles NenndrehzahlTextBox.Leave

        Dim Textbox As TextBox

        Textbox = sender 'Contrtol konvertieren

        If ValidateNundP(Textbox) Then
            sender.BackColor = myOriginalBackcolor 'Hintergrund wieder normalisieren
            Messortupdate()
        End If

    End Sub

    ''' <summary>
    ''' Uses the same rules as the speed field: whole, non-negative numbers or the "-" placeholder.
    ''' </summary>
    Private Sub NennleistungTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles NennleistungTextBox.TextChanged

        Dim Textbox As TextBox

        Textbox = sender 'Contrtol konvertieren

        ValidateNundP(Textbox)

    End Sub

    Private Sub NennleistungTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles NennleistungTextBox.Validating

        Dim Textbox As TextBox

        Textbox = sender 'Contrtol konvertieren

        ValidateNundP(Textbox)

    End Sub

    Private Sub NennleistungTextBox_Leave(sender As Object, e As System.EventArgs) Handles NennleistungTextBox.Leave

        Dim Textbox As TextBox

        Textbox = sender 'Contrtol konvertieren

        If ValidateNundP(Textbox) Then
            'Änderungen in die Datenbank schreiben
            sender.BackColor = myOriginalBackcolor 'Hintergrund wieder normalisieren
            Messortupdate()
        End If

    End Sub

    ''' <summary>
    ''' Returns True for "-" or for non-negative whole-number text within Integer range, and False
    ''' otherwise. While bClosing is set, Exit Function returns the default False, so the Leave
    ''' handlers do not save.
    ''' </summary>
    Private Function ValidateNundP(Textbox As TextBox) As Boolean

        'Nach dem Laden des Formulars können Events auftreten - abfangen
        If (bClosing) Then Exit Function

        ' An empty box becomes "-", which acts as a placeholder that counts as valid. This lets
        ' the field hold "no value" instead of failing the numeric test.
        If Textbox.Text = "" Then 'Kein leerer Wert
            Textbox.Text = "-"
        End If

        If Textbox.Text = "-" Then
            epMain.SetError(Textbox, "")
            Return True
        End If

        ' Both separators are refused whatever the culture. "15,5" and "15.5" are rejected here
        ' before IsNumeric gets a chance to read them as decimals.
        If Textbox.Text.Contains(".") Or Textbox.Text.Contains(",") Then 'Kein Punkt oder Komma, nur ganze Zahlen
            epMain.SetError(Textbox, My.Resources.strOnlyInteger)
            ' The icon sits 1 pixel to the right of the box. The text is selected so the next
            ' keystroke replaces it.
            epMain.SetIconPadding(Textbox, 1)
            Textbox.SelectAll()
            Return False
        End If

        ' A number past the Integer range is refused too, so that CInt below cannot overflow.
        If Not IsNumeric(Textbox.Text) OrElse Math.Abs(CDbl(Textbox.Text)) > Integer.MaxValue Then
            epMain.SetError(Textbox, My.Resources.strOnlyInteger)
            epMain.SetIconPadding(Textbox, 1)
            Textbox.SelectAll()
            Return False
        End If

        ' "-3" passes the numeric and range tests, but CInt gives -3 and it is refused here. Every
        ' failure uses the same strOnlyInteger message.
        If CInt(Textbox.Text) < 0 Then
            epMain.SetError(Textbox, My.Resources.strOnlyInteger)
            epMain.SetIconPadding(Textbox, 1)
            Textbox.SelectAll()
            Return False
        End If

        ' For example, "1500" gets this far, clears any earlier mark and returns True.
        epMain.SetError(Textbox, "")
        Return True

    End Function

    ''' <summary>
    ''' Enter saves directly without calling ValidateNundP. The check on this field runs only
    ''' through TextChanged and Validating.
    ''' </summary>
    Private Sub NenndrehzahlTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NenndrehzahlTextBox.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                Messortupdate()
                Me.SelectNextControl(NenndrehzahlTextBox, True, True, True, False)
            End If
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "NenndrehzahlTextBox_KeyUp" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NennleistungTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NennleistungTextBox.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                Messortupdate()
                Me.SelectNextControl(NennleistungTextBox, True, True, True, False)
            End If
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "NennleistungTextBox_KeyUp" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The caption reflects the current state: checked shows the elastic text, unchecked the rigid
    ''' text. Only the caption changes here, and the bound value is written when the box is left.
    ''' </summary>
    Private Sub AufstellungCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles AufstellungCheckBox.CheckedChanged
        If AufstellungCheckBox.Checked = True Then
            AufstellungCheckBox.Text = "(" & My.Resources.strEleastisch & ")"
        Else
            AufstellungCheckBox.Text = "(" & My.Resources.strStarr & ")"
        End If
    End Sub

    Private Sub WellenkupplungCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles WellenkupplungCheckBox.CheckedChanged
        If WellenkupplungCheckBox.Checked = True Then
            WellenkupplungCheckBox.Text = "(" & My.Resources.strEleastisch & ")"
        Else
            WellenkupplungCheckBox.Text = "(" & My.Resources.strStarr & ")"
        End If
    End Sub
    ''' <summary>
    ''' Leaving either check box writes the dataset, which stores the state shown by the caption.
    ''' </summary>
    Private Sub AufstellungCheckBox_Leave(sender As Object, e As System.EventArgs) Handles AufstellungCheckBox.Leave
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "AufstellungCheckBox_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WellenkupplungCheckBox_Leave(sender As Object, e As System.EventArgs) Handles WellenkupplungCheckBox.Leave
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "WellenkupplungCheckBox_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same reset-and-save pattern as the other text fields. Enter in FunktionTextBox
    ''' below also saves and moves on.
    ''' </summary>
    Private Sub FunktionTextBox_Leave(sender As Object, e As System.EventArgs) Handles FunktionTextBox.Leave
        Try
            sender.BackColor = myOriginalBackcolor 'Hintergrund wieder normalisieren
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "FunktionTextBox_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FunktionTextBox_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles FunktionTextBox.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                Messortupdate()
                Me.SelectNextControl(FunktionTextBox, True, True, True, False)
            End If
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         " FunktionTextBox_KeyUp" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The description box txtMessstellenbeschreibung is handled under the Bemerkung name. Here the
    ''' background reset happens before the Try block.
    ''' </summary>
    Private Sub BemerkungTextBox_Leave(sender As Object, e As System.EventArgs) Handles txtMessstellenbeschreibung.Leave
        sender.BackColor = myOriginalBackcolor 'Hintergrund wieder normalisieren
        Try
            Messortupdate()
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "BemerkungTextBox_Leave" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BemerkungTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMessstellenbeschreibung.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                Messortupdate()
                Me.SelectNextControl(txtMessstellenbeschreibung, True, True, True, False)
            End If
        Catch ex As Exception
            Dim strMessage As String
            strMessage = My.Resources.strGeneralError & vbNewLine & _
                         "BemerkungTextBox_KeyUp" & vbNewLine & _
                         "Error message:" & vbNewLine & _
                         ex.Message & vbNewLine & My.Resources.strContactSupport

            MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The order matters. Validate pushes the focused control's value into its binding, and EndEdit
    ''' commits the pending edit into the DataRow. Only then does UpdateAll find the row changed and
    ''' send it to the database. Without EndEdit, the edit would still be open and not written.
    ''' </summary>
    Private Sub Messortupdate()
        'Zurück an den Datensatz im BindingSource schreiben
        Me.Validate()
        ' Exceptions from these calls are not caught here. Each caller's Try block shows them.
        Me.MessorteBindingSource.EndEdit()
        'Das Typed Dataset bei jeder Änderung aktualisieren.
        Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
    End Sub

    ''' <summary>
    ''' Because the handler exists, the grid does not show its default error dialog. Bad cell values
    ''' in dgvMessort_Messstellen are therefore dropped without a message.
    ''' </summary>
    Private Sub MesstellenDataGridView_DataError_1(sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvMessort_Messstellen.DataError

    End Sub

    ''' <summary>
    ''' Text that parses as an Integer is looked up in the ProjektID column of the projects binding.
    ''' </summary>
    Private Sub btnOpenProject_Click(sender As Object, e As System.EventArgs) Handles btnOpenProject.Click
        'Projekt suchen und öffnen

        ' Text that is no Integer finds no project, the same as a number without a project.
        If Integer.TryParse(ProjektNrTextBox.Text, Nothing) Then
            Dim ProjNumber As Integer = ProjektNrTextBox.Text
            ' Find returns -1 when no project has this ID. In that case, neither the tab nor the
            ' position changes.
            Dim i As Integer = Me.ProjekteBindingSource.Find("ProjektID", ProjNumber)
            If i <> -1 Then
                ' The projects tab is selected first, then the binding position moves to the found
                ' row, so the page opens on that project.
                tcMain.SelectedTab = tpProjects
                Me.ProjekteBindingSource.Position = i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only clicks in column index 2 open a measuring point. Cell 0 of the clicked row supplies the
    ''' lfdNr to look up.
    ''' </summary>
    Private Sub dgvMessort_Messstellen_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMessort_Messstellen.CellContentClick
        'Messstelle suchen und öffnen

        If e.ColumnIndex <> 2 Then Exit Sub

        Dim MesspointNumber As Integer = dgvMessort_Messstellen.Rows(e.RowIndex).Cells.Item(0).Value

        tcMain.SelectedTab = tpMesspunkte

        ' The measuring-point tab is shown first, then MesstellenBindingSource moves to the row
        ' whose lfdNr matches.
        Me.MesstellenBindingSource.Position = Me.MesstellenBindingSource.Find("lfdNr", MesspointNumber)

    End Sub

    ''' <summary>
    ''' Runs the same save sequence as Messortupdate when the tab is left, with a wait cursor during
    ''' the write. A failure shows only the raw exception message.
    ''' </summary>
    Private Sub tpMessort_Leave(sender As Object, e As System.EventArgs) Handles tpMessort.Leave
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Validate()
            Me.MessorteBindingSource.EndEdit()
            'Das Typed Dataset bei jeder Änderung aktualisieren.
            Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' These lines sit after the Try block, so the form is repainted and the cursor restored
        ' even when the save failed.
        Me.Refresh()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Binding errors of MessorteBindingSource end here and nothing is done with them.
    ''' </summary>
    Private Sub MessorteBindingSource_DataError(sender As Object, e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles MessorteBindingSource.DataError
    End Sub

    ''' <summary>
    ''' Shows the exception text and its Source to the user, without the support hint used elsewhere
    ''' in this form.
    ''' </summary>
    Private Sub MessorteMesstellenBindingSource_DataError(sender As Object, e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles MessorteMesstellenBindingSource.DataError
        Dim strMessage As String
        strMessage = My.Resources.strGeneralError & vbNewLine & _
                     "MessorteMesstellenBindingSource" & vbNewLine & _
                     "Error message:" & vbNewLine & _
                     e.Exception.Message & vbNewLine & _
                     e.Exception.Source
        MessageBox.Show(strMessage, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

End Class

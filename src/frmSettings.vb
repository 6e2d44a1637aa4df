' Edits company contact details, the logo path, the RMS/PEAK choice and three lookup tables, and
' writes them back when the apply button is clicked. Load copies My.Settings into the text boxes
' and fills the tables from the database. Apply copies the boxes back, commits pending grid edits,
' saves all tables, then refills the same tables in frmMain and restores its combo box selections.
' Cancel discards pending table edits before closing.
Imports System.ComponentModel

Public Class frmSettings
    ''' <summary>
    ''' One colour is shared by every company text box; this works because each Enter is followed by
    ''' a Leave before another box gets focus.
    ''' </summary>
    Dim myOriginalBackcolor As Color

    ''' <summary>
    ''' Shadows Form.Validate, so the Me.Validate call in the apply handler runs this version.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub frmSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        For Each ctl As Control In gbCompany.Controls
            ' Every control in gbCompany whose name contains "txt" must be a TextBox, or
            ' DirectCast throws InvalidCastException.
            If ctl.Name.Contains("txt") Then
                Dim tb As TextBox = DirectCast(ctl, TextBox)
                AddHandler tb.Enter, AddressOf txt_Enter
                AddHandler tb.Leave, AddressOf txt_Leave
            End If
        Next

        'Company
        txtFirma.Text = My.Settings.Firma
        txtStrasse.Text = My.Settings.Firmenstrasse
        txtPLZ.Text = My.Settings.FirmenPLZ
        txtOrt.Text = My.Settings.FirmenOrt
        txtLand.Text = My.Settings.FirmenLand
        txtTelefon.Text = My.Settings.FirmaTelefon
        txtFax.Text = My.Settings.FirmaFax
        txtWeb.Text = My.Settings.FirmaWeb
        txtEmail.Text = My.Settings.FirmaMail

        Try
            pbLogo.ImageLocation = My.Settings.FirmaLogo
        Catch ex As Exception
            'Error: User uses Win 8. Picturebox not dispayed.
        End Try

        'DIN/ISO
        Me.MaschinenartenTableAdapter.Fill(Me.VM2XDataSet.Maschinenarten)
        Me.AntriebsartenTableAdapter.Fill(Me.VM2XDataSet.Antriebsarten)
        Me.AntriebskonfigurationTableAdapter.Fill(Me.VM2XDataSet.Antriebskonfiguration)
        ShowNewRows(MaschinenartenBindingNavigator, AntriebsartenBindingNavigator, AntriebskonfigurationsBindingNavigator)

        'RMS/PEAK
        If My.Settings.RMS = True Then
            rbRMS.Checked = True
        Else
            rbPEAK.Checked = True
        End If

        'Help Provider
        hpSettings.HelpNamespace = My.Application.Info.DirectoryPath & My.Resources.strHelpFile

    End Sub

    Private Sub txt_Enter(sender As Object, e As EventArgs)
        ' sender is typed Object, so BackColor is resolved by late binding at run time.
        myOriginalBackcolor = sender.BackColor
        sender.BackColor = Color.Khaki
    End Sub

    Private Sub txt_Leave(sender As Object, e As EventArgs)
        sender.BackColor = myOriginalBackcolor
    End Sub

    Private Sub txtWeb_DoubleClick(sender As Object, e As EventArgs) Handles txtWeb.DoubleClick
        Try
            ' An empty box is skipped; any other text is handed to the shell to open.
            If Not txtWeb.Text = "" Then
                System.Diagnostics.Process.Start(txtWeb.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pbLogo_Click(sender As Object, e As EventArgs) Handles pbLogo.Click
        ofdLogo.ShowDialog()
    End Sub

    Private Sub ofdLogo_FileOk(sender As Object, e As CancelEventArgs) Handles ofdLogo.FileOk
        ' The logo setting is assigned as soon as a file is picked, and the cancel handler does
        ' not reset it.
        pbLogo.ImageLocation = ofdLogo.FileName
        My.Settings.FirmaLogo = ofdLogo.FileName
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' CancelEdit drops only the edit in progress on the current row; rows already committed
        ' stay in the dataset.
        Me.MaschinenartenBindingSource.CancelEdit()
        Me.AntriebsartenBindingSource.CancelEdit()
        Me.AntriebskonfigurationBindingSource.CancelEdit()

        Close()
    End Sub

    Private Sub btnÜbernehmen_Click(sender As Object, e As EventArgs) Handles btnÜbernehmen.Click
        My.Settings.Firma = txtFirma.Text
        My.Settings.Firmenstrasse = txtStrasse.Text
        My.Settings.FirmenPLZ = txtPLZ.Text
        My.Settings.FirmenOrt = txtOrt.Text
        My.Settings.FirmenLand = txtLand.Text
        My.Settings.FirmaTelefon = txtTelefon.Text
        My.Settings.FirmaFax = txtFax.Text
        My.Settings.FirmaWeb = txtWeb.Text
        My.Settings.FirmaMail = txtEmail.Text

        'Store current combobox selection in frmMain
        Dim maschinenarten As Integer = 0
        Dim antriebsarten As Integer = 0
        Dim antriebskonfigurationen As Integer = 0

        ' Selections are saved by position before the tables are refilled, because refilling
        ' clears the rows behind the combo boxes. They are restored by position, not by ID, so
        ' added or deleted rows can shift which entry is chosen; a position past the end of the
        ' refilled list becomes its last entry.
        If frmMain.tcMain.SelectedIndex = 2 Then
            maschinenarten = frmMain.cbxMaschinenart.SelectedIndex
            antriebsarten = frmMain.cbxAntriebsart.SelectedIndex
            antriebskonfigurationen = frmMain.cbxAntriebskonfiguration.SelectedIndex
        End If

        'DIN ISO
        'End Edit
        Me.Validate()
        Me.MaschinenartenBindingSource.EndEdit()
        Me.AntriebsartenBindingSource.EndEdit()
        Me.AntriebskonfigurationBindingSource.EndEdit()

        'Update Database
        Me.TableAdapterManager.UpdateAll(Me.VM2XDataSet)

        'Update Tables in frmMain
        frmMain.AntriebsartenTableAdapter.Fill(frmMain.VM2XDataSet.Antriebsarten)
        frmMain.MaschinenartenTableAdapter.Fill(frmMain.VM2XDataSet.Maschinenarten)
        frmMain.AntriebskonfigurationTableAdapter.Fill(frmMain.VM2XDataSet.Antriebskonfiguration)

        'Set cbx to old selections after DB update
        If frmMain.tcMain.SelectedIndex = 2 Then
            ' If a list refills empty, Count - 1 is -1 and the combo box is left with no
            ' selection; a saved -1 also stays -1.
            frmMain.cbxMaschinenart.SelectedIndex = Math.Min(maschinenarten, frmMain.cbxMaschinenart.Items.Count - 1)
            frmMain.cbxAntriebsart.SelectedIndex = Math.Min(antriebsarten, frmMain.cbxAntriebsart.Items.Count - 1)
            frmMain.cbxAntriebskonfiguration.SelectedIndex = Math.Min(antriebskonfigurationen, frmMain.cbxAntriebskonfiguration.Items.Count - 1)
        End If

        'RMS/PEAK
        My.Settings.RMS = rbRMS.Checked

        'Update commaboxes and trackbars for RMS/PEAK usage in case of change
        frmMain.Colorit(False)
        Close()
    End Sub
End Class

''' <summary>
''' Checks the key typed into mtxtSWKey against the device and serial number the caller sets in
''' strDevice and intSerialnumber. It then stores that key, or an empty one when the check fails,
''' through frmMain's table adapter, reloads and saves the device table, and closes.
''' </summary>
Public NotInheritable Class frmSWKey
    Public strDevice As String
    Public intSerialnumber As Integer

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The integer serial number is passed to a String parameter, so it arrives as its decimal
        ' text.
        If CheckLicence(intSerialnumber, mtxtSWKey.Text, strDevice) = True Then
            frmMain.GeräteTableAdapter.UpdateLicenceKey(mtxtSWKey.Text, strDevice, intSerialnumber)
            MessageBox.Show(My.Resources.strRightKey, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(My.Resources.strInvalidKey, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            frmMain.GeräteTableAdapter.UpdateLicenceKey("", strDevice, intSerialnumber)
        End If
        frmMain.GeräteTableAdapter.Fill(frmMain.VM2XDataSet.Geräte)
        frmMain.GeräteBindingSource.EndEdit()
        frmMain.TableAdapterManager.UpdateAll(frmMain.VM2XDataSet)
        frmMain.Refresh()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

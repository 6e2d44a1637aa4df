Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Public Class frmAbout

    Private Sub About_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim ApplicationTitle As String
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' Initialize all of the text displayed on the About Box.
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        LabelVersion.Text = "Version: " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString

        Me.BackgroundImage = My.Resources.BlaueLinien
        Me.BackgroundImageLayout = ImageLayout.Tile

        'If MITEZA version then set image and MITEZA specific text
        If True = My.Settings.MITEZAVersion Then
            lblFirma.Text = My.Resources.strMITEZA
            ' Images(1) is the MITEZA logo and Images(0) the PELSANOR one, by the key order set
            ' in the designer; reordering the ImageList swaps the logos.
            pbPELSANOR.Image = ilCompanies.Images(1)
            llPELSANOR.Text = "MITEZA Instruments"
        Else
            lblFirma.Text = My.Resources.strBelvora
            pbPELSANOR.Image = ilCompanies.Images(0)
            llPELSANOR.Text = "www.PELSANOR.de"
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub


    ''' <summary>
    ''' Opens the same site as the logo click for the active edition, then closes the dialog; keep
    ''' both handlers in step with the edition test in About_Load. Without a web browser Process.Start
    ''' throws; both show the program's notice instead, as the support request does.
    ''' </summary>
    Private Sub llPELSANOR_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llPELSANOR.LinkClicked
        Try
            If True = My.Settings.MITEZAVersion Then
                Process.Start(My.Resources.strInternetMITEZA)
            Else
                Process.Start(My.Resources.strInternet)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Close()
    End Sub

    Private Sub pbPELSANOR_MouseClick(sender As Object, e As MouseEventArgs) Handles pbPELSANOR.MouseClick
        Try
            If True = My.Settings.MITEZAVersion Then
                Process.Start(My.Resources.strInternetMITEZA)
            Else
                Process.Start(My.Resources.strInternet)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.strNoCompatibleProgram, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Close()
    End Sub
End Class

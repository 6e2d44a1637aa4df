<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.pbPELSANOR = New System.Windows.Forms.PictureBox()
        Me.tlpAbout = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpInfos = New System.Windows.Forms.TableLayoutPanel()
        Me.lblFirma = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.llPELSANOR = New System.Windows.Forms.LinkLabel()
        Me.ilCompanies = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.pbPELSANOR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpAbout.SuspendLayout()
        Me.tlpInfos.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.Name = "btnOK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'pbPELSANOR
        '
        Me.pbPELSANOR.BackColor = System.Drawing.Color.Transparent
        Me.pbPELSANOR.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.pbPELSANOR, "pbPELSANOR")
        Me.pbPELSANOR.Name = "pbPELSANOR"
        Me.pbPELSANOR.TabStop = False
        '
        'tlpAbout
        '
        Me.tlpAbout.BackgroundImage = My.Resources.Resources.BlaueLinien
        resources.ApplyResources(Me.tlpAbout, "tlpAbout")
        Me.tlpAbout.Controls.Add(Me.pbPELSANOR, 0, 0)
        Me.tlpAbout.Controls.Add(Me.btnOK, 1, 1)
        Me.tlpAbout.Controls.Add(Me.tlpInfos, 1, 0)
        Me.tlpAbout.Controls.Add(Me.llPELSANOR, 0, 1)
        Me.tlpAbout.Name = "tlpAbout"
        '
        'tlpInfos
        '
        Me.tlpInfos.BackgroundImage = My.Resources.Resources.BlaueLinien
        resources.ApplyResources(Me.tlpInfos, "tlpInfos")
        Me.tlpInfos.Controls.Add(Me.lblFirma, 0, 4)
        Me.tlpInfos.Controls.Add(Me.Label2, 0, 0)
        Me.tlpInfos.Controls.Add(Me.LabelCopyright, 0, 1)
        Me.tlpInfos.Controls.Add(Me.LabelVersion, 0, 2)
        Me.tlpInfos.Name = "tlpInfos"
        '
        'lblFirma
        '
        resources.ApplyResources(Me.lblFirma, "lblFirma")
        Me.lblFirma.BackColor = System.Drawing.Color.Transparent
        Me.lblFirma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFirma.Name = "lblFirma"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Name = "Label2"
        '
        'LabelCopyright
        '
        resources.ApplyResources(Me.LabelCopyright, "LabelCopyright")
        Me.LabelCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelCopyright.Name = "LabelCopyright"
        '
        'LabelVersion
        '
        resources.ApplyResources(Me.LabelVersion, "LabelVersion")
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelVersion.Name = "LabelVersion"
        '
        'llPELSANOR
        '
        resources.ApplyResources(Me.llPELSANOR, "llPELSANOR")
        Me.llPELSANOR.BackColor = System.Drawing.Color.Transparent
        Me.llPELSANOR.Name = "llPELSANOR"
        Me.llPELSANOR.TabStop = True
        '
        'ilCompanies
        '
        Me.ilCompanies.ImageStream = CType(resources.GetObject("ilCompanies.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilCompanies.TransparentColor = System.Drawing.Color.Black
        Me.ilCompanies.Images.SetKeyName(0, "pelsanor-logo-klein.png")
        Me.ilCompanies.Images.SetKeyName(1, "miteza-instruments-logo-klein.png")
        '
        'frmAbout
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        CType(Me.pbPELSANOR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpAbout.ResumeLayout(False)
        Me.tlpAbout.PerformLayout()
        Me.tlpInfos.ResumeLayout(False)
        Me.tlpInfos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents pbPELSANOR As System.Windows.Forms.PictureBox
    Friend WithEvents tlpAbout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpInfos As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents llPELSANOR As System.Windows.Forms.LinkLabel
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents ilCompanies As System.Windows.Forms.ImageList

End Class

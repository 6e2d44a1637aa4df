<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSWKey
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSWKey))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mtxtSWKey = New System.Windows.Forms.MaskedTextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.hpSWKey = New System.Windows.Forms.HelpProvider()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.hpSWKey.SetHelpKeyword(Me.Label1, resources.GetString("Label1.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me.Label1, CType(resources.GetObject("Label1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me.Label1, resources.GetString("Label1.HelpString"))
        Me.Label1.Name = "Label1"
        Me.hpSWKey.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'mtxtSWKey
        '
        resources.ApplyResources(Me.mtxtSWKey, "mtxtSWKey")
        Me.hpSWKey.SetHelpKeyword(Me.mtxtSWKey, resources.GetString("mtxtSWKey.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me.mtxtSWKey, CType(resources.GetObject("mtxtSWKey.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me.mtxtSWKey, resources.GetString("mtxtSWKey.HelpString"))
        Me.mtxtSWKey.Name = "mtxtSWKey"
        Me.hpSWKey.SetShowHelp(Me.mtxtSWKey, CType(resources.GetObject("mtxtSWKey.ShowHelp"), Boolean))
        '
        'lblInfo
        '
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.hpSWKey.SetHelpKeyword(Me.lblInfo, resources.GetString("lblInfo.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me.lblInfo, CType(resources.GetObject("lblInfo.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me.lblInfo, resources.GetString("lblInfo.HelpString"))
        Me.lblInfo.Name = "lblInfo"
        Me.hpSWKey.SetShowHelp(Me.lblInfo, CType(resources.GetObject("lblInfo.ShowHelp"), Boolean))
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.hpSWKey.SetHelpKeyword(Me.btnOK, resources.GetString("btnOK.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me.btnOK, CType(resources.GetObject("btnOK.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me.btnOK, resources.GetString("btnOK.HelpString"))
        Me.btnOK.Name = "btnOK"
        Me.hpSWKey.SetShowHelp(Me.btnOK, CType(resources.GetObject("btnOK.ShowHelp"), Boolean))
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.hpSWKey.SetHelpKeyword(Me.btnCancel, resources.GetString("btnCancel.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me.btnCancel, CType(resources.GetObject("btnCancel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me.btnCancel, resources.GetString("btnCancel.HelpString"))
        Me.btnCancel.Name = "btnCancel"
        Me.hpSWKey.SetShowHelp(Me.btnCancel, CType(resources.GetObject("btnCancel.ShowHelp"), Boolean))
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.hpSWKey.SetHelpKeyword(Me.PictureBox1, resources.GetString("PictureBox1.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me.PictureBox1, CType(resources.GetObject("PictureBox1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me.PictureBox1, resources.GetString("PictureBox1.HelpString"))
        Me.PictureBox1.Image = My.Resources.Resources.GetPermission_48x48
        Me.PictureBox1.Name = "PictureBox1"
        Me.hpSWKey.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp"), Boolean))
        Me.PictureBox1.TabStop = False
        '
        'hpSWKey
        '
        resources.ApplyResources(Me.hpSWKey, "hpSWKey")
        '
        'frmSWKey
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.mtxtSWKey)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.hpSWKey.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.hpSWKey.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hpSWKey.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSWKey"
        Me.hpSWKey.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mtxtSWKey As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents hpSWKey As System.Windows.Forms.HelpProvider
End Class

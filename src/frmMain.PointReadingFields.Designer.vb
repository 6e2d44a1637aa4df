Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtMessstellenbeschreibung As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenProject As System.Windows.Forms.Button
    Friend WithEvents ProjektNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tpMesspunkte As System.Windows.Forms.TabPage
    Friend WithEvents MessstellenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents MessstellenCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MessstellenDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MessstellenMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents MessstellenMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MessstellenPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MessstellenMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents MessstellenMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MessstellenSpeichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnDeleteMesstelle As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents scMesspunkte As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvMesstellen As System.Windows.Forms.DataGridView
    Friend WithEvents gbMesspunkteDetails As System.Windows.Forms.GroupBox
    Friend WithEvents btnToggleView As Button
    Friend WithEvents dtpEnde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZoneLimitAB As System.Windows.Forms.TextBox
    Friend WithEvents txtZoneLimitCD As System.Windows.Forms.TextBox
    Friend WithEvents txtZoneLimitBC As System.Windows.Forms.TextBox
    Friend WithEvents gbMeasuringPointDINISO As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMIMOSA As System.Windows.Forms.TextBox
    Friend WithEvents BewegungsrichtungCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAchslage As System.Windows.Forms.ComboBox
    Friend WithEvents txtWinkellage As System.Windows.Forms.TextBox
    Friend WithEvents txtMesspunktNr As System.Windows.Forms.TextBox

    Friend WithEvents BauteilTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MessOrtIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDPart2 As System.Windows.Forms.TextBox
    Friend WithEvents BemerkungenTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MessmodusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDPart1 As System.Windows.Forms.TextBox
    Friend WithEvents LfdNrTextBox1 As System.Windows.Forms.TextBox

    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dgvMessstellen_Messwerte As System.Windows.Forms.DataGridView
    Friend WithEvents MesswerteChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents tpMesswerte As System.Windows.Forms.TabPage
    Friend WithEvents MesswerteBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents MesswerteCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MesswerteDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel10 As System.Windows.Forms.ToolStripLabel
End Class

' Part of the main form class, holding designer-declared grid columns, menu items and a toolbar
' combo box, plus an SQL Server Compact connection field and a date field. It hides the inherited
' Validate with a version that passes the form itself to ValidateActiveControl and returns its
' result.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe

''' <summary>
''' Die Mehode stellt den Benutzeroberfläche der Messsoftware und des MDB Konfigurationstools dar
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Initialisierung"
    Private components As System.ComponentModel.IContainer

    Private myOriginalBackcolor As System.Drawing.Color

#End Region
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Manual As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Firmware As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CreateAVirtualVMiDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssingMeasurementToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tscbxVirtualVMiD As System.Windows.Forms.ToolStripComboBox

#Region "Variablen"
    Dim dCalibrationDate As Date


    Dim ceconn As SqlCeConnection
#End Region

    ''' <summary>
    ''' Shadows hides Form.Validate instead of overriding it, so this version runs only when the
    ''' call is made through a frmMain reference. A call made through a Form or ContainerControl
    ''' reference still runs the base Validate.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

End Class

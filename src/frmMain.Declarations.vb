' Holds the main form's shared state: the serial port name (default "COM1"), device identity
' fields, and Boolean flags that all start False. The constructor builds the designer controls,
' and Dispose releases designer components.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlServerCe
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Declarations"

    'Wird vom Windows Form-Designer benötigt.

    Dim strComPort As String = "COM1"

    ''' <summary>
    ''' Device name, serial number and firmware text start empty or zero until other form code fills
    ''' them.
    ''' </summary>
    Dim strDevice As String = ""
    Dim intSerialnumber As Integer = 0
    Dim strFWVersion As String = ""

    Dim bClosing As Boolean = False
    Dim bMesstellenSet As Boolean = False

    Dim bMessortÄndern As Boolean = False
    Dim bDoNotFill As Boolean = False
    Dim bMessmodusändern As Boolean = False
    Dim bMessprojektändern As Boolean = False
    Dim bMessortaktualisieren As Boolean = False
    Dim bMesspunktändern As Boolean = False

    Dim bNotFillTreeview As Boolean = False

    Private LastComPortUpdate As String = ""
    Private LastFirmwareUpdate As String = ""


#End Region

    ''' <summary>
    ''' InitializeComponent must run before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not from the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub


End Class

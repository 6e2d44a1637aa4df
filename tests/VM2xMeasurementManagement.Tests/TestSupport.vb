Imports System.Data.SqlServerCe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: DisposeForms>

''' <summary>
''' After every test of the assembly: disposes the forms a test left open and the program's default form instances
''' (My.Forms), so that no form is left to the finalizer when the test domain unloads (a form finalized then may throw
''' on the finalizer thread, and the runner ends before its summary).
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public NotInheritable Class DisposeFormsAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(ByVal methodUnderTest As Reflection.MethodInfo)
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            frm.Dispose()
        Next
        Dim forms As Object = GetType(frmMain).Assembly.GetType("VM2x_Measurement_Management.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        For Each field In forms.GetType().GetFields()
            CType(field.GetValue(forms), Form)?.Dispose()
            field.SetValue(forms, Nothing)
        Next
    End Sub
End Class

''' <summary>
''' Makes a new database file from the program's schema script and points the program's connection string at it.
''' </summary>
Public Module TestDatabase
    Public Function Create() As String
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "vm2x-test-" & Guid.NewGuid().ToString("N") & ".sdf")
        Dim strConnection As String = "Data Source=" & strFile
        File.WriteAllBytes(strFile, {})
        Using cn As New SqlCeConnection(strConnection)
            cn.Open()
            Using cmd As New SqlCeCommand With {.Connection = cn, .CommandText = File.ReadAllText(Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), "Resources", "Database", "VM2X.sql"))}
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Global.VM2x_Measurement_Management.My.MySettings.Default.VM2XConnectionString = strConnection
        Return strConnection
    End Function

    Public Function Scalar(ByVal strSql As String) As Object
        Using cn As New SqlCeConnection(Global.VM2x_Measurement_Management.My.MySettings.Default.VM2XConnectionString)
            cn.Open()
            Using cmd As New SqlCeCommand With {.Connection = cn, .CommandText = strSql}
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module

''' <summary>
''' Answers the message boxes that the program shows while it lives: records each text and closes the box with Answer.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents tmrClose As New Timer With {.Interval = 100, .Enabled = True}

    Private Sub tmrClose_Tick(sender As Object, e As EventArgs) Handles tmrClose.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If frm.GetType().Name = "MessageBoxForm" Then
                Texts.Add(CStr(frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)))
                frm.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrClose.Dispose()
    End Sub
End Class

Public Module Program
    ''' <summary>Calls a private member of a form of the program, as its own event handlers do.</summary>
    Public Function CallPrivate(ByVal target As Object, ByVal strName As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(strName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>Opens the main window on a new database, as the program starts.</summary>
    Public Function StartMainForm(Optional ByVal bNewDatabase As Boolean = True) As frmMain
        If bNewDatabase Then TestDatabase.Create()
        Dim frm As frmMain = Global.VM2x_Measurement_Management.My.MyProject.Forms.frmMain
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Opens the main window on a new database and creates the demo data set, as its menu item does.</summary>
    Public Function StartWithDemoData() As frmMain
        Dim frm As frmMain = StartMainForm()
        CallPrivate(frm, "tsmiCreateRecordSample_Click", Nothing, EventArgs.Empty)
        Return frm
    End Function
End Module

Imports System.Data.SqlServerCe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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
            Using cmd As New SqlCeCommand With {.Connection = cn, .CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "Database", "VM2X.sql"))}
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

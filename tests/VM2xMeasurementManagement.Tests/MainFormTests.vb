Public Class MainFormTests
    <Fact>
    Public Sub StartSeedsTheLookupTablesAndBuildsTheTree()
        Using boxes As New MessageBoxes, frm As frmMain = StartMainForm()
            Assert.Equal(9, frm.VM2XDataSet.Messmodi.Count)
            Assert.Equal(6, frm.VM2XDataSet.Maschinenarten.Count)
            Assert.Equal(5, frm.VM2XDataSet.Achslagen.Count)
            Assert.Equal(4, frm.tvMain.Nodes.Count)
            Assert.Empty(boxes.Texts)
        End Using
    End Sub
End Class

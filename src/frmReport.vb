Imports Microsoft.Reporting.WinForms

Public Class frmReport

    ''' <summary>
    ''' This dataset is kept at form level so that the subreport handler can use the tables loaded
    ''' in Load.
    ''' </summary>
    Private dsVM2X As New VM2XDataSet

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The event fires once for each subreport instance, and every time it hands over the same
        ' full tables from dsVM2X.
        AddHandler rvMainReport.LocalReport.SubreportProcessing, AddressOf LocalReport_SubreportProcessing

        ' All tables are filled here because the subreports read them from dsVM2X. A table left
        ' unfilled would reach its subreport empty.
        Dim sMesso As New VM2XDataSetTableAdapters.MessorteTableAdapter()
        sMesso.Fill(dsVM2X.Messorte)
        Dim sMstelle As New VM2XDataSetTableAdapters.MesstellenTableAdapter
        sMstelle.Fill(dsVM2X.Messtellen)
        Dim sMaschA As New VM2XDataSetTableAdapters.MaschinenartenTableAdapter
        sMaschA.Fill(dsVM2X.Maschinenarten)
        Dim sAntrieb As New VM2XDataSetTableAdapters.AntriebskonfigurationTableAdapter
        sAntrieb.Fill(dsVM2X.Antriebskonfiguration)
        Dim sAntriebart As New VM2XDataSetTableAdapters.AntriebsartenTableAdapter
        sAntriebart.Fill(dsVM2X.Antriebsarten)
        Dim sModus As New VM2XDataSetTableAdapters.MessmodiTableAdapter
        sModus.Fill(dsVM2X.Messmodi)
        Dim sAchs As New VM2XDataSetTableAdapters.AchslagenTableAdapter
        sAchs.Fill(dsVM2X.Achslagen)
        Dim sMesswerte As New VM2XDataSetTableAdapters.MesswerteTableAdapter
        sMesswerte.Fill(dsVM2X.Messwerte)
        Dim sProjekt As New VM2XDataSetTableAdapters.ProjekteTableAdapter
        sProjekt.Fill(dsVM2X.Projekte)


    End Sub

    Private Sub LocalReport_SubreportProcessing(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.SubreportProcessingEventArgs)
        Dim X As Integer

        For X = 0 To e.DataSourceNames.Count - 1     'Loop through Names of datasource…………
            ' Select Case True runs only the first case whose text occurs in the name, so the
            ' order of the cases decides which table a name gets. Names that match no case get no
            ' source.
            Select Case True
                Case e.DataSourceNames.Item(X).Contains("Messorte")
                    ' Each source is registered under this fixed name, not the name the subreport
                    ' asked for, so the subreport's dataset must carry exactly this name to bind.
                    Dim sMesso As New ReportDataSource("Messorte")
                    sMesso.Value = dsVM2X.Messorte
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sMesso)
                Case e.DataSourceNames.Item(X).Contains("Messtellen")
                    Dim sMstelle As New ReportDataSource("Messtellen")
                    sMstelle.Value = dsVM2X.Messtellen
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sMstelle)
                Case e.DataSourceNames.Item(X).Contains("Maschinenarten")
                    Dim sMaschA As New ReportDataSource("Maschinenarten")
                    sMaschA.Value = dsVM2X.Maschinenarten
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sMaschA)
                Case e.DataSourceNames.Item(X).Contains("Antriebskonfiguration")
                    Dim sAntrieb As New ReportDataSource("Antriebskonfiguration")
                    sAntrieb.Value = dsVM2X.Antriebskonfiguration
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sAntrieb)
                Case e.DataSourceNames.Item(X).Contains("Antriebsart")
                    Dim sAntriebart As New ReportDataSource("Antriebsart")
                    sAntriebart.Value = dsVM2X.Antriebsarten
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sAntriebart)
                Case e.DataSourceNames.Item(X).Contains("Messmodus")
                    Dim sModus As New ReportDataSource("Messmodus")
                    sModus.Value = dsVM2X.Messmodi
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sModus)
                Case e.DataSourceNames.Item(X).Contains("Achslage")
                    Dim sAchs As New ReportDataSource("Achslage")
                    sAchs.Value = dsVM2X.Achslagen
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sAchs)
                Case e.DataSourceNames.Item(X).Contains("Messwerte")
                    Dim sMesswerte As New ReportDataSource("Messwerte")
                    sMesswerte.Value = dsVM2X.Messwerte
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sMesswerte)
                Case e.DataSourceNames.Item(X).Contains("Projekte")
                    Dim sProjekt As New ReportDataSource("Projekte")
                    sProjekt.Value = dsVM2X.Projekte
                    ' Add Data Source Into Sub Report by Using (e.DataSources).Add method 
                    e.DataSources.Add(sProjekt)
            End Select
        Next
    End Sub

    Private Sub frmReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Brings the export window back to the front once the preview has closed.
        frmExport.BringToFront()
        Me.Dispose()
        GC.Collect()
    End Sub

End Class

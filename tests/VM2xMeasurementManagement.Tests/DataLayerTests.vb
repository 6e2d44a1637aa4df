Imports VM2x_Measurement_Management.VM2XDataSetTableAdapters

Public Class DataLayerTests
    <Fact>
    Public Sub DeviceIsAddedUpdatedAndItsLicenceStored()
        TestDatabase.Create()
        Dim ta As New GeräteTableAdapter
        Assert.Equal(0, ta.DeviceInDB("VM25", 123456))
        ta.AddDevice("VM25", "001.002", 123456, "/dev/ttyUSB0", #3/1/2013#)
        Assert.Equal(1, ta.DeviceInDB("VM25", 123456))
        ta.UpdateComPortAndCalDate("/dev/ttyUSB1", #4/1/2014#, "001.003", "VM25", 123456)
        ta.UpdateLicenceKey("0011-2233-4455-6677", "VM25", 123456)
        Assert.Equal("0011-2233-4455-6677", CStr(ta.GetDeviceLicence("VM25", 123456)))

        Dim ds As New VM2XDataSet
        ta.Fill(ds.Geräte)
        Assert.Equal(#4/1/2014#, CDate(ds.Geräte(0)("CalDate")))
        Assert.Equal("/dev/ttyUSB1", ds.Geräte(0)("COM"))
        ta.Delete(CInt(ds.Geräte(0)(0)))
        Assert.Equal(0, ta.DeviceInDB("VM25", 123456))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAnEditedRow()
        TestDatabase.Create()
        Dim manager As New TableAdapterManager With {.ProjekteTableAdapter = New ProjekteTableAdapter}
        Dim ds As New VM2XDataSet
        manager.ProjekteTableAdapter.Insert("P1", "", "", "", "", "", "", "", "", "", "", "", "", "", False)
        manager.ProjekteTableAdapter.Fill(ds.Projekte)
        ds.Projekte(0).Beschreibung = "edited"
        manager.UpdateAll(ds)
        Assert.Equal("edited", TestDatabase.Scalar("SELECT Beschreibung FROM Projekte"))
    End Sub
End Class

' Stand-in for the DataService web site. App_Data/Cars.xml takes the place of the Cars database.
<WebService(Namespace:="http://McService.org/")> _
Public Class VehicleCustomersService
    Inherits WebService

    Private ReadOnly Property carsFile() As String
        Get
            Return Server.MapPath("~/App_Data/Cars.xml")
        End Get
    End Property

    'returns the saved vehicles and customers, unchanged
    <WebMethod()> _
    Public Function getCarsDataSet() As CarsDataSet1
        Dim carsDataSet As New CarsDataSet1()

        If IO.File.Exists(carsFile) Then
            carsDataSet.ReadXml(carsFile)
            carsDataSet.AcceptChanges()
        End If
        Return carsDataSet
    End Function

    'applies the added, changed and deleted rows it is sent, and stores the result
    <WebMethod()> _
    Public Sub saveCarsDataset(ByVal carsDataSet As CarsDataSet1)
        carsDataSet.AcceptChanges()
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(carsFile))
        carsDataSet.WriteXml(carsFile)
    End Sub

End Class

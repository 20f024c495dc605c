''' <summary>
''' Shared fixtures for the tests: a dataset preloaded with two cars, and a check that a Cars table
''' still holds those two cars. The check samples a few of their values and is used after copies and
''' serialization round trips.
''' </summary>
Module SampleCars
    Function DataSetWithTwoCars() As SofiaCarRentalDataSet
        Dim ds As New SofiaCarRentalDataSet()
        ds.Cars.AddCarsRow(1, "CA1234", "Opel", "Astra", 2009, 2, 1, 0, 1, 1, 0, 1, 1, 42.69, 23.32, "opel.jpg", 4.5D, 12)
        ds.Cars.AddCarsRow(2, "CB5678", "Skoda", "Fabia", 2011, 3, 0, 1, 1, 0, 1, 0, 0, 42.15, 24.75, "skoda.jpg", 3.75D, 8)
        Return ds
    End Function

    Sub AssertHoldsTheTwoCars(ByVal cars As SofiaCarRentalDataSet.CarsDataTable)
        Assert.Equal(2, cars.Count)
        Assert.Equal("Opel", cars(0).Make)
        Assert.Equal(4.5D, cars(0).Rating)
        Assert.Equal("Fabia", cars(1).Model)
        Assert.Equal(42.15, cars(1).Latitude)
    End Sub
End Module

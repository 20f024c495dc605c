''' <summary>
''' Builds a typed rental dataset holding two cars and prints each car's make, model, year and
''' rating. It then writes the dataset with its inline schema to an XML file in the temp folder,
''' reads that file into a fresh dataset and reports how many cars came back.
''' </summary>
Module Program
    Sub Main()
        Dim rental As New SofiaCarRentalDataSet()
        rental.Cars.AddCarsRow(1, "CA1234", "Opel", "Astra", 2009, 2, 1, 0, 1, 1, 0, 1, 1, 42.69, 23.32, "opel.jpg", 4.5D, 12)
        rental.Cars.AddCarsRow(2, "CB5678", "Skoda", "Fabia", 2011, 3, 0, 1, 1, 0, 1, 0, 0, 42.15, 24.75, "skoda.jpg", 3.75D, 8)

        For Each car As SofiaCarRentalDataSet.CarsRow In rental.Cars
            Console.WriteLine("{0} {1} ({2}), rating {3}", car.Make, car.Model, car.CarYear, car.Rating)
        Next

        Dim file As String = Path.Combine(Path.GetTempPath(), "SofiaCarRental.xml")
        rental.WriteXml(file, XmlWriteMode.WriteSchema)

        Dim readBack As New SofiaCarRentalDataSet()
        readBack.ReadXml(file)
        Console.WriteLine("{0} cars read back from {1}", readBack.Cars.Count, file)
    End Sub
End Module

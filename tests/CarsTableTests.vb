''' <summary>
''' Tests pin the shape and behaviour of the typed Cars table inside SofiaCarRentalDataSet: its
''' name, namespace, column order and types, the typed accessors and null helpers, adding and
''' removing rows, change events, and typed Clone and Copy. Each test builds its own dataset, either
''' new or from DataSetWithTwoCars, so no state is shared between tests.
''' </summary>
Public Class CarsTableTests
    <Fact>
    Public Sub NewDataSetHoldsTheCarsTableWithItsTypedColumns()
        Dim ds As New SofiaCarRentalDataSet()
        Assert.Equal("SofiaCarRentalDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/SofiaCarRentalDataSet.xsd", ds.Namespace)
        ' Assert.Single fails unless the dataset holds exactly one table, so a second table in the
        ' schema would break this test.
        Assert.Same(ds.Tables("Cars"), Assert.Single(ds.Tables.Cast(Of DataTable)()))
        Assert.Same(ds.Tables("Cars"), ds.Cars)
        ' The two arrays are parallel, so position i of names pairs with position i of types. Both
        ' follow the column order, which is also the argument order of AddCarsRow.
        Dim names() As String = {"CarID", "TagNumber", "Make", "Model", "CarYear", "CategoryID", "Mp3Player", "DVDPlayer", "AirConditioner", "ABS", "ESR", "Navigation", "Available", "Latitude", "Longitude", "ImageFileName", "Rating", "NumberOfRatings"}
        Dim types() As Type = {GetType(Integer), GetType(String), GetType(String), GetType(String), GetType(Short), GetType(Integer), GetType(Short), GetType(Short), GetType(Short), GetType(Short), GetType(Short), GetType(Short), GetType(Short), GetType(Double), GetType(Double), GetType(String), GetType(Decimal), GetType(Integer)}
        Assert.Equal(names, ds.Cars.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
        Assert.Equal(types, ds.Cars.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType))
        For Each column As DataColumn In ds.Cars.Columns
            ' Reflection checks that every column has a property named after the column plus
            ' "Column" that returns the same DataColumn instance, so Make resolves to MakeColumn.
            Assert.Same(column, ds.Cars.GetType().GetProperty(column.ColumnName & "Column").GetValue(ds.Cars))
            ' String columns carry a MaxLength of 536870910, and every other column keeps -1.
            Assert.Equal(If(column.DataType Is GetType(String), 536870910, -1), column.MaxLength)
        Next
    End Sub

    <Fact>
    Public Sub RemovingTheCarsTableLeavesNoCarsProperty()
        Dim ds As New SofiaCarRentalDataSet()
        ds.Tables.Remove("Cars")
        ' Once the table is removed, Cars returns Nothing rather than a stale table, so the
        ' property follows the Tables collection.
        Assert.Null(ds.Cars)
    End Sub

    <Fact>
    Public Sub AddedCarsReadBackThroughTheTypedMembers()
        Dim ds As New SofiaCarRentalDataSet()
        Dim car = ds.Cars.AddCarsRow(7, "CA1234", "Opel", "Astra", 2009, 2, 1, 0, 1, 1, 0, 1, 1, 42.69, 23.32, "opel.jpg", 4.5D, 12)
        ' The S suffix makes a literal a Short. CarYear and the seven flag columns come back as
        ' Short even though AddCarsRow was given plain integers, so the expected values must use
        ' that type for Equal(Of Object) to pass.
        Assert.Equal(Of Object)({7, "CA1234", "Opel", "Astra", 2009S, 2, 1S, 0S, 1S, 1S, 0S, 1S, 1S, 42.69, 23.32, "opel.jpg", 4.5D, 12},
                     {car.CarID, car.TagNumber, car.Make, car.Model, car.CarYear, car.CategoryID, car.Mp3Player, car.DVDPlayer, car.AirConditioner, car.ABS, car.ESR, car.Navigation, car.Available, car.Latitude, car.Longitude, car.ImageFileName, car.Rating, car.NumberOfRatings})

        ' NewCarsRow makes a row with the table's schema that joins the table only when it is
        ' passed to AddCarsRow below.
        Dim other = ds.Cars.NewCarsRow()
        other.CarID = 8 : other.TagNumber = "CB5678" : other.Make = "Skoda" : other.Model = "Fabia"
        ' The flag columns take any Short value, here 1 through 7, not only 0 and 1.
        other.CarYear = 2011 : other.CategoryID = 3 : other.Mp3Player = 1 : other.DVDPlayer = 2
        other.AirConditioner = 3 : other.ABS = 4 : other.ESR = 5 : other.Navigation = 6 : other.Available = 7
        other.Latitude = 42.15 : other.Longitude = 24.75 : other.ImageFileName = "skoda.jpg" : other.Rating = 3.75D : other.NumberOfRatings = 9
        ds.Cars.AddCarsRow(other)
        ' ItemArray lists values in column order, so this shows that each typed setter wrote to
        ' its own column.
        Assert.Equal(Of Object)({8, "CB5678", "Skoda", "Fabia", 2011S, 3, 1S, 2S, 3S, 4S, 5S, 6S, 7S, 42.15, 24.75, "skoda.jpg", 3.75D, 9}, other.ItemArray)

        Assert.Equal(2, ds.Cars.Count)
        ' Rows keep insertion order, so the row added second sits at index 1.
        Assert.Same(other, ds.Cars(1))
        Dim makes As New List(Of String)
        For Each row As SofiaCarRentalDataSet.CarsRow In ds.Cars
            makes.Add(row.Make)
        Next
        Assert.Equal({"Opel", "Skoda"}, makes)
    End Sub

    <Fact>
    Public Sub EmptyColumnsAreReportedAndRefuseTheirTypedValue()
        Dim car = DataSetWithTwoCars().Cars(0)
        For Each column As DataColumn In car.Table.Columns
            Dim name = column.ColumnName
            ' For each column, the row exposes IsXNull and SetXNull methods, found here by name
            ' through reflection. A freshly added row reports none of its columns as null.
            Assert.False(CBool(car.GetType().GetMethod("Is" & name & "Null").Invoke(car, Nothing)))
            car.GetType().GetMethod("Set" & name & "Null").Invoke(car, Nothing)
            Assert.True(car.IsNull(column))
            Assert.True(CBool(car.GetType().GetMethod("Is" & name & "Null").Invoke(car, Nothing)))
            ' Reading the typed property of a null column throws. Reflection wraps that error in
            ' TargetInvocationException, so the StrongTypingException and its message naming the
            ' column and the table are on the inner exception.
            Dim thrown = Assert.Throws(Of Reflection.TargetInvocationException)(Function() car.GetType().GetProperty(name).GetValue(car))
            Dim refused = Assert.IsType(Of StrongTypingException)(thrown.InnerException)
            Assert.Equal("The value for column '" & name & "' in table 'Cars' is DBNull.", refused.Message)
        Next
    End Sub

    <Fact>
    Public Sub RemoveCarsRowTakesOutOnlyThatCar()
        Dim ds = DataSetWithTwoCars()
        Dim skoda = ds.Cars(1)
        ' RemoveCarsRow takes the row out of the table entirely instead of marking it deleted, so
        ' the row ends up Detached and only the other car stays.
        ds.Cars.RemoveCarsRow(skoda)
        Assert.Equal("Opel", Assert.Single(ds.Cars).Make)
        Assert.Equal(DataRowState.Detached, skoda.RowState)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim ds As New SofiaCarRentalDataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of SofiaCarRentalDataSet.CarsRow)
        ' record builds one handler per event. Each handler logs the event name with e.Action and
        ' keeps e.Row, so the order of events and the row they carry can be checked afterwards.
        Dim record = Function(name As String) New SofiaCarRentalDataSet.CarsRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(ds.Cars, sender)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler ds.Cars.CarsRowChanging, record("Changing")
        AddHandler ds.Cars.CarsRowChanged, record("Changed")
        AddHandler ds.Cars.CarsRowDeleting, record("Deleting")
        AddHandler ds.Cars.CarsRowDeleted, record("Deleted")

        Dim car = ds.Cars.AddCarsRow(1, "CA1234", "Opel", "Astra", 2009, 2, 1, 0, 1, 1, 0, 1, 1, 42.69, 23.32, "opel.jpg", 4.5D, 12)
        car.Rating = 5D
        car.Delete()

        ' Each operation raises its Changing or Deleting event before the matching Changed or
        ' Deleted event. AddCarsRow gives Add, the Rating assignment gives Change, and Delete
        ' gives Delete.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(row) Assert.Same(car, row))
    End Sub

    <Fact>
    Public Sub ClonesAreTypedAndCopiesHoldTheCars()
        Dim ds = DataSetWithTwoCars()
        ' The mode is set before cloning so the test can show that Clone carries it over to the
        ' new dataset.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies only the schema. The clone is typed and empty, its typed members point at
        ' its own table and columns, and it still accepts new rows.
        Dim clone = Assert.IsType(Of SofiaCarRentalDataSet)(ds.Clone())
        Assert.Equal(0, clone.Cars.Count)
        Assert.Same(clone.Tables("Cars"), clone.Cars)
        Assert.Same(clone.Cars.Columns("Make"), clone.Cars.MakeColumn)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        clone.Cars.AddCarsRow(3, "E0001", "Lada", "Niva", 1990, 1, 0, 0, 0, 0, 0, 0, 1, 1.0, 2.0, "lada.jpg", 2D, 1)
        Assert.Equal("Lada", clone.Cars(0).Make)

        ' Unlike Clone, Copy brings the rows along.
        AssertHoldsTheTwoCars(Assert.IsType(Of SofiaCarRentalDataSet)(ds.Copy()).Cars)

        ' The same split holds for a single table: CarsDataTable.Clone keeps the typed column
        ' properties, and Copy also keeps the rows.
        Dim tableClone = Assert.IsType(Of SofiaCarRentalDataSet.CarsDataTable)(ds.Cars.Clone())
        Assert.Same(tableClone.Columns("Rating"), tableClone.RatingColumn)
        AssertHoldsTheTwoCars(Assert.IsType(Of SofiaCarRentalDataSet.CarsDataTable)(ds.Cars.Copy()))
    End Sub
End Class

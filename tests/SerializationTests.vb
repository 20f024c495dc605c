''' <summary>
''' Round-trips the typed dataset and its Cars table through WriteXml and ReadXml, XmlSerializer and
''' BinaryFormatter, and checks each result with AssertHoldsTheTwoCars. Two private helpers
''' serialize and then deserialize in memory. The tests vary RemotingFormat and
''' SchemaSerializationMode, and one test exercises the static schema providers.
''' </summary>
Public Class SerializationTests
    <Fact>
    Public Sub WriteXmlWithSchemaReadsBackIntoANewDataSet()
        Dim xml As New StringWriter()
        DataSetWithTwoCars().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New SofiaCarRentalDataSet()
        ' ReadXml fills the Cars table that the new instance already has, and the typed accessor
        ' then returns that table.
        back.ReadXml(New StringReader(xml.ToString()))
        AssertHoldsTheTwoCars(back.Cars)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripsTheDataSet(ByVal mode As SchemaSerializationMode)
        Dim ds = DataSetWithTwoCars()
        ds.SchemaSerializationMode = mode
        Dim back = CType(XmlRoundTrip(ds), SofiaCarRentalDataSet)
        ' After deserialization, the typed Cars property must point at the table actually held in
        ' Tables, in both schema modes.
        Assert.Same(back.Tables("Cars"), back.Cars)
        AssertHoldsTheTwoCars(back.Cars)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsACarsTableAlone()
        ' Copy gives a table that belongs to no dataset, so the table is serialized on its own.
        Dim cars = DataSetWithTwoCars().Cars.Copy()
        AssertHoldsTheTwoCars(CType(XmlRoundTrip(cars), SofiaCarRentalDataSet.CarsDataTable))
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheDataSetSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        Assert.NotNull(SofiaCarRentalDataSet.GetTypedDataSetSchema(schemas))
        ' The namespace picks out the dataset's own schema. Calling the provider a second time
        ' must not add it again, as the last assertion shows.
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/SofiaCarRentalDataSet.xsd").Count)
        Dim tableType = SofiaCarRentalDataSet.CarsDataTable.GetTypedTableSchema(schemas)
        ' The table provider returns a type whose fixed tableTypeName attribute names the typed
        ' table class.
        Assert.Equal("CarsDataTable", tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
        SofiaCarRentalDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/SofiaCarRentalDataSet.xsd").Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterRoundTripsTheDataSet(ByVal format As SerializationFormat, ByVal mode As SchemaSerializationMode)
        Dim ds = DataSetWithTwoCars()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim back = Assert.IsType(Of SofiaCarRentalDataSet)(FormatterRoundTrip(ds))
        Assert.Same(back.Tables("Cars"), back.Cars)
        AssertHoldsTheTwoCars(back.Cars)
    End Sub

    <Fact>
    Public Sub FormatterRoundTripsACarsTableAlone()
        ' Serialized straight out of its dataset, the table still comes back as a typed
        ' CarsDataTable with its column properties bound.
        Dim back = Assert.IsType(Of SofiaCarRentalDataSet.CarsDataTable)(FormatterRoundTrip(DataSetWithTwoCars().Cars))
        Assert.Same(back.Columns("Make"), back.MakeColumn)
        AssertHoldsTheTwoCars(back)
    End Sub

    Private Shared Function XmlRoundTrip(ByVal value As Object) As Object
        Dim serializer As New XmlSerializer(value.GetType())
        Dim xml As New StringWriter()
        serializer.Serialize(xml, value)
        Return serializer.Deserialize(New StringReader(xml.ToString()))
    End Function

    Private Shared Function FormatterRoundTrip(ByVal value As Object) As Object
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' Rewind the stream so Deserialize reads from the start of the bytes just written.
        stream.Position = 0
        Return formatter.Deserialize(stream)
    End Function
End Class

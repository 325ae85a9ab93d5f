Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

''' <summary>XML save and load, XmlSerializer, clone and copy, and ISerializable.</summary>
Public Class SerializationTests

    ''' <summary>The typed members of a data set that came back from somewhere still read Filled()'s data.</summary>
    Private Shared Sub AssertTypedData(ds As PerModel)
        ' Shared check for any copy of Filled: Mehmet at -2, the leave and Zeynep at -1, and both
        ' relations still resolving to Mehmet.
        Assert.Equal("Mehmet", ds.PERSONEL.FindByPERID(-2).PERADI)
        ' The TimeSpan column must come back as a TimeSpan for the typed getter to return it.
        Assert.Equal(New TimeSpan(8, 30, 0), ds.PERIZIN.FindByPERIZINID(-1).PERIZINBASSAAT)
        Assert.Equal({"Mehmet"}, ds.PERIZIN(0).GetPERSONELRows().Select(Function(p) p.PERADI))
        Assert.Equal({"Mehmet"}, ds.PERYAKINLIK.FindByPERYAKID(-1).GetPERSONELRows().Select(Function(p) p.PERADI))
        ' A new personnel gets -3, so the automatic numbering carries on past the restored rows.
        Assert.Equal(-3, AddPersonel(ds, "Elif").PERID)
    End Sub

    <Fact>
    Public Sub XmlWrittenWithSchemaReadsBackTyped()
        Dim text As New StringWriter()
        ' WriteSchema puts the inline schema, named after the data set, ahead of the rows.
        Filled().WriteXml(text, Data.XmlWriteMode.WriteSchema)
        Assert.Contains("<xs:schema id=""PerModel""", text.ToString())
        Dim back As New PerModel()
        back.ReadXml(New StringReader(text.ToString()))
        AssertTypedData(back)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsDataSetAndTable()
        Dim serializer As New XmlSerializer(GetType(PerModel))
        Dim text As New StringWriter()
        ' XmlSerializer takes the whole data set, and the deserialised object must again be a
        ' PerModel with its rows.
        serializer.Serialize(text, Filled())
        AssertTypedData(CType(serializer.Deserialize(New StringReader(text.ToString())), PerModel))

        ' A typed table on its own, outside any data set, must also survive XmlSerializer.
        Dim leaves As New PerModel.PERIZINDataTable()
        AddLeaveTo(leaves)
        Dim tableSerializer As New XmlSerializer(GetType(PerModel.PERIZINDataTable))
        Dim tableText As New StringWriter()
        tableSerializer.Serialize(tableText, leaves)
        Dim table = CType(tableSerializer.Deserialize(New StringReader(tableText.ToString())), PerModel.PERIZINDataTable)
        Assert.Equal(New TimeSpan(8, 30, 0), table.FindByPERIZINID(-1).PERIZINBASSAAT)
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheSchemaOnce()
        Dim schemaSet As New XmlSchemaSet()
        ' The returned type's sequence holds an any particle as its first item rather than
        ' spelling out the tables.
        Dim type = PerModel.GetTypedDataSetSchema(schemaSet)
        Assert.IsType(Of XmlSchemaAny)(CType(type.Particle, XmlSchemaSequence).Items(0))
        ' Repeated calls from the data set and all three tables add the shared schema namespace
        ' once, so the set still holds one schema.
        PerModel.GetTypedDataSetSchema(schemaSet)
        PerModel.PERSONELDataTable.GetTypedTableSchema(schemaSet)
        PerModel.PERIZINDataTable.GetTypedTableSchema(schemaSet)
        Dim tableType = PerModel.PERYAKINLIKDataTable.GetTypedTableSchema(schemaSet)
        Assert.Equal(1, schemaSet.Count)
        Assert.True(schemaSet.Contains("http://tempuri.org/DataSet2.xsd"))
        ' Each table type ends with an attribute whose fixed value names the table type.
        Assert.Equal("PERYAKINLIKDataTable", tableType.Attributes.Cast(Of XmlSchemaAttribute).Last().FixedValue)
        ' Compile validates the collected schema and exposes its global elements, among them
        ' PerModel.
        schemaSet.Compile()
        Dim names = schemaSet.GlobalElements.Names.Cast(Of Xml.XmlQualifiedName).Select(Function(n) n.Name)
        Assert.Contains("PerModel", names)
    End Sub

    <Fact>
    Public Sub CloneAndCopyAreTyped()
        Dim ds = Filled()
        ' Copy keeps the typed class and its rows.
        Dim copy = CType(ds.Copy(), PerModel)
        AssertTypedData(copy)
        ' Clone keeps only the structure: it has no rows, but its relations work for rows added
        ' afterwards.
        Dim clone = CType(ds.Clone(), PerModel)
        Assert.Equal(0, clone.PERSONEL.Count)
        Dim elif = AddPersonel(clone, "Elif")
        Dim leave = AddLeave(clone, elif.PERID)
        Assert.Equal({"Elif"}, leave.GetPERSONELRows().Select(Function(p) p.PERADI))
        Assert.Same(leave, elif.PERIZINRow)

        ' Table-level Copy and Clone also return the typed table classes.
        Dim table = CType(ds.PERYAKINLIK.Copy(), PerModel.PERYAKINLIKDataTable)
        Assert.Equal("Zeynep", table.FindByPERYAKID(-1).PERYAKADI)
        Dim empty = CType(ds.PERIZIN.Clone(), PerModel.PERIZINDataTable)
        Assert.Equal(0, empty.Count)
        Assert.Equal("Izmir", AddLeaveTo(empty).PERIZINADRES)
    End Sub

    Private Shared Function AddLeaveTo(table As PerModel.PERIZINDataTable) As PerModel.PERIZINRow
        ' PERIZINPERID -1 needs no personnel here, because the table stands alone.
        Return table.AddPERIZINRow(-1, Day, 1, Day, New TimeSpan(8, 30, 0), Day, TimeSpan.Zero, "", "", "", "Izmir")
    End Function

    <Theory>
    <InlineData(Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(Data.SchemaSerializationMode.ExcludeSchema)>
    Public Sub ObjectDataRebuildsTheDataSet(mode As Data.SchemaSerializationMode)
        Dim ds = Filled()
        ' Both modes must rebuild the same typed data, whether or not the schema travels in the
        ' info.
        ds.SchemaSerializationMode = mode
        Dim info As New SerializationInfo(GetType(PerModel), New FormatterConverter())
        Dim context As New StreamingContext(StreamingContextStates.All)
        ds.GetObjectData(info, context)
        ' Activator with Instance and NonPublic binding reaches the constructor taking the
        ' SerializationInfo and StreamingContext.
        Dim back = CType(Activator.CreateInstance(GetType(PerModel), BindingFlags.Instance Or BindingFlags.NonPublic,
            Nothing, New Object() {info, context}, Nothing), PerModel)
        AssertTypedData(back)
    End Sub

End Class

''' <summary>
''' Uses xUnit to check that priroLorDataSet builds 44 typed tables, clones into an independent
''' typed copy, survives XmlSerializer round trips with and without a schema, and names itself and
''' its tables in GetSchema. WithAnswer gives a data set whose p180 holds one answer in an added
''' Respuesta column. RoundTrip passes a data set through an in-memory string.
''' </summary>
Public Class PriroLorDataSetTests

    ''' <summary>
    ''' A table counts as typed when its runtime class is nested in priroLorDataSet and is named
    ''' after the table plus DataTable; for example, table p180 must be a p180DataTable.
    ''' </summary>
    Private Shared Function IsTyped(table As DataTable) As Boolean
        Return table.GetType().DeclaringType Is GetType(priroLorDataSet) AndAlso table.GetType().Name = table.TableName & "DataTable"
    End Function

    Private Shared Function WithAnswer(answer As String) As priroLorDataSet
        Dim ds As New priroLorDataSet()
        ds.p180.Columns.Add("Respuesta", GetType(String))
        ds.p180.Rows.Add(answer)
        Return ds
    End Function

    Private Shared Function RoundTrip(ds As priroLorDataSet) As priroLorDataSet
        Dim serializer As New XmlSerializer(GetType(priroLorDataSet))
        Dim writer As New IO.StringWriter()
        serializer.Serialize(writer, ds)
        Return CType(serializer.Deserialize(New IO.StringReader(writer.ToString())), priroLorDataSet)
    End Function

    <Fact>
    Public Sub CreateHoldsTheFortyFourTypedTables()
        Dim ds As New priroLorDataSet()
        Assert.Equal(44, ds.Tables.Count)
        Assert.All(ds.Tables.Cast(Of DataTable)(), Sub(t) Assert.True(IsTyped(t), t.TableName))
        Assert.IsType(Of priroLorDataSet.P91DataTable)(ds.Tables("P91"))
        Assert.Same(ds.Tables("p175b"), ds.p175b)
        Assert.Same(ds.Tables("p180"), ds.p180)
        Assert.Same(ds.Tables("p185"), ds.p185)
        Assert.Same(ds.Tables("p175c"), ds.p175c)
        Assert.Equal("priroLorDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/priroLorDataSet.xsd", ds.Namespace)
    End Sub

    <Fact>
    Public Sub CloneIsATypedCopyWithItsOwnTables()
        Dim ds = WithAnswer("Si")
        ' Set before cloning so that the final assertion shows Clone carries the mode over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim copy = Assert.IsType(Of priroLorDataSet)(ds.Clone())
        Assert.NotSame(ds.p180, copy.p180)
        Assert.Same(copy.Tables("p180"), copy.p180)
        Assert.True(copy.p180.Columns.Contains("Respuesta"))
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
    End Sub

    <Fact>
    Public Sub RoundTripWithSchemaRefillsTheTypedTables()
        Dim ds = WithAnswer("Si")
        ' Giving the table a namespace means the lookup below must match both name and namespace
        ' to find the rebuilt table.
        ds.p180.Namespace = "urn:p180"
        Dim back = RoundTrip(ds)
        Assert.Equal(44, back.Tables.Count)
        Assert.Same(back.Tables("p180", "urn:p180"), back.p180)
        Assert.Equal("Si", back.p180.Rows(0)("Respuesta"))

        ds = WithAnswer("No")
        ' The included schema decides which tables come back, so dropping p39 leaves 43 tables,
        ' all still typed.
        ds.Tables.Remove("p39")
        back = RoundTrip(ds)
        Assert.Equal(43, back.Tables.Count)
        Assert.Null(back.Tables("p39"))
        Assert.All(back.Tables.Cast(Of DataTable)(), Sub(t) Assert.True(IsTyped(t), t.TableName))
    End Sub

    <Fact>
    Public Sub RoundTripWithoutSchemaFillsTheExistingTables()
        Dim ds = WithAnswer("Si")
        ' Without a schema, the reader fills the 44 tables the constructor already made, so the
        ' p180 property still matches the collection entry and holds the one row.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim back = RoundTrip(ds)
        Assert.Equal(44, back.Tables.Count)
        Assert.Same(back.Tables("p180"), back.p180)
        Assert.Equal(1, back.p180.Rows.Count)
    End Sub

    <Fact>
    Public Sub SchemaNamesTheDataSetAndItsTables()
        Dim schema = CType(New priroLorDataSet(), IXmlSerializable).GetSchema()
        Dim writer As New IO.StringWriter()
        schema.Write(writer)
        Assert.Equal("priroLorDataSet", schema.Id)
        Assert.Contains("name=""p180""", writer.ToString())
    End Sub
End Class

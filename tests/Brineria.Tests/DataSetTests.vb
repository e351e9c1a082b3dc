Imports System.Runtime.Serialization.Formatters.Binary
Imports Brineria

''' <summary>
''' The tests rely on each typed table numbering its rows from 0 in the order they are added, so the
''' first row of a table is found by id 0 and the second readstyle row by id 1.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' Builds a dataset with one row in each of three tables and two readstyle rows; only the first
    ''' readstyle row has its last argument, the default flag, set to True.
    ''' </summary>
    Private Shared Function Filled() As iecloneDataSet
        Dim ds As New iecloneDataSet
        ds.RSSGROUPS.AddRSSGROUPSRow(0, "新闻")
        ds.RSSChannels.AddRSSChannelsRow(0, "频道", "http://127.0.0.1/rss")
        ds.SearchProviders.AddSearchProvidersRow("搜索", True, "http://127.0.0.1/?q=")
        ' Colour, size and font colour are stored as strings, so later checks compare "18", not
        ' 18.
        ds.readstyle.AddreadstyleRow("浅绿", "-7278960", "18", "-16777216", True)
        ds.readstyle.AddreadstyleRow("夜间", "-16777216", "12", "-1", False)
        Return ds
    End Function

    <Fact>
    Public Sub TypedRowsAreAddedFoundByIdAndRemoved()
        Dim ds As iecloneDataSet = Filled()
        Dim night As iecloneDataSet.readstyleRow = ds.readstyle.FindByid(1)
        Assert.Equal("夜间", night.title)
        ' The default column is reached through the _default property.
        Assert.False(night._default)
        Assert.Equal("频道", ds.RSSChannels.FindByid(0).ChannelTitle)
        Assert.Equal("新闻", ds.RSSGROUPS.FindByid(0).GroupTitle)
        Assert.True(ds.SearchProviders.FindByid(0).IsDefault)
        ds.readstyle.RemovereadstyleRow(night)
        ' Once the row is removed, FindByid returns Nothing for its id and the count drops from 2
        ' to 1.
        Assert.Null(ds.readstyle.FindByid(1))
        Assert.Equal(1, ds.readstyle.Count)
    End Sub

    <Fact>
    Public Sub XmlWrittenIsReadBackIntoTypedTables()
        Dim xml As New StringWriter
        ' WriteSchema puts the schema into the XML, and ReadXml fills the tables of a fresh typed
        ' dataset from it.
        Filled().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New iecloneDataSet
        back.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal("18", back.readstyle.FindByid(0).size)
        Assert.True(back.readstyle.FindByid(0)._default)
        Assert.Equal("http://127.0.0.1/rss", back.RSSChannels.FindByid(0).Link)
    End Sub

    <Fact>
    Public Sub CloneHasTheSchemaOfItsOwnAndNoRows()
        Dim ds As iecloneDataSet = Filled()
        ' The mode is set before Clone so that the test can check the copy carries it over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim copy As iecloneDataSet = CType(ds.Clone(), iecloneDataSet)
        Assert.Equal(0, copy.readstyle.Count)
        Assert.NotSame(ds.readstyle, copy.readstyle)
        ' The clone's typed property must be its own table, the one its Tables collection holds,
        ' and not the original's.
        Assert.Same(copy.Tables("readstyle"), copy.readstyle)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Dim row As iecloneDataSet.readstyleRow = copy.readstyle.AddreadstyleRow("复制", "-1", "10", "-16777216", False)
        ' A row added to the empty clone gets an id and is found by it, so the clone keeps the key
        ' of the original.
        Assert.Same(row, copy.readstyle.FindByid(row.id))
    End Sub

    <Fact>
    Public Sub SerializedDataSetComesBackTyped()
        Dim ds As iecloneDataSet = Filled()
        Dim stream As New MemoryStream
        Dim formatter As New BinaryFormatter
        formatter.Serialize(stream, ds)
        stream.Position = 0
        ' After the binary round trip the object casts back to iecloneDataSet, and its tables
        ' still accept new rows: 2 rows plus 1 makes 3.
        Dim back As iecloneDataSet = CType(formatter.Deserialize(stream), iecloneDataSet)
        Assert.Equal("夜间", back.readstyle.FindByid(1).title)
        Assert.Equal("搜索", back.SearchProviders.FindByid(0).ProviderTitle)
        back.readstyle.AddreadstyleRow("新", "-1", "9", "-1", False)
        Assert.Equal(3, back.readstyle.Count)
    End Sub

End Class

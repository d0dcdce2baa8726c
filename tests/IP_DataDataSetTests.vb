''' <summary>
''' Tests exercise the typed dataset IP_DataDataSet through its two tables. They cover adding,
''' finding, editing and removing rows, the key and length constraints, DBNull accessors, typed row
''' events, XML and binary round trips, the schema providers, and Clone/Copy. Most tests start from
''' SampleData. AssertSample is the shared check that a reloaded or copied dataset still holds the
''' same three IP_List rows and the one Failure_List row. No state is kept between tests, because
''' each one builds the dataset or schema set it needs.
''' </summary>
Public Class IP_DataDataSetTests

    ' Three hosts, the second of them failed, and its entry in Failure_List.
    Private Shared Function SampleData() As IP_DataDataSet
        ' No key is passed to AddIP_ListRow, so 識別碼 is generated on add. The Failure_List row
        ' repeats the second host's values without 系統, as a failed host is copied elsewhere.
        Dim ds As New IP_DataDataSet()
        ds.IP_List.AddIP_ListRow("門禁", "總務處", "192.0.2.1", "正常", "2026/12/14 08:00", "2026/12/14 08:00")
        ds.IP_List.AddIP_ListRow("監視", "資訊室", "192.0.2.2", "失敗", "2026/12/13 17:30", "2026/12/14 08:00")
        ds.IP_List.AddIP_ListRow("廣播", "學務處", "192.0.2.3", "正常", "2026/12/14 08:00", "2026/12/14 08:00")
        ds.Failure_List.AddFailure_ListRow("資訊室", "192.0.2.2", "失敗", "2026/12/13 17:30", "2026/12/14 08:00")
        Return ds
    End Function

    Private Shared Sub AssertSample(ds As IP_DataDataSet)
        ' Generated keys come out as -1, -2, -3 in add order. Later tests rely on this when they
        ' look up -2 and expect -4 for a fourth row.
        Assert.Equal({-1, -2, -3}, ds.IP_List.Select(Function(r) r.識別碼))
        Assert.Equal({"192.0.2.1", "192.0.2.2", "192.0.2.3"}, ds.IP_List.Select(Function(r) r.IP))
        Assert.Equal("失敗", ds.IP_List.FindBy識別碼(-2).狀態)
        ' Assert.Single fails on zero rows or on more than one, so a round trip that drops or
        ' duplicates the failure row is caught.
        Dim failure = Assert.Single(ds.Failure_List)
        Assert.Equal({"資訊室", "192.0.2.2", "失敗", "2026/12/13 17:30", "2026/12/14 08:00"},
                     {failure.單位, failure.IP, failure.狀態, failure.最近測通時間, failure.前次測試時間})
    End Sub

    <Fact>
    Public Sub IPList_AddsFindsEditsAndRemovesRows()
        Dim table = SampleData().IP_List
        Assert.Equal({-1, -2, -3}, table.Select(Function(r) r.識別碼))
        ' The three sample rows already used -1 to -3, so this row gets the next key, -4.
        Dim row = table.NewIP_ListRow()
        row.系統 = "電話"
        row.單位 = "會計室"
        row.IP = "192.0.2.4"
        table.AddIP_ListRow(row)
        Assert.Equal(-4, row.識別碼)
        ' Assert.Same shows that FindBy識別碼 hands back the very row object that was added.
        Assert.Same(row, table.FindBy識別碼(-4))

        Dim found = table.FindBy識別碼(-2)
        ' The edit is seen by the next lookup because both lookups return the same row object.
        found.狀態 = "正常"
        Assert.Equal("正常", table.FindBy識別碼(-2).狀態)
        ' After removal, key -2 no longer resolves and the count falls from 4 to 3.
        table.RemoveIP_ListRow(found)
        Assert.Null(table.FindBy識別碼(-2))
        Assert.Equal(3, table.Count)
    End Sub

    <Fact>
    Public Sub IPList_RefusesADuplicateKeyAMissingKeyAndOverlongValues()
        Dim table = SampleData().IP_List
        Dim twin = table.NewIP_ListRow()
        twin.識別碼 = -1
        ' Reusing key -1 fails with ConstraintException, so 識別碼 must be unique within the table.
        Assert.Throws(Of ConstraintException)(Sub() table.AddIP_ListRow(twin))
        ' Writing DBNull to the key through the untyped indexer is refused, so the key column
        ' disallows null.
        Assert.Throws(Of NoNullAllowedException)(Sub() table(0)(table.識別碼Column) = DBNull.Value)
        ' A 256-character value is refused, so the IP column's maximum length is below 256.
        Assert.Throws(Of ArgumentException)(Sub() table(0).IP = New String("9"c, 256))
    End Sub

    <Fact>
    Public Sub FailureList_AddsReadsAndRemovesRows()
        Dim table = SampleData().Failure_List
        Dim row = table.NewFailure_ListRow()
        row.單位 = "總務處"
        row.IP = "192.0.2.1"
        row.狀態 = "失敗"
        table.AddFailure_ListRow(row)
        Assert.Equal(2, table.Count)
        ' Rows keep their add order, so index 0 is still the sample row and the new row sits at
        ' index 1.
        Dim first = table(0)
        Assert.Equal({"資訊室", "192.0.2.2", "失敗", "2026/12/13 17:30", "2026/12/14 08:00"},
                     {first.單位, first.IP, first.狀態, first.最近測通時間, first.前次測試時間})
        table.RemoveFailure_ListRow(first)
        Assert.Same(row, Assert.Single(table))
    End Sub

    <Fact>
    Public Sub EmptyFields_ReadAsNullAndThrowTheDesignersMessage()
        Dim ds As New IP_DataDataSet()
        ' Passing Nothing for a string column stores DBNull, which the Is…Null methods then
        ' report.
        Dim host = ds.IP_List.AddIP_ListRow("門禁", "總務處", "192.0.2.1", "正常", Nothing, Nothing)
        Assert.True(host.Is最近測通時間Null())
        Assert.False(host.IsIPNull())
        host.SetIPNull()
        Assert.True(host.IsIPNull())
        ' Reading a typed property that holds DBNull throws StrongTypingException instead of
        ' returning Nothing. The message text is compared verbatim.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() host.最近測通時間)
        Assert.Equal("資料表 'IP_List' 中資料行 '最近測通時間' 的值是 DBNull。", e.Message)

        Dim failure = ds.Failure_List.AddFailure_ListRow("總務處", Nothing, "失敗", Nothing, Nothing)
        Assert.True(failure.IsIPNull())
        failure.Set單位Null()
        e = Assert.Throws(Of StrongTypingException)(Function() failure.單位)
        Assert.Equal("資料表 'Failure_List' 中資料行 '單位' 的值是 DBNull。", e.Message)
    End Sub

    <Fact>
    Public Sub RowEvents_HandTheTypedRowAndItsAction()
        Dim ds As New IP_DataDataSet()
        Dim host = ds.IP_List.NewIP_ListRow()
        Dim failure = ds.Failure_List.NewFailure_ListRow()
        Dim log As New List(Of String)
        ' Each handler logs the action and whether e.Row is the same typed row object that was
        ' added.
        AddHandler ds.IP_List.IP_ListRowChanging, Sub(s, e) log.Add($"Changing {e.Action} {e.Row Is host}")
        AddHandler ds.IP_List.IP_ListRowChanged, Sub(s, e) log.Add($"Changed {e.Action} {e.Row Is host}")
        AddHandler ds.IP_List.IP_ListRowDeleting, Sub(s, e) log.Add($"Deleting {e.Action} {e.Row Is host}")
        AddHandler ds.IP_List.IP_ListRowDeleted, Sub(s, e) log.Add($"Deleted {e.Action} {e.Row Is host}")
        AddHandler ds.Failure_List.Failure_ListRowChanging, Sub(s, e) log.Add($"Changing {e.Action} {e.Row Is failure}")
        AddHandler ds.Failure_List.Failure_ListRowChanged, Sub(s, e) log.Add($"Changed {e.Action} {e.Row Is failure}")
        AddHandler ds.Failure_List.Failure_ListRowDeleting, Sub(s, e) log.Add($"Deleting {e.Action} {e.Row Is failure}")
        AddHandler ds.Failure_List.Failure_ListRowDeleted, Sub(s, e) log.Add($"Deleted {e.Action} {e.Row Is failure}")

        ' Add raises Changing then Changed, and Remove raises Deleting then Deleted. Both tables
        ' give the same four entries, so the expected log is that sequence twice.
        ds.IP_List.AddIP_ListRow(host)
        ds.IP_List.RemoveIP_ListRow(host)
        ds.Failure_List.AddFailure_ListRow(failure)
        ds.Failure_List.RemoveFailure_ListRow(failure)
        Dim once = {"Changing Add True", "Changed Add True", "Deleting Delete True", "Deleted Delete True"}
        Assert.Equal(once.Concat(once), log)
    End Sub

    <Fact>
    Public Sub Xml_SavedDataLoadsBackIntoTheTypedTables()
        Dim text As New StringWriter()
        ' WriteSchema puts the schema in the XML. ReadXml then fills the typed tables already
        ' present in the new dataset.
        SampleData().WriteXml(text, XmlWriteMode.WriteSchema)
        Dim loaded As New IP_DataDataSet()
        loaded.ReadXml(New StringReader(text.ToString()))
        AssertSample(loaded)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub Xml_SerializerRoundTripKeepsTheTypedRows(mode As SchemaSerializationMode)
        Dim ds = SampleData()
        ' The mode decides whether the serialized text carries the schema, and both modes must
        ' come back with the same rows.
        ds.SchemaSerializationMode = mode
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(IP_DataDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        AssertSample(CType(serializer.Deserialize(New StringReader(text.ToString())), IP_DataDataSet))
    End Sub

    <Fact>
    Public Sub Schema_IsAddedToTheSchemaSetOnce()
        ' Each provider adds the dataset's schema to the set. The second call still leaves a count
        ' of 1, so repeating the call adds no duplicate.
        Dim providers As Func(Of Xml.Schema.XmlSchemaSet, Xml.Schema.XmlSchemaComplexType)() = {
            AddressOf IP_DataDataSet.GetTypedDataSetSchema,
            AddressOf IP_DataDataSet.IP_ListDataTable.GetTypedTableSchema,
            AddressOf IP_DataDataSet.Failure_ListDataTable.GetTypedTableSchema}
        For Each provider In providers
            Dim xs As New Xml.Schema.XmlSchemaSet()
            provider(xs)
            Assert.True(xs.Contains("http://tempuri.org/IP_DataDataSet.xsd"))
            provider(xs)
            Assert.Equal(1, xs.Count)
        Next
    End Sub

    <Fact>
    Public Sub Copies_KeepTheTypedTables()
        Dim ds = SampleData()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone returns the typed class with empty tables and the same SchemaSerializationMode.
        ' Its typed properties point at the tables in its Tables collection.
        Dim empty = Assert.IsType(Of IP_DataDataSet)(ds.Clone())
        Assert.Same(empty.Tables("IP_List"), empty.IP_List)
        Assert.Same(empty.Tables("Failure_List"), empty.Failure_List)
        Assert.Equal(0, empty.IP_List.Count + empty.Failure_List.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, empty.SchemaSerializationMode)
        ' Copy carries the rows as well as the structure.
        AssertSample(Assert.IsType(Of IP_DataDataSet)(ds.Copy()))

        ' Once a table is removed from Tables, its typed property returns Nothing while the other
        ' property still matches its table.
        ds.Tables.Remove("Failure_List")
        Assert.Null(ds.Failure_List)
        Assert.Same(ds.Tables("IP_List"), ds.IP_List)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub Formatter_RoundTripKeepsTheTypedRows(mode As SchemaSerializationMode)
        Dim ds = SampleData()
        ds.SchemaSerializationMode = mode
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so that Deserialize reads from the start rather than from the end,
        ' where Serialize left it.
        stream.Position = 0
        AssertSample(CType(formatter.Deserialize(stream), IP_DataDataSet))
    End Sub
End Class

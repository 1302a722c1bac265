''' <summary>
''' Exercises the typed BikesDatabaseDataSet through its tables, rows, parent relations, change
''' events, copies and serializers. Catalogue builds a fresh fixture for each test that calls it,
''' and Describe turns its bikes into strings that are checked against the shared Expected array, so
''' the fixture's order and keys must stay in step with Expected. The tests pin down auto-assigned
''' negative keys, lookups by key, length and null limits, the optional Note, read-only unique IDs,
''' the order of events, and round trips through XML, XmlSerializer and BinaryFormatter.
''' </summary>
Public Class BikesDatabaseDataSetTests

    ' Two models, two versions and three bikes, the second one without a Note.
    Private Shared Function Catalogue() As BikesDatabaseDataSet
        Dim ds As New BikesDatabaseDataSet()
        Dim road = ds.Models.AddModelsRow("Road")
        Dim city = ds.Models.AddModelsRow("City")
        Dim base = ds.Versions.AddVersionsRow("Base")
        Dim pro = ds.Versions.AddVersionsRow("Pro")
        ' The three bikes get keys -1, -2 and -3 in this order, which Expected and every
        ' FindByBikeID call below rely on.
        ds.Bikes.AddBikesRow(road, base, 1200, "Red")
        ds.Bikes.AddBikesRow(road, pro, 1500, Nothing)
        ds.Bikes.AddBikesRow(city, base, 800, "Basket")
        Return ds
    End Function

    ' Each bike as "BikeID Model Version Price Note", reached through its relations.
    Private Shared Function Describe(bikes As BikesDatabaseDataSet.BikesDataTable) As String()
        ' Rows come out in table order, and the model and version names are read through the
        ' parent relations rather than the raw IDs, so a broken relation shows up as a wrong or
        ' failing string.
        Return bikes.Select(Function(b) String.Join(" ", b.BikeID, b.ModelsRow.Model, b.VersionsRow.Version, b.Price,
                                                     If(b.IsNoteNull(), "-", b.Note))).ToArray()
    End Function

    ''' <summary>
    ''' One entry per fixture bike; the second has no Note and is printed with "-" by Describe.
    ''' </summary>
    Private Shared ReadOnly Expected As String() = {"-1 Road Base 1200 Red", "-2 Road Pro 1500 -", "-3 City Base 800 Basket"}

    <Fact>
    Public Sub KeepsTheCatalogue()
        Dim ds As New BikesDatabaseDataSet()
        Dim road = ds.Models.AddModelsRow("Road")
        Dim city = ds.Models.AddModelsRow("City")
        Dim base = ds.Versions.AddVersionsRow("Base")
        Dim first = ds.Bikes.AddBikesRow(road, base, 1200, "Red")
        Dim second = ds.Bikes.AddBikesRow(city, base, 800, Nothing)

        ' Each table keeps its own counter, so Road and City get -1 and -2 while the first
        ' version, Base, also gets -1.
        Assert.Equal({-1, -2}, {road.ModelID, city.ModelID})
        Assert.Equal("City", city.Model)
        Assert.Equal(-1, base.VersionID)
        Assert.Equal("Base", base.Version)
        Assert.Equal({-1, -2}, {first.BikeID, second.BikeID})
        ' The second bike takes City's key -2 and Base's key -1 from the parent rows passed to
        ' AddBikesRow.
        Assert.Equal({-2, -1, 800}, {second.ModelID, second.VersionID, second.Price})
        Assert.Equal("Red", first.Note)

        Assert.Same(city, ds.Models.FindByModelID(-2))
        Assert.Same(base, ds.Versions.FindByVersionID(-1))
        Assert.Same(second, ds.Bikes.FindByBikeID(-2))
        ' A key that is not present gives Nothing rather than an exception.
        Assert.Null(ds.Models.FindByModelID(7))
        Assert.Null(ds.Versions.FindByVersionID(7))
        Assert.Null(ds.Bikes.FindByBikeID(7))

        second.Price = 750
        Assert.Equal(750, ds.Bikes.FindByBikeID(-2).Price)

        ' After removal the remaining bike moves to index 0 and the removed key can no longer be
        ' found.
        ds.Bikes.RemoveBikesRow(first)
        Assert.Null(ds.Bikes.FindByBikeID(-1))
        Assert.Equal(1, ds.Bikes.Count)
        Assert.Same(second, ds.Bikes(0))
    End Sub

    <Fact>
    Public Sub RelatesBikesToModelsAndVersions()
        Dim ds = Catalogue()
        Dim road = ds.Models.FindByModelID(-1)
        Dim city = ds.Models.FindByModelID(-2)
        Dim bike = ds.Bikes.FindByBikeID(-3)

        Assert.Same(city, bike.ModelsRow)
        Assert.Same(ds.Versions.FindByVersionID(-1), bike.VersionsRow)
        ' Child rows come back in insertion order: Road owns bikes -1 and -2, and version -1
        ' (Base) owns -1 and -3.
        Assert.Equal({-1, -2}, road.GetBikesRows().Select(Function(b) b.BikeID))
        Assert.Equal({-1, -3}, ds.Versions.FindByVersionID(-1).GetBikesRows().Select(Function(b) b.BikeID))
        Assert.Equal({-2}, ds.Versions.FindByVersionID(-2).GetBikesRows().Select(Function(b) b.BikeID))

        ' Setting the parent row rewrites the bike's ModelID, and both parents' child lists follow
        ' at once.
        bike.ModelsRow = road
        Assert.Equal(-1, bike.ModelID)
        Assert.Equal({-1, -2, -3}, road.GetBikesRows().Select(Function(b) b.BikeID))
        Assert.Empty(city.GetBikesRows())
    End Sub

    <Fact>
    Public Sub RejectsTooLongAndMissingValues()
        Dim ds = Catalogue()
        ' "Mountainbike" has 12 characters and "Carbon 2024" has 11, so both are over their column
        ' limits, while four-letter names pass; Note accepts 50 characters but not 51.
        Assert.Throws(Of ArgumentException)(Function() ds.Models.AddModelsRow("Mountainbike"))
        Assert.Throws(Of ArgumentException)(Function() ds.Versions.AddVersionsRow("Carbon 2024"))
        Assert.Throws(Of ArgumentException)(Sub() ds.Bikes(0).Note = New String("x"c, 51))
        ds.Bikes(0).Note = New String("x"c, 50)

        ' CStr picks the string overload of AddModelsRow, since a bare Nothing could also match
        ' the row overload.
        Assert.Throws(Of NoNullAllowedException)(Function() ds.Models.AddModelsRow(CStr(Nothing)))
        Assert.Throws(Of NoNullAllowedException)(Function() ds.Bikes.AddBikesRow(Nothing, ds.Versions(0), 100, "x"))
        Assert.Throws(Of NoNullAllowedException)(Function() ds.Bikes.AddBikesRow(ds.Models(0), Nothing, 100, "x"))
        ' The failed adds leave no partial rows behind, so the fixture counts are unchanged.
        Assert.Equal(2, ds.Models.Count)
        Assert.Equal(3, ds.Bikes.Count)
    End Sub

    <Fact>
    Public Sub NoteIsOptional()
        Dim ds = Catalogue()
        Dim withoutNote = ds.Bikes.FindByBikeID(-2)
        Assert.True(withoutNote.IsNoteNull())
        ' Reading a null Note throws, which is why Describe checks IsNoteNull first.
        Assert.Throws(Of StrongTypingException)(Function() withoutNote.Note)

        Dim withNote = ds.Bikes.FindByBikeID(-1)
        Assert.False(withNote.IsNoteNull())
        withNote.SetNoteNull()
        Assert.True(withNote.IsNoteNull())
    End Sub

    <Fact>
    Public Sub IDsAreUniqueAndReadOnly()
        Dim ds = Catalogue()
        ' Once a row is added its key cannot be set again.
        Assert.Throws(Of ReadOnlyException)(Sub() ds.Bikes(0).BikeID = 5)
        Assert.Throws(Of ReadOnlyException)(Sub() ds.Models(0).ModelID = 5)

        Dim model = ds.Models.NewModelsRow()
        ' A detached row from NewModelsRow accepts an explicit key, so the duplicate only fails
        ' when it is added.
        model.ModelID = -1
        model.Model = "Copy"
        Assert.Throws(Of ConstraintException)(Sub() ds.Models.AddModelsRow(model))
        Dim version = ds.Versions.NewVersionsRow()
        version.VersionID = -2
        version.Version = "Copy"
        Assert.Throws(Of ConstraintException)(Sub() ds.Versions.AddVersionsRow(version))
        Dim bike = ds.Bikes.NewBikesRow()
        bike.BikeID = -3
        bike.ModelID = -1
        bike.VersionID = -1
        bike.Price = 1
        Assert.Throws(Of ConstraintException)(Sub() ds.Bikes.AddBikesRow(bike))
        ' None of the rejected duplicates were kept.
        Assert.Equal({2, 2, 3}, {ds.Models.Count, ds.Versions.Count, ds.Bikes.Count})
    End Sub

    <Fact>
    Public Sub ReportsRowChanges()
        Dim ds As New BikesDatabaseDataSet()
        Dim log As New List(Of String)
        Dim rows As New List(Of BikesDatabaseDataSet.BikesRow)
        ' record captures both lists, so every bike event adds its action to the log and its row
        ' to rows.
        Dim record = Sub(name As String, e As BikesDatabaseDataSet.BikesRowChangeEvent)
                         log.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler ds.Bikes.BikesRowChanging, Sub(s, e) record("Changing", e)
        AddHandler ds.Bikes.BikesRowChanged, Sub(s, e) record("Changed", e)
        AddHandler ds.Bikes.BikesRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler ds.Bikes.BikesRowDeleted, Sub(s, e) record("Deleted", e)
        AddHandler ds.Models.ModelsRowChanged, Sub(s, e) log.Add("Model " & e.Action.ToString() & " " & e.Row.Model)
        AddHandler ds.Versions.VersionsRowChanged, Sub(s, e) log.Add("Version " & e.Action.ToString() & " " & e.Row.Version)

        ' The model and version are added first as arguments, so their Add events come before any
        ' bike event.
        Dim bike = ds.Bikes.AddBikesRow(ds.Models.AddModelsRow("Road"), ds.Versions.AddVersionsRow("Base"), 100, Nothing)
        bike.Price = 150
        bike.Delete()

        ' For each action Changing comes before Changed, and the price update is reported as
        ' Change.
        Assert.Equal({"Model Add Road", "Version Add Base",
                      "Changing Add", "Changed Add", "Changing Change", "Changed Change",
                      "Deleting Delete", "Deleted Delete"}, log)
        Assert.All(rows, Sub(r) Assert.Same(bike, r))
        ' The bike was never accepted, so Delete removes it from the table instead of leaving a
        ' deleted row.
        Assert.Equal(0, ds.Bikes.Count)
    End Sub

    <Fact>
    Public Sub CopiesAndClonesAsTypedSets()
        Dim ds = Catalogue()
        ' Copy keeps the typed class and the data; changing the copy's price leaves the original
        ' at 1200.
        Dim copy = Assert.IsType(Of BikesDatabaseDataSet)(ds.Copy())
        Assert.Equal(Expected, Describe(copy.Bikes))
        copy.Bikes.FindByBikeID(-1).Price = 1
        Assert.Equal(1200, ds.Bikes.FindByBikeID(-1).Price)

        ' Clone keeps the schema and type but no rows, yet keys and relations still work on the
        ' new rows.
        Dim clone = Assert.IsType(Of BikesDatabaseDataSet)(ds.Clone())
        Assert.Equal({0, 0, 0}, {clone.Models.Count, clone.Versions.Count, clone.Bikes.Count})
        Dim model = clone.Models.AddModelsRow("Road")
        Dim bike = clone.Bikes.AddBikesRow(model, clone.Versions.AddVersionsRow("Base"), 100, Nothing)
        Assert.Same(model, bike.ModelsRow)
        Assert.Same(bike, clone.Bikes.FindByBikeID(bike.BikeID))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim ds = Catalogue()
        Dim text As New StringWriter()
        ' The schema is written into the file so that the new set can read it back with the same
        ' columns and keys.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim loaded As New BikesDatabaseDataSet()
        loaded.ReadXml(New StringReader(text.ToString()))
        Assert.Equal(Expected, Describe(loaded.Bikes))

        Dim serializer As New XmlSerializer(GetType(BikesDatabaseDataSet))
        ' The set must survive XmlSerializer both with and without the schema inline.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            text = New StringWriter()
            serializer.Serialize(text, ds)
            Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), BikesDatabaseDataSet)
            Assert.Equal(Expected, Describe(back.Bikes))
        Next
    End Sub

    Private Shared Function RoundTrip(Of T)(graph As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, graph)
            ' The stream is rewound so that Deserialize reads from the start of what was just
            ' written.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub PassesThroughTheBinaryFormatter()
        Dim ds = Catalogue()
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim back = RoundTrip(ds)
            Assert.Equal(Expected, Describe(back.Bikes))
            ' The relation is rebuilt after deserialising, so the bike's parent is the same object
            ' as the looked-up model.
            Assert.Same(back.Models.FindByModelID(-1), back.Bikes.FindByBikeID(-2).ModelsRow)
        Next

        ' A single typed table also round-trips on its own, keeping its rows and key lookup.
        Dim models = RoundTrip(ds.Models)
        Assert.Equal("City", models.FindByModelID(-2).Model)
        Assert.Equal(2, models.Count)
    End Sub
End Class

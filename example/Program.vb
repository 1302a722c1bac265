' Fills a BikesDatabaseDataSet, saves it with its schema as XML, reads the file back
' into a new set and prints each bike: BikeID, model, version, price and note.
Module Program

    Sub Main(args As String())
        Dim path = If(args.Length > 0, args(0), "bikes.xml")

        Dim catalogue As New BikesDatabaseDataSet()
        Dim road = catalogue.Models.AddModelsRow("Road")
        Dim city = catalogue.Models.AddModelsRow("City")
        Dim base = catalogue.Versions.AddVersionsRow("Base")
        Dim pro = catalogue.Versions.AddVersionsRow("Pro")
        catalogue.Bikes.AddBikesRow(road, base, 1200, "Red")
        catalogue.Bikes.AddBikesRow(road, pro, 1500, Nothing)
        catalogue.Bikes.AddBikesRow(city, base, 800, "Basket")
        catalogue.WriteXml(path, XmlWriteMode.WriteSchema)

        Dim loaded As New BikesDatabaseDataSet()
        loaded.ReadXml(path)
        For Each bike In loaded.Bikes
            Console.WriteLine(String.Join(" ", bike.BikeID, bike.ModelsRow.Model, bike.VersionsRow.Version, bike.Price,
                                          If(bike.IsNoteNull(), "-", bike.Note)))
        Next
    End Sub

End Module

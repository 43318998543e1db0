Imports System.Xml.Serialization

''' <summary>
''' Checks the typed dataset in memory only, with no database: relations between rows, XML round
''' trips, null handling and row events.
''' </summary>
Public Class DataSetTests

    ''' <summary>A dataset with a platform, an import on it and a trade between two accounts.</summary>
    Private Shared Function FilledDataSet() As CoinTracerDataSet
        Dim ds As New CoinTracerDataSet()
        ' Beschreibung is passed as Nothing here, which NullColumnsAreReportedAndGuarded relies on
        ' to find that column null.
        ds.Plattformen.AddPlattformenRow(5, "Börse", "B", Nothing, 1, False, True, True, Nothing, False, Date.Today, True, False)
        ' No ID is passed; the table assigns one, and the tests expect it to be 1 for this first
        ' row.
        ds.Importe.AddImporteRow(5, "a.csv", "/tmp/a.csv", New Date(2024, 1, 2), 10, 1, 0, 0)
        ds.Konten.AddKontenRow(1, "Euro", "EUR", Nothing)
        ds.Konten.AddKontenRow(2, "Bitcoin", "BTC", Nothing)
        ' NewTradesRow followed by AddTradesRow lets only three columns be set. The platform
        ' columns stay unset, so the trade has no related platform.
        Dim trade As CoinTracerDataSet.TradesRow = ds.Trades.NewTradesRow()
        trade.QuellKontoID = 1
        trade.ZielKontoID = 2
        trade.QuellBetrag = 100D
        ds.Trades.AddTradesRow(trade)
        Return ds
    End Function

    <Fact>
    Public Sub TypedRowsFindTheirRelatedRows()
        Dim ds As CoinTracerDataSet = FilledDataSet()
        Dim import As CoinTracerDataSet.ImporteRow = ds.Importe(0)
        Assert.Equal(1L, import.ID)
        ' Assert.Same checks that FindByID returns the very row object held in the table, not an
        ' equal copy.
        Assert.Same(import, ds.Importe.FindByID(import.ID))

        ' Assert.Single fails on zero or several rows and otherwise returns the one row, so the
        ' relation must link exactly one platform to this import.
        Dim platform As CoinTracerDataSet.PlattformenRow = Assert.Single(import.GetPlattformenRows())
        Assert.Equal("Börse", platform.Bezeichnung)
        Assert.Same(import, platform.ImporteRow)

        Dim trade As CoinTracerDataSet.TradesRow = ds.Trades(0)
        Assert.Equal("EUR", Assert.Single(trade.GetKontenRowsByTrades_Konten_Quell()).Code)
        Assert.Equal("BTC", Assert.Single(trade.GetKontenRowsByTrades_Konten_Ziel()).Code)
        ' The relation works from the account side too: account 2 is the trade's target, so its
        ' Trades_Konten_Ziel accessor leads back to the same trade.
        Assert.Same(trade, ds.Konten.FindByID(2).TradesRowByTrades_Konten_Ziel)
        ' No source platform was set on the trade in FilledDataSet, so this relation yields
        ' nothing.
        Assert.Empty(trade.GetPlattformenRowsByTrades_Plattformen_Quell())
    End Sub

    <Fact>
    Public Sub XmlWithSchemaRoundTripsTheRows()
        Dim ds As CoinTracerDataSet = FilledDataSet()
        Dim stream As New MemoryStream()
        ' WriteSchema writes the schema into the stream along with the rows.
        ds.WriteXml(stream, XmlWriteMode.WriteSchema)
        ' Rewinding is required; otherwise ReadXml would start at the end of what was just written
        ' and read nothing.
        stream.Position = 0
        Dim read As New CoinTracerDataSet()
        read.ReadXml(stream)
        ' The import keeps ID 1 through the round trip, so FindByID still finds it.
        Assert.Equal("a.csv", read.Importe.FindByID(1).Dateiname)
        Assert.Equal(2, read.Konten.Count)

        ' XmlSerializer goes through GetTypedDataSetSchema, GetSchemaSerializable and ReadXmlSerializable.
        Dim serializer As New XmlSerializer(GetType(CoinTracerDataSet))
        stream = New MemoryStream()
        serializer.Serialize(stream, ds)
        stream.Position = 0
        Dim copy As CoinTracerDataSet = CType(serializer.Deserialize(stream), CoinTracerDataSet)
        Assert.Equal("Börse", copy.Plattformen.FindByID(5).Bezeichnung)
        ' Assert.Same shows that the relation between the import and platform 5 is rebuilt inside
        ' the deserialized copy, not merely that the values are equal.
        Assert.Same(copy.Importe.FindByID(1), copy.Plattformen.FindByID(5).ImporteRow)
    End Sub

    <Fact>
    Public Sub NullColumnsAreReportedAndGuarded()
        Dim ds As CoinTracerDataSet = FilledDataSet()
        Dim platform As CoinTracerDataSet.PlattformenRow = ds.Plattformen.FindByID(5)
        Assert.True(platform.IsBeschreibungNull())
        ' The typed getter does not return Nothing for a null column; it throws
        ' StrongTypingException, so IsBeschreibungNull has to be checked before reading.
        Assert.Throws(Of StrongTypingException)(Function() platform.Beschreibung)
        Assert.False(platform.IsCodeNull())
        ' SetCodeNull stores DBNull in the column, which is what IsCodeNull then reports.
        platform.SetCodeNull()
        Assert.True(platform.IsCodeNull())
        ' A column that allows no null refuses one.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Importe(0).Item("Zeitpunkt") = DBNull.Value)
    End Sub

    <Fact>
    Public Sub RowChangeEventsCarryRowAndAction()
        Dim ds As New CoinTracerDataSet()
        Dim seen As New List(Of String)
        ' The Changed event fires after adding a row and after changing one. Its Action tells the
        ' two apart.
        AddHandler ds.Szenarien.SzenarienRowChanged, Sub(sender, e) seen.Add(e.Action.ToString() & ":" & e.Row.Bezeichnung)
        ' Deleting is handled rather than Deleted because the row's values can still be read
        ' before the delete. Once a row is deleted, reading Bezeichnung would throw.
        AddHandler ds.Szenarien.SzenarienRowDeleting, Sub(sender, e) seen.Add(e.Action.ToString() & ":" & e.Row.Bezeichnung)
        Dim row As CoinTracerDataSet.SzenarienRow = ds.Szenarien.AddSzenarienRow("FIFO", Nothing, False)
        row.Bezeichnung = "LIFO"
        row.Delete()
        ' The events arrive in call order, and the change event already carries the new label.
        Assert.Equal({"Add:FIFO", "Change:LIFO", "Delete:LIFO"}, seen)
    End Sub

End Class

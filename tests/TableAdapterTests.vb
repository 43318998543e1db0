Public Class TableAdapterTests

    ''' <summary>
    ''' Jan is the date of the seeded purchase, import and rate, and the lower bound of every
    ''' gainings range here.
    ''' </summary>
    Private Shared ReadOnly Jan As New Date(2024, 1, 10)
    ''' <summary>
    ''' Mar is the date of the seeded sale and calculation. As an upper bound it shuts out the April
    ''' sale in the gainings test.
    ''' </summary>
    Private Shared ReadOnly Mar As New Date(2024, 3, 1)

    ''' <summary>
    ''' Writes a small history into a fresh default database: a purchase of 0.1 BTC for 1000 EUR on
    ''' platform 202, a transfer of 0.05 BTC to platform 1 and a sale of 0.05 BTC for 800 EUR from a
    ''' lot bought for 500 EUR.
    ''' </summary>
    Private Shared Sub SeedHistory()
        ' Starting from FreshDatabase means only the default rows, including platforms 202, 206
        ' and 207, sit next to these inserts.
        FreshDatabase()
        ' Platform 1 is the transfer target. Eigen 1 is what VW_Plattformen reports as Eigenbesitz
        ' True.
        Execute("INSERT INTO Plattformen (ID, Bezeichnung, Code, SortID, Eigen, Boerse) VALUES (1, 'Wallet', 'WAL', 1, 1, 0)")
        Execute("INSERT INTO Konten (ID, Bezeichnung, Code, Fiat) VALUES (1, 'Euro', 'EUR', 1), (2, 'Bitcoin', 'BTC', 0)")
        ' The trades below use these IDs as TradeTypID: 3 for the purchase, 4 for the transfer and
        ' 5 for the sale.
        Execute("INSERT INTO TradeTypen (ID, Bezeichnung, Code, SortID) VALUES (3, 'Kauf', 'buy', 1), (4, 'Transfer', 'transfer', 2), (5, 'Verkauf', 'sell', 3)")
        Execute("INSERT INTO Szenarien (ID, Bezeichnung, CVS) VALUES (1, 'Standard', 'FIFO')")
        ' As the first row, this calculation gets the ID that the TradeTx rows reference as
        ' InKalkulationID 1.
        Execute("INSERT INTO Kalkulationen (SzenarioID, Zeitpunkt, CVS) VALUES (1, @p0, 'FIFO')", Mar)
        ' There are thirteen parameters, @p0 to @p12, in the order of the column list; ImportID is
        ' fixed at 1.
        Dim trade As String = "INSERT INTO Trades (ID, SourceID, Zeitpunkt, TradeTypID, QuellPlattformID, QuellKontoID, QuellBetrag, QuellBetragNachGebuehr, ZielPlattformID, ZielKontoID, ZielBetrag, BetragNachGebuehr, WertEUR, ImportID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, 1)"
        ' The net amounts 990 and 0.099 are what VW_Trades later reports as QuellBetragNetto and
        ' ZielBetragNetto.
        Execute(trade, 1, "tx1", Jan, 3, 202, 1, 1000D, 990D, 202, 2, 0.1D, 0.099D, 1000D)
        ' Source and target account are both BTC; only the platform changes, from 202 to 1.
        Execute(trade, 2, "tx2", New Date(2024, 2, 1), 4, 202, 2, 0.05D, 0.05D, 1, 2, 0.05D, 0.05D, 0D)
        Execute(trade, 3, "tx3", Mar, 5, 202, 2, 0.05D, 0.05D, 202, 1, 800D, 800D, 800D)
        ' This lot links sale 3 (OutTradeID) to 0.05 BTC bought on Jan for 500 EUR. With
        ' IstLangzeit 0 the 800 − 500 = 300 gain counts as taxable.
        Execute("INSERT INTO TradeTx (SzenarioID, InKalkulationID, PlattformID, KontoID, Zeitpunkt, KaufZeitpunkt, Betrag, WertEUR, OutTradeID, IstLangzeit) VALUES (1, 1, 202, 2, @p0, @p1, 0.05, 500, 3, 0)", Mar, Jan)
        ' NichtEingelesen 1 is what VW_Importe shows as Übersprungen.
        Execute("INSERT INTO Importe (PlattformID, Dateiname, PfadDateiname, Zeitpunkt, Eingelesen, NichtEingelesen) VALUES (202, 'a.csv', '/x/a.csv', @p0, 3, 1)", Jan)
        ' A rate of 1 BTC to 40000 EUR. Calculated 1 is reported as Errechnet True.
        Execute("INSERT INTO Kurse (Zeitpunkt, QuellBetrag, QuellKontoID, ZielBetrag, ZielKontoID, Calculated) VALUES (@p0, 1, 2, 40000, 1, 1)", Jan)
    End Sub

    <Fact>
    Public Sub EveryAdapterReadsTheDefaultDatabase()
        FreshDatabase()
        Dim ds As New CoinTracerDataSet()
        Assert.Equal(3, New ApiPlattformenTableAdapter().Fill(ds.ApiPlattformen))
        ' The IDs are sorted before comparing, so the adapter's row order does not matter here.
        Assert.Equal({202L, 206L, 207L}, ds.ApiPlattformen.Select(Function(r) r.ID).OrderBy(Function(id) id))
        ' No sorting here, so this expects ImportPlattformen to return the three platforms in
        ' ascending order.
        Assert.Equal({"API-Plattform 202", "API-Plattform 206", "API-Plattform 207"}, New ImportPlattformenTableAdapter().GetData().Select(Function(r) r.Bezeichnung))
        Assert.Equal(3, New VW_PlattformenTableAdapter().Fill(ds.VW_Plattformen))
        Assert.True(ds.VW_Plattformen.All(Function(r) r.Importziel))
        ' Fill returns the number of rows loaded, which is 0 for an empty table.
        Assert.Equal(0, New KontenAliasesTableAdapter().Fill(ds.KontenAliases))
        Assert.Empty(New _VersionsTableAdapter().GetData())
        Assert.Empty(New ApiDatenTableAdapter().GetData())
        Assert.Empty(New BestaendeTableAdapter().GetData())
        Assert.Empty(New KalkulationenTableAdapter().GetData())
        Assert.Empty(New KonfigurationTableAdapter().GetData())
        Assert.Empty(New SzenarienTableAdapter().GetData())
        Assert.Empty(New TradeTypenTableAdapter().GetData())
        Assert.Empty(New VW_BerechnungenTableAdapter().GetData())
        Assert.Empty(New VW_GainingsReportDailyTableAdapter().GetData())
        Assert.Empty(New VW_ImporteTableAdapter().GetData())
        Assert.Empty(New VW_KontenTableAdapter().GetData())
        Assert.Empty(New VW_KurseTableAdapter().GetData())
        Assert.Empty(New VW_TradesTableAdapter().GetData())
        Assert.Empty(New VW_TransfersTableAdapter().GetData())
        Assert.Empty(New VW_ZugangAbgangTableAdapter().GetData())
        ' Even with no trades, VW_Gainings yields exactly one row whose total is null, so
        ' Gesamtgewinn_EUR must be checked with IsGesamtgewinn_EURNull before it is read.
        Assert.True(New VW_GainingsTableAdapter().GetData(Jan, Mar, 1, "202").Single().IsGesamtgewinn_EURNull())
    End Sub

    <Fact>
    Public Sub ViewsShowWhatWasWrittenToTheirTables()
        SeedHistory()
        Dim purchase As CoinTracerDataSet.VW_TradesRow = New VW_TradesTableAdapter().GetData().FindByID(1)
        Assert.Equal("Kauf", purchase.Transaktion)
        Assert.Equal("API-Plattform 202", purchase.QuellPlattform)
        Assert.Equal("EUR", purchase.QuellKonto)
        Assert.Equal("BTC", purchase.ZielKonto)
        ' The view shows the amount after fees, 990, not the gross 1000.
        Assert.Equal(990D, purchase.QuellBetragNetto)
        Assert.Equal(0.099D, purchase.ZielBetragNetto)
        Assert.Equal("tx1", purchase.Referenz)

        ' Of the three seeded trades, only trade 2 has type 4, and it is the one transfer
        ' returned.
        Dim transfer As CoinTracerDataSet.VW_TransfersRow = Assert.Single(New VW_TransfersTableAdapter().GetData())
        Assert.Equal(2L, transfer.ID)
        Assert.Equal("Wallet", transfer.ZielPlattform)

        Dim movements As CoinTracerDataSet.VW_ZugangAbgangDataTable = New VW_ZugangAbgangTableAdapter().GetData()
        ' The three seeded trades yield six movement rows.
        Assert.Equal(6, movements.Count)
        Assert.Equal(2, movements.AsEnumerable().Count(Function(r) r.KontoID = 2 AndAlso CStr(r.SollHaben) = "H"))

        Dim import As CoinTracerDataSet.VW_ImporteRow = New VW_ImporteTableAdapter().GetData().Single()
        Assert.Equal("API-Plattform 202", import.Plattform)
        ' The import read 3 rows and did not read 1; the view reports that 1 as skipped.
        Assert.Equal(1L, import.Übersprungen)
        Assert.Equal("/x/a.csv", import.Pfad)

        Dim course As CoinTracerDataSet.VW_KurseRow = New VW_KurseTableAdapter().GetData().Single()
        Assert.Equal("BTC", course.Konto)
        Assert.Equal(40000D, course.ZielBetrag)
        Assert.True(course.Errechnet)

        Assert.Equal("Standard", New VW_BerechnungenTableAdapter().GetData().Single().Szenario)
        Assert.True(New VW_KontenTableAdapter().GetData().Single(Function(r) r.Code = "EUR").Fiat)
        Dim platforms As New CoinTracerDataSet.VW_PlattformenDataTable()
        Call New VW_PlattformenTableAdapter().Fill(platforms)
        Assert.True(platforms.Single(Function(r) r.ID = 1).Eigenbesitz)

        ' The only sale with a TradeTx lot is trade 3, so the daily report has exactly one row.
        Dim sale As CoinTracerDataSet.VW_GainingsReportDailyRow = New VW_GainingsReportDailyTableAdapter().GetData().Single()
        ' Price 800 comes from the sale's WertEUR. Gain 300 is 800 minus the lot's 500. Both are
        ' compared as doubles to six places.
        Assert.Equal(800.0, CDbl(sale.Preis_EUR), 6)
        Assert.Equal(300.0, CDbl(sale.Gewinn_EUR), 6)
        ' The purchase date Jan, 2024-01-10, comes back as text in day.month.year form:
        ' "10.01.2024".
        Assert.Equal("10.01.2024", sale.Kaufdatum_Coins)
    End Sub

    <Fact>
    Public Sub SzenarienWritesAndFindsByLabel()
        FreshDatabase()
        Dim ta As New SzenarienTableAdapter()
        ' The ID is not passed; the database assigns it, and Insert returns the one affected row.
        Assert.Equal(1, ta.Insert("FIFO", "cvs1", True))
        ' Passing Nothing writes NULL to the CVS column and to the flag column.
        Assert.Equal(1, ta.Insert("LIFO", Nothing, Nothing))
        Dim fifo As CoinTracerDataSet.SzenarienRow = ta.GetData().Single(Function(r) r.Bezeichnung = "FIFO")
        ' The row is found by its ID together with the original values "FIFO", "cvs1" and True,
        ' and then gets the new ones.
        Assert.Equal(1, ta.Update("FIFO 2", "cvs2", False, fifo.ID, "FIFO", "cvs1", True))
        Assert.Equal("cvs2", ta.GetDataByLabel("FIFO 2").Single().CVS)

        Dim table As New CoinTracerDataSet.SzenarienDataTable()
        ' FillBy loads only rows with the given label; LIFO was inserted with a NULL CVS.
        Assert.Equal(1, ta.FillBy(table, "LIFO"))
        Assert.True(table(0).IsCVSNull())
        table(0).CVS = "neu"
        table.AddSzenarienRow("HIFO", Nothing, True)
        ' Update sends one modified row and one added row, so it reports 2.
        Assert.Equal(2, ta.Update(table))
        Assert.Equal("neu", ta.GetDataByLabel("LIFO").Single().CVS)
        Assert.Equal(3, ta.GetData().Count)

        Assert.Equal(1, ta.DeleteByID(fifo.ID))
        Dim lifo As CoinTracerDataSet.SzenarienRow = ta.GetDataByLabel("LIFO").Single()
        ' Delete matches on the originals as well; Nothing matches the NULL flag stored at insert.
        Assert.Equal(1, ta.Delete(lifo.ID, "LIFO", "neu", Nothing))
        Assert.Equal({"HIFO"}, ta.GetData().Select(Function(r) r.Bezeichnung))
    End Sub

    <Fact>
    Public Sub KalkulationenWritesAndRunsItsCustomQueries()
        FreshDatabase()
        Dim ta As New KalkulationenTableAdapter()
        ' Three calculations for scenario 1 in May, plus one for scenario 2 below.
        For Each day As Integer In {1, 2, 3}
            Assert.Equal(1, ta.Insert(1, New Date(2024, 5, day), "FIFO"))
        Next
        Assert.Equal(1, ta.Insert(2, New Date(2024, 6, 1), Nothing))
        Dim rows As CoinTracerDataSet.KalkulationenDataTable = ta.GetData()
        Dim first As CoinTracerDataSet.KalkulationenRow = rows.Single(Function(r) r.Zeitpunkt.Day = 1 AndAlso r.SzenarioID = 1)
        ' UpdateZeitpunkt changes only the date of the row with the given ID.
        Assert.Equal(1, ta.UpdateZeitpunkt(New Date(2024, 7, 1), first.ID))
        Assert.Equal(New Date(2024, 7, 1), ta.GetData().FindByID(first.ID).Zeitpunkt)
        ' The original date passed here must be July 1, the value UpdateZeitpunkt just wrote; the
        ' stale May date would match no row.
        Assert.Equal(1, ta.Update(1, New Date(2024, 7, 2), "LIFO", first.ID, 1, New Date(2024, 7, 1), "FIFO"))

        ' Rows read through FillBySQL write back through Update.
        Dim filtered As New KalkulationenTableAdapter()
        Dim table As New CoinTracerDataSet.KalkulationenDataTable()
        ' The condition limits the fill to the three scenario-1 rows. These rows come back
        ' unchanged and keep their keys, so Update can write the edit below.
        Assert.Equal(3, filtered.FillBySQL(table, "WHERE SzenarioID = 1"))
        table.FindByID(first.ID).CVS = "HIFO"
        Assert.Equal(1, filtered.Update(table))
        Assert.Equal("HIFO", ta.GetData().FindByID(first.ID).CVS)

        ' Three of the four rows are left: two from scenario 1 and the one from scenario 2.
        Assert.Equal(1, ta.DeleteByID(first.ID))
        Assert.Equal(3, ta.GetData().Count)
        Dim last As CoinTracerDataSet.KalkulationenRow = ta.GetData().Single(Function(r) r.SzenarioID = 2)
        ' The scenario-2 row was inserted with CVS Nothing, so Nothing is the original value that
        ' matches it.
        Assert.Equal(1, ta.Delete(last.ID, 2, last.Zeitpunkt, Nothing))
        ' DeleteAllRows returns the count of the two remaining rows.
        Assert.Equal(2, ta.DeleteAllRows())
        Assert.Empty(ta.GetData())
    End Sub

    <Fact>
    Public Sub ApiDatenWritesAndReadsBack()
        FreshDatabase()
        Dim ta As New ApiDatenTableAdapter()
        ' ExtendedInfo is passed as Nothing (NULL) and CallDelay as 100, matching the order the
        ' asserts below check.
        Assert.Equal(1, ta.Insert(202, Jan, "Konto", "key", "secret", "salt", True, 5, Nothing, 100))
        Dim row As CoinTracerDataSet.ApiDatenRow = ta.GetData().Single()
        Assert.Equal("secret", row.ApiSecret)
        Assert.True(row.IsExtendedInfoNull())
        ' The first ten values are the new ones; here CallDelay becomes Nothing. The rest repeat
        ' the inserted values as originals, after the ID.
        Assert.Equal(1, ta.Update(206, Mar, "Konto 2", "key2", "secret", "salt", False, 6, "info", Nothing,
                                  row.ID, 202, Jan, "Konto", "key", "secret", "salt", True, 5, Nothing, 100))
        row = ta.GetData().Single()
        Assert.Equal(206L, row.PlattformID)
        Assert.True(row.IsCallDelayNull())

        Dim table As CoinTracerDataSet.ApiDatenDataTable = ta.GetData()
        table(0).ApiKey = "key3"
        Assert.Equal(1, ta.Update(table))
        Assert.Equal("key3", ta.GetData().Single().ApiKey)
        ' The originals must include "key3", the key just written through Update(table); the
        ' earlier "key2" would match nothing.
        Assert.Equal(1, ta.Delete(row.ID, 206, Mar, "Konto 2", "key3", "secret", "salt", False, 6, "info", Nothing))
        Assert.Empty(ta.GetData())
    End Sub

    <Fact>
    Public Sub BestaendeWritesAndReadsBack()
        FreshDatabase()
        Dim ta As New BestaendeTableAdapter()
        ' The last argument, BestandEUR, is Nothing and is stored as NULL.
        Assert.Equal(1, ta.Insert(7, Jan, 202, 1.5D, 2, Nothing))
        Dim row As CoinTracerDataSet.BestaendeRow = ta.GetData().Single()
        Assert.Equal(1.5D, row.Bestand)
        Assert.True(row.IsBestandEURNull())
        ' Bestand becomes 2.5 and BestandEUR 100; the originals 1.5 and Nothing identify the row.
        Assert.Equal(1, ta.Update(7, Jan, 202, 2.5D, 2, 100D, row.ID, 7, Jan, 202, 1.5D, 2, Nothing))

        Dim table As CoinTracerDataSet.BestaendeDataTable = ta.GetData()
        Assert.Equal(100D, table(0).BestandEUR)
        table.AddBestaendeRow(8, Mar, 206, 1D, 2, 0D)
        Assert.Equal(1, ta.Update(table))
        Assert.Equal(2, ta.GetData().Count)
        ' Deleting the first row by its current values leaves only the added row, the one with
        ' TradeID 8.
        Assert.Equal(1, ta.Delete(row.ID, 7, Jan, 202, 2.5D, 2, 100D))
        Assert.Equal(8L, ta.GetData().Single().TradeID)
    End Sub

    <Fact>
    Public Sub KonfigurationWritesAndReadsBack()
        FreshDatabase()
        Dim ta As New KonfigurationTableAdapter()
        ' Konfiguration takes its ID from the caller rather than from the database.
        Assert.Equal(1, ta.Insert(1, "Sprache", "de"))
        Assert.Equal(1, ta.Insert(2, "Waehrung", "EUR"))
        ' This overload can change the key itself, here from 1 to 3.
        Assert.Equal(1, ta.Update(3, "Sprache", "en", 1, "Sprache", "de"))
        ' This overload has no new ID, so the row keeps key 2 and changes only its label and
        ' value.
        Assert.Equal(1, ta.Update("Währung", "USD", 2, "Waehrung", "EUR"))
        Dim table As CoinTracerDataSet.KonfigurationDataTable = ta.GetData()
        Assert.Equal("en", table.FindByID(3).Wert)
        Assert.Equal("USD", table.FindByID(2).Wert)
        table.FindByID(2).Delete()
        table.AddKonfigurationRow(4, "Land", "DE")
        ' One deleted row and one added row make two affected rows.
        Assert.Equal(2, ta.Update(table))
        Assert.Equal({3L, 4L}, ta.GetData().Select(Function(r) r.ID).OrderBy(Function(id) id))
        Assert.Equal(1, ta.Delete(4, "Land", "DE"))
        Assert.Equal(3L, ta.GetData().Single().ID)
    End Sub

    <Fact>
    Public Sub TradeTypenWritesAndReadsBack()
        FreshDatabase()
        Dim ta As New TradeTypenTableAdapter()
        Assert.Equal(1, ta.Insert(1, "Kauf", "buy", Nothing, 2))
        Assert.Equal(1, ta.Insert(2, "Verkauf", "sell", Nothing, 1))
        ' The expected order follows SortID, putting Verkauf (1) ahead of Kauf (2), not the insert
        ' order.
        Assert.Equal({"Verkauf", "Kauf"}, ta.GetData().Select(Function(r) r.Bezeichnung))
        ' The key moves from 1 to 3, and Beschreibung goes from NULL to "Ankauf".
        Assert.Equal(1, ta.Update(3, "Kauf", "buy", "Ankauf", 2, 1, "Kauf", "buy", Nothing, 2))
        ' This overload keeps ID 2 and sets SortID to Nothing, which the check below sees as null.
        Assert.Equal(1, ta.Update("Verkauf", "sale", Nothing, Nothing, 2, "Verkauf", "sell", Nothing, 1))
        Dim table As CoinTracerDataSet.TradeTypenDataTable = ta.GetData()
        Assert.Equal("Ankauf", table.FindByID(3).Beschreibung)
        Assert.True(table.FindByID(2).IsSortIDNull())
        table.FindByID(2).SortID = 9
        Assert.Equal(1, ta.Update(table))
        ' The original SortID must be 9, the value written by Update(table).
        Assert.Equal(1, ta.Delete(2, "Verkauf", "sale", Nothing, 9))
        Assert.Equal(3L, ta.GetData().Single().ID)
    End Sub

    <Fact>
    Public Sub VersionsWritesAndReadsBack()
        FreshDatabase()
        Dim ta As New _VersionsTableAdapter()
        ' Major 1, Minor 4, Revision 0, with Jan as the date and "erste" as the note.
        Assert.Equal(1, ta.Insert(1, 4, 0, Jan, "erste"))
        Dim row As CoinTracerDataSet._VersionsRow = ta.GetData().Single()
        Assert.Equal(4L, row.Minor)
        ' The date moves to Mar and the note is cleared to NULL; the originals are the inserted
        ' values.
        Assert.Equal(1, ta.Update(1, 5, 2, Mar, Nothing, row.ID, 1, 4, 0, Jan, "erste"))
        Dim table As CoinTracerDataSet._VersionsDataTable = ta.GetData()
        Assert.True(table(0).IsBemerkungNull())
        ' The second row has no date; the test only reads back its note.
        table.Add_VersionsRow(2, 0, 0, Nothing, "zweite")
        Assert.Equal(1, ta.Update(table))
        Assert.Equal(2, ta.GetData().Count)
        ' Deleting the first row needs its updated values as originals, leaving only "zweite".
        Assert.Equal(1, ta.Delete(row.ID, 1, 5, 2, Mar, Nothing))
        Assert.Equal("zweite", ta.GetData().Single().Bemerkung)
    End Sub

    <Fact>
    Public Sub ApiPlattformenWritesToPlattformen()
        FreshDatabase()
        Dim ta As New ApiPlattformenTableAdapter()
        Dim table As New CoinTracerDataSet.ApiPlattformenDataTable()
        ta.Fill(table)
        table.FindByID(202).ApiBaseUrl = "http://localhost/"
        table.FindByID(207).Delete()
        table.AddApiPlattformenRow(306, "Neu", "NEU", Nothing, 1, False, True, False, Nothing, False, Jan, False, False)
        ' One modified, one deleted and one added row give 3.
        Assert.Equal(3, ta.Update(table))
        ta.Fill(table)
        ' Platform 306 was stored but does not come back here, because this adapter reads only
        ' some platforms. VW_Plattformen below still lists it.
        Assert.Equal({202L, 206L}, table.Select(Function(r) r.ID).OrderBy(Function(id) id))
        Assert.Equal("http://localhost/", table.FindByID(202).ApiBaseUrl)
        Dim platforms As New CoinTracerDataSet.VW_PlattformenDataTable()
        Call New VW_PlattformenTableAdapter().Fill(platforms)
        Assert.Equal("Neu", platforms.Single(Function(r) r.ID = 306).Bezeichnung)
    End Sub

    <Fact>
    Public Sub KontenAliasesWritesAndReadsBack()
        FreshDatabase()
        Dim ta As New KontenAliasesTableAdapter()
        Dim table As New CoinTracerDataSet.KontenAliasesDataTable()
        table.AddKontenAliasesRow("BTC", "XBT")
        table.AddKontenAliasesRow("BCH", "BCC")
        Assert.Equal(2, ta.Update(table))
        ' Code and Alias together form the key. Changing Alias changes the key, and Update finds
        ' the row by the original pair.
        table.FindByCodeAlias("BCH", "BCC").Alias = "BAB"
        table.FindByCodeAlias("BTC", "XBT").Delete()
        ' One modified row and one deleted row give 2.
        Assert.Equal(2, ta.Update(table))
        ta.Fill(table)
        Dim only As CoinTracerDataSet.KontenAliasesRow = table.Single()
        Assert.Equal("BAB", only.Alias)
    End Sub

    <Fact>
    Public Sub FillBySQLReplacesInsertsOrAppends()
        SeedHistory()
        ' Each table gets two rows that differ in one column, so every pair of filtered fills
        ' below can tell them apart.
        Execute("INSERT INTO Konfiguration (ID, Bezeichnung, Wert) VALUES (1, 'a', 'x'), (2, 'b', 'y')")
        Execute("INSERT INTO _Versions (Major, Minor, Revision) VALUES (1, 0, 0), (2, 0, 0)")
        Execute("INSERT INTO ApiDaten (PlattformID, Zeitpunkt, Bezeichnung) VALUES (202, @p0, 'a'), (206, @p0, 'b')", Jan)

        ' A whole SELECT replaces the query; a condition goes before ORDER BY or at the end.
        Dim types As New TradeTypenTableAdapter()
        Dim typeTable As New CoinTracerDataSet.TradeTypenDataTable()
        ' A string that starts with SELECT replaces the adapter's query entirely.
        Assert.Equal(1, types.FillBySQL(typeTable, "SELECT * FROM TradeTypen WHERE Code = 'buy'"))
        ' A bare condition is added to the adapter's own query. ClearBeforeFill is still true, so
        ' the table is emptied first and then holds only Transfer and Verkauf.
        Assert.Equal(2, types.FillBySQL(typeTable, "WHERE SortID > 1"))
        Assert.Equal({"Transfer", "Verkauf"}, typeTable.Select(Function(r) r.Bezeichnung))
        ' Each call starts from the adapter's own query, also without ClearBeforeFill, and a plain
        ' fill afterwards reads all rows again.
        types.ClearBeforeFill = False
        ' With clearing off, the buy row is appended to the two rows already there, giving 2 + 1 =
        ' 3.
        Assert.Equal(1, types.FillBySQL(typeTable, "WHERE Code = 'buy'"))
        Assert.Equal(3, typeTable.Count)
        Assert.Equal(3, types.GetData().Count)

        ' Every adapter below gets the same two filtered fills, which together load both rows. A
        ' plain GetData then still returns all rows, so no condition stays attached to the
        ' adapter.
        Dim konfiguration As New KonfigurationTableAdapter() With {.ClearBeforeFill = False}
        Dim konfigurationTable As New CoinTracerDataSet.KonfigurationDataTable()
        Assert.Equal(1, konfiguration.FillBySQL(konfigurationTable, "WHERE Wert = 'y'"))
        Assert.Equal(1, konfiguration.FillBySQL(konfigurationTable, "WHERE Wert = 'x'"))
        Assert.Equal(2, konfiguration.GetData().Count)
        Dim versions As New _VersionsTableAdapter() With {.ClearBeforeFill = False}
        Dim versionTable As New CoinTracerDataSet._VersionsDataTable()
        Assert.Equal(1, versions.FillBySQL(versionTable, "WHERE Major = 2"))
        Assert.Equal(1, versions.FillBySQL(versionTable, "WHERE Major = 1"))
        Assert.Equal(2, versions.GetData().Count)
        Dim api As New ApiDatenTableAdapter() With {.ClearBeforeFill = False}
        Dim apiTable As New CoinTracerDataSet.ApiDatenDataTable()
        Assert.Equal(1, api.FillBySQL(apiTable, "WHERE PlattformID = 206"))
        Assert.Equal(1, api.FillBySQL(apiTable, "WHERE PlattformID = 202"))
        Assert.Equal(2, api.GetData().Count)
        Dim calculations As New KalkulationenTableAdapter() With {.ClearBeforeFill = False}
        Dim calculationTable As New CoinTracerDataSet.KalkulationenDataTable()
        ' No calculation exists for scenario 2, so this fill loads nothing.
        Assert.Equal(0, calculations.FillBySQL(calculationTable, "WHERE SzenarioID = 2"))
        Assert.Equal(1, calculations.FillBySQL(calculationTable, "WHERE SzenarioID = 1"))
        Assert.Equal(1, calculations.GetData().Count)
        Dim transfers As New VW_TransfersTableAdapter() With {.ClearBeforeFill = False}
        Dim transferTable As New CoinTracerDataSet.VW_TransfersDataTable()
        ' The only transfer goes to platform 1, so a filter on target 202 finds nothing.
        Assert.Equal(0, transfers.FillBySQL(transferTable, "WHERE ZielPlattformID = 202"))
        Assert.Equal(1, transfers.FillBySQL(transferTable, "WHERE ZielPlattformID = 1"))
        Assert.Equal(1, transfers.GetData().Count)
        Dim results As New VW_BerechnungenTableAdapter() With {.ClearBeforeFill = False}
        Dim resultTable As New CoinTracerDataSet.VW_BerechnungenDataTable()
        Assert.Equal(0, results.FillBySQL(resultTable, "WHERE Szenario = 'Andere'"))
        Assert.Equal(1, results.FillBySQL(resultTable, "WHERE Szenario = 'Standard'"))
        Assert.Equal(1, results.GetData().Count)
        Dim daily As New VW_GainingsReportDailyTableAdapter() With {.ClearBeforeFill = False}
        Dim dailyTable As New CoinTracerDataSet.VW_GainingsReportDailyDataTable()
        Assert.Equal(0, daily.FillBySQL(dailyTable, "WHERE SzenarioID = 2"))
        Assert.Equal(1, daily.FillBySQL(dailyTable, "WHERE SzenarioID = 1"))
        Assert.Equal(1, daily.GetData().Count)
    End Sub

    <Fact>
    Public Sub GainingsSumOnlyTheRowsInRangeScenarioAndPlatforms()
        SeedHistory()
        ' A second sale on platform 206 in April: 0.02 BTC for 400 EUR from a lot bought for 100 EUR, held long-term.
        Execute("INSERT INTO Trades (ID, Zeitpunkt, QuellPlattformID, QuellKontoID, QuellBetrag, ZielKontoID, ZielBetrag, WertEUR) VALUES (4, @p0, 206, 2, 0.02, 1, 400, 400)", New Date(2024, 4, 1))
        ' This lot belongs to sale 4 in scenario 1. With IstLangzeit 1 its 400 − 100 = 300 gain is
        ' not taxable.
        Execute("INSERT INTO TradeTx (SzenarioID, InKalkulationID, PlattformID, KontoID, Betrag, WertEUR, OutTradeID, IstLangzeit) VALUES (1, 1, 206, 2, 0.02, 100, 4, 1)")
        ' The same sale in another scenario.
        Execute("INSERT INTO TradeTx (SzenarioID, InKalkulationID, PlattformID, KontoID, Betrag, WertEUR, OutTradeID, IstLangzeit) VALUES (2, 1, 206, 2, 0.02, 390, 4, 0)")

        Dim ta As New VW_GainingsTableAdapter()
        ' For scenario 1 over the whole year: total = 300 + 300 = 600. The taxable part is only
        ' the short-term sale, 300. The platform part is only the sale on 202, which is in the
        ' list, 300.
        Dim all As CoinTracerDataSet.VW_GainingsRow = ta.GetData(Jan, New Date(2024, 12, 31), 1, "202").Single()
        Assert.Equal(600D, Math.Round(all.Gesamtgewinn_EUR, 6))
        Assert.Equal(300D, Math.Round(all.Gewinn_EUR_steuerpflichtig, 6))
        Assert.Equal(300D, Math.Round(all.Gewinn_EUR_Plattformen, 6))

        Dim march As New CoinTracerDataSet.VW_GainingsDataTable()
        ' Up to Mar the April sale falls outside, so the total is 300. Its platform part is 0
        ' because the Mar sale was on 202, not 206.
        Assert.Equal(1, ta.Fill(march, Jan, Mar, 1, "206"))
        Assert.Equal(300D, Math.Round(march(0).Gesamtgewinn_EUR, 6))
        Assert.Equal(0D, march(0).Gewinn_EUR_Plattformen)
        ' Platform 202 is not in a list that only holds 2020.
        Assert.Equal(0D, ta.GetData(Jan, New Date(2024, 12, 31), 1, "2020").Single().Gewinn_EUR_Plattformen)
        ' In scenario 2 the April sale's lot is worth 390 and is short-term, so 400 − 390 = 10 is
        ' taxable.
        Assert.Equal(10D, Math.Round(ta.GetData(Jan, New Date(2024, 12, 31), 2, "206").Single().Gewinn_EUR_steuerpflichtig, 6))
    End Sub

    <Fact>
    Public Sub ErrorPathsChangeNothing()
        FreshDatabase()
        Dim gainings As New VW_GainingsTableAdapter()
        ' A null platform list is rejected with ArgumentNullException, for GetData as well as
        ' Fill.
        Assert.Throws(Of ArgumentNullException)(Function() gainings.GetData(Jan, Mar, 1, Nothing))
        Assert.Throws(Of ArgumentNullException)(Function() gainings.Fill(New CoinTracerDataSet.VW_GainingsDataTable(), Jan, Mar, 1, Nothing))

        ' An update or delete whose original values are stale finds no row.
        Dim ta As New TradeTypenTableAdapter()
        ta.Insert(1, "Kauf", "buy", Nothing, 1)
        ' The original Beschreibung "alt" does not match the stored NULL, so no row is updated.
        Assert.Equal(0, ta.Update(1, "Ankauf", "buy", Nothing, 1, 1, "Kauf", "buy", "alt", 1))
        ' The original Code "sell" does not match the stored "buy", so nothing is deleted.
        Assert.Equal(0, ta.Delete(1, "Kauf", "sell", Nothing, 1))
        Assert.Equal("Kauf", ta.GetData().Single().Bezeichnung)
        ' The table is read before the out-of-band change, so its original Code is stale.
        Dim table As CoinTracerDataSet.TradeTypenDataTable = ta.GetData()
        Execute("UPDATE TradeTypen SET Code = 'other'")
        table(0).Bezeichnung = "Ankauf"
        ' When Update(table) finds no row matching the stale originals, it throws
        ' DBConcurrencyException instead of returning 0.
        Assert.Throws(Of DBConcurrencyException)(Function() ta.Update(table))
        Assert.Equal("Kauf", ta.GetData().Single().Bezeichnung)
    End Sub

End Class

Partial Public Class CoinTracerDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("_Versions")) Is Nothing) Then
                MyBase.Tables.Add(New _VersionsDataTable(ds.Tables("_Versions")))
            End If
            If (Not (ds.Tables("Importe")) Is Nothing) Then
                MyBase.Tables.Add(New ImporteDataTable(ds.Tables("Importe")))
            End If
            If (Not (ds.Tables("Kalkulationen")) Is Nothing) Then
                MyBase.Tables.Add(New KalkulationenDataTable(ds.Tables("Kalkulationen")))
            End If
            If (Not (ds.Tables("Konten")) Is Nothing) Then
                MyBase.Tables.Add(New KontenDataTable(ds.Tables("Konten")))
            End If
            If (Not (ds.Tables("Plattformen")) Is Nothing) Then
                MyBase.Tables.Add(New PlattformenDataTable(ds.Tables("Plattformen")))
            End If
            If (Not (ds.Tables("Szenarien")) Is Nothing) Then
                MyBase.Tables.Add(New SzenarienDataTable(ds.Tables("Szenarien")))
            End If
            If (Not (ds.Tables("Trades")) Is Nothing) Then
                MyBase.Tables.Add(New TradesDataTable(ds.Tables("Trades")))
            End If
            If (Not (ds.Tables("TradeTypen")) Is Nothing) Then
                MyBase.Tables.Add(New TradeTypenDataTable(ds.Tables("TradeTypen")))
            End If
            If (Not (ds.Tables("VW_GainingsReportDaily")) Is Nothing) Then
                MyBase.Tables.Add(New VW_GainingsReportDailyDataTable(ds.Tables("VW_GainingsReportDaily")))
            End If
            If (Not (ds.Tables("VW_ZugangAbgang")) Is Nothing) Then
                MyBase.Tables.Add(New VW_ZugangAbgangDataTable(ds.Tables("VW_ZugangAbgang")))
            End If
            If (Not (ds.Tables("Kurse")) Is Nothing) Then
                MyBase.Tables.Add(New KurseDataTable(ds.Tables("Kurse")))
            End If
            If (Not (ds.Tables("VW_Importe")) Is Nothing) Then
                MyBase.Tables.Add(New VW_ImporteDataTable(ds.Tables("VW_Importe")))
            End If
            If (Not (ds.Tables("VW_Trades")) Is Nothing) Then
                MyBase.Tables.Add(New VW_TradesDataTable(ds.Tables("VW_Trades")))
            End If
            If (Not (ds.Tables("VW_Plattformen")) Is Nothing) Then
                MyBase.Tables.Add(New VW_PlattformenDataTable(ds.Tables("VW_Plattformen")))
            End If
            If (Not (ds.Tables("VW_Konten")) Is Nothing) Then
                MyBase.Tables.Add(New VW_KontenDataTable(ds.Tables("VW_Konten")))
            End If
            If (Not (ds.Tables("TradesWerte")) Is Nothing) Then
                MyBase.Tables.Add(New TradesWerteDataTable(ds.Tables("TradesWerte")))
            End If
            If (Not (ds.Tables("VW_Kurse")) Is Nothing) Then
                MyBase.Tables.Add(New VW_KurseDataTable(ds.Tables("VW_Kurse")))
            End If
            If (Not (ds.Tables("ApiDaten")) Is Nothing) Then
                MyBase.Tables.Add(New ApiDatenDataTable(ds.Tables("ApiDaten")))
            End If
            If (Not (ds.Tables("Konfiguration")) Is Nothing) Then
                MyBase.Tables.Add(New KonfigurationDataTable(ds.Tables("Konfiguration")))
            End If
            If (Not (ds.Tables("VW_Transfers")) Is Nothing) Then
                MyBase.Tables.Add(New VW_TransfersDataTable(ds.Tables("VW_Transfers")))
            End If
            If (Not (ds.Tables("VW_Berechnungen")) Is Nothing) Then
                MyBase.Tables.Add(New VW_BerechnungenDataTable(ds.Tables("VW_Berechnungen")))
            End If
            If (Not (ds.Tables("Bestaende")) Is Nothing) Then
                MyBase.Tables.Add(New BestaendeDataTable(ds.Tables("Bestaende")))
            End If
            If (Not (ds.Tables("VW_Gainings")) Is Nothing) Then
                MyBase.Tables.Add(New VW_GainingsDataTable(ds.Tables("VW_Gainings")))
            End If
            If (Not (ds.Tables("TradeTx")) Is Nothing) Then
                MyBase.Tables.Add(New TradeTxDataTable(ds.Tables("TradeTx")))
            End If
            If (Not (ds.Tables("ImportPlattformen")) Is Nothing) Then
                MyBase.Tables.Add(New ImportPlattformenDataTable(ds.Tables("ImportPlattformen")))
            End If
            If (Not (ds.Tables("KontenAliases")) Is Nothing) Then
                MyBase.Tables.Add(New KontenAliasesDataTable(ds.Tables("KontenAliases")))
            End If
            If (Not (ds.Tables("VW_GainingsReport2")) Is Nothing) Then
                MyBase.Tables.Add(New VW_GainingsReport2DataTable(ds.Tables("VW_GainingsReport2")))
            End If
            If (Not (ds.Tables("VW_KontenAliases")) Is Nothing) Then
                MyBase.Tables.Add(New VW_KontenAliasesDataTable(ds.Tables("VW_KontenAliases")))
            End If
            If (Not (ds.Tables("ApiPlattformen")) Is Nothing) Then
                MyBase.Tables.Add(New ApiPlattformenDataTable(ds.Tables("ApiPlattformen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table_Versions = CType(MyBase.Tables("_Versions"),_VersionsDataTable)
        If (initTable = True) Then
            If (Not (Me.table_Versions) Is Nothing) Then
                Me.table_Versions.InitVars
            End If
        End If
        Me.tableImporte = CType(MyBase.Tables("Importe"),ImporteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableImporte) Is Nothing) Then
                Me.tableImporte.InitVars
            End If
        End If
        Me.tableKalkulationen = CType(MyBase.Tables("Kalkulationen"),KalkulationenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKalkulationen) Is Nothing) Then
                Me.tableKalkulationen.InitVars
            End If
        End If
        Me.tableKonten = CType(MyBase.Tables("Konten"),KontenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKonten) Is Nothing) Then
                Me.tableKonten.InitVars
            End If
        End If
        Me.tablePlattformen = CType(MyBase.Tables("Plattformen"),PlattformenDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePlattformen) Is Nothing) Then
                Me.tablePlattformen.InitVars
            End If
        End If
        Me.tableSzenarien = CType(MyBase.Tables("Szenarien"),SzenarienDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSzenarien) Is Nothing) Then
                Me.tableSzenarien.InitVars
            End If
        End If
        Me.tableTrades = CType(MyBase.Tables("Trades"),TradesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTrades) Is Nothing) Then
                Me.tableTrades.InitVars
            End If
        End If
        Me.tableTradeTypen = CType(MyBase.Tables("TradeTypen"),TradeTypenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTradeTypen) Is Nothing) Then
                Me.tableTradeTypen.InitVars
            End If
        End If
        Me.tableVW_GainingsReportDaily = CType(MyBase.Tables("VW_GainingsReportDaily"),VW_GainingsReportDailyDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_GainingsReportDaily) Is Nothing) Then
                Me.tableVW_GainingsReportDaily.InitVars
            End If
        End If
        Me.tableVW_ZugangAbgang = CType(MyBase.Tables("VW_ZugangAbgang"),VW_ZugangAbgangDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_ZugangAbgang) Is Nothing) Then
                Me.tableVW_ZugangAbgang.InitVars
            End If
        End If
        Me.tableKurse = CType(MyBase.Tables("Kurse"),KurseDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKurse) Is Nothing) Then
                Me.tableKurse.InitVars
            End If
        End If
        Me.tableVW_Importe = CType(MyBase.Tables("VW_Importe"),VW_ImporteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Importe) Is Nothing) Then
                Me.tableVW_Importe.InitVars
            End If
        End If
        Me.tableVW_Trades = CType(MyBase.Tables("VW_Trades"),VW_TradesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Trades) Is Nothing) Then
                Me.tableVW_Trades.InitVars
            End If
        End If
        Me.tableVW_Plattformen = CType(MyBase.Tables("VW_Plattformen"),VW_PlattformenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Plattformen) Is Nothing) Then
                Me.tableVW_Plattformen.InitVars
            End If
        End If
        Me.tableVW_Konten = CType(MyBase.Tables("VW_Konten"),VW_KontenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Konten) Is Nothing) Then
                Me.tableVW_Konten.InitVars
            End If
        End If
        Me.tableTradesWerte = CType(MyBase.Tables("TradesWerte"),TradesWerteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTradesWerte) Is Nothing) Then
                Me.tableTradesWerte.InitVars
            End If
        End If
        Me.tableVW_Kurse = CType(MyBase.Tables("VW_Kurse"),VW_KurseDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Kurse) Is Nothing) Then
                Me.tableVW_Kurse.InitVars
            End If
        End If
        Me.tableApiDaten = CType(MyBase.Tables("ApiDaten"),ApiDatenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableApiDaten) Is Nothing) Then
                Me.tableApiDaten.InitVars
            End If
        End If
        Me.tableKonfiguration = CType(MyBase.Tables("Konfiguration"),KonfigurationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKonfiguration) Is Nothing) Then
                Me.tableKonfiguration.InitVars
            End If
        End If
        Me.tableVW_Transfers = CType(MyBase.Tables("VW_Transfers"),VW_TransfersDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Transfers) Is Nothing) Then
                Me.tableVW_Transfers.InitVars
            End If
        End If
        Me.tableVW_Berechnungen = CType(MyBase.Tables("VW_Berechnungen"),VW_BerechnungenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Berechnungen) Is Nothing) Then
                Me.tableVW_Berechnungen.InitVars
            End If
        End If
        Me.tableBestaende = CType(MyBase.Tables("Bestaende"),BestaendeDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBestaende) Is Nothing) Then
                Me.tableBestaende.InitVars
            End If
        End If
        Me.tableVW_Gainings = CType(MyBase.Tables("VW_Gainings"),VW_GainingsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_Gainings) Is Nothing) Then
                Me.tableVW_Gainings.InitVars
            End If
        End If
        Me.tableTradeTx = CType(MyBase.Tables("TradeTx"),TradeTxDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTradeTx) Is Nothing) Then
                Me.tableTradeTx.InitVars
            End If
        End If
        Me.tableImportPlattformen = CType(MyBase.Tables("ImportPlattformen"),ImportPlattformenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableImportPlattformen) Is Nothing) Then
                Me.tableImportPlattformen.InitVars
            End If
        End If
        Me.tableKontenAliases = CType(MyBase.Tables("KontenAliases"),KontenAliasesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKontenAliases) Is Nothing) Then
                Me.tableKontenAliases.InitVars
            End If
        End If
        Me.tableVW_GainingsReport2 = CType(MyBase.Tables("VW_GainingsReport2"),VW_GainingsReport2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_GainingsReport2) Is Nothing) Then
                Me.tableVW_GainingsReport2.InitVars
            End If
        End If
        Me.tableVW_KontenAliases = CType(MyBase.Tables("VW_KontenAliases"),VW_KontenAliasesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVW_KontenAliases) Is Nothing) Then
                Me.tableVW_KontenAliases.InitVars
            End If
        End If
        Me.tableApiPlattformen = CType(MyBase.Tables("ApiPlattformen"),ApiPlattformenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableApiPlattformen) Is Nothing) Then
                Me.tableApiPlattformen.InitVars
            End If
        End If
        Me.relationImporte_Plattformen = Me.Relations("Importe_Plattformen")
        Me.relationKalkulationen_Szenarien = Me.Relations("Kalkulationen_Szenarien")
        Me.relationTrades_TradeTypen = Me.Relations("Trades_TradeTypen")
        Me.relationTrades_Plattformen_Quell = Me.Relations("Trades_Plattformen_Quell")
        Me.relationTrades_Plattformen_Ziel = Me.Relations("Trades_Plattformen_Ziel")
        Me.relationTrades_Konten_Quell = Me.Relations("Trades_Konten_Quell")
        Me.relationTrades_Konten_Ziel = Me.Relations("Trades_Konten_Ziel")
        Me.relationTrades_Plattformen_Import = Me.Relations("Trades_Plattformen_Import")
        Me.relationTradesWerte_Trades = Me.Relations("TradesWerte_Trades")
        Me.relationKurse_Konten_Quell = Me.Relations("Kurse_Konten_Quell")
        Me.relationKurse_Konten_Ziel = Me.Relations("Kurse_Konten_Ziel")
        Me.relationApiDaten_Plattformen = Me.Relations("ApiDaten_Plattformen")
        Me.relationBestaende_Konten = Me.Relations("Bestaende_Konten")
        Me.relationBestaende_Plattformen = Me.Relations("Bestaende_Plattformen")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CoinTracerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CoinTracerDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table_Versions = New _VersionsDataTable()
        MyBase.Tables.Add(Me.table_Versions)
        Me.tableImporte = New ImporteDataTable()
        MyBase.Tables.Add(Me.tableImporte)
        Me.tableKalkulationen = New KalkulationenDataTable()
        MyBase.Tables.Add(Me.tableKalkulationen)
        Me.tableKonten = New KontenDataTable()
        MyBase.Tables.Add(Me.tableKonten)
        Me.tablePlattformen = New PlattformenDataTable()
        MyBase.Tables.Add(Me.tablePlattformen)
        Me.tableSzenarien = New SzenarienDataTable()
        MyBase.Tables.Add(Me.tableSzenarien)
        Me.tableTrades = New TradesDataTable()
        MyBase.Tables.Add(Me.tableTrades)
        Me.tableTradeTypen = New TradeTypenDataTable()
        MyBase.Tables.Add(Me.tableTradeTypen)
        Me.tableVW_GainingsReportDaily = New VW_GainingsReportDailyDataTable()
        MyBase.Tables.Add(Me.tableVW_GainingsReportDaily)
        Me.tableVW_ZugangAbgang = New VW_ZugangAbgangDataTable()
        MyBase.Tables.Add(Me.tableVW_ZugangAbgang)
        Me.tableKurse = New KurseDataTable()
        MyBase.Tables.Add(Me.tableKurse)
        Me.tableVW_Importe = New VW_ImporteDataTable()
        MyBase.Tables.Add(Me.tableVW_Importe)
        Me.tableVW_Trades = New VW_TradesDataTable()
        MyBase.Tables.Add(Me.tableVW_Trades)
        Me.tableVW_Plattformen = New VW_PlattformenDataTable()
        MyBase.Tables.Add(Me.tableVW_Plattformen)
        Me.tableVW_Konten = New VW_KontenDataTable()
        MyBase.Tables.Add(Me.tableVW_Konten)
        Me.tableTradesWerte = New TradesWerteDataTable()
        MyBase.Tables.Add(Me.tableTradesWerte)
        Me.tableVW_Kurse = New VW_KurseDataTable()
        MyBase.Tables.Add(Me.tableVW_Kurse)
        Me.tableApiDaten = New ApiDatenDataTable()
        MyBase.Tables.Add(Me.tableApiDaten)
        Me.tableKonfiguration = New KonfigurationDataTable()
        MyBase.Tables.Add(Me.tableKonfiguration)
        Me.tableVW_Transfers = New VW_TransfersDataTable()
        MyBase.Tables.Add(Me.tableVW_Transfers)
        Me.tableVW_Berechnungen = New VW_BerechnungenDataTable()
        MyBase.Tables.Add(Me.tableVW_Berechnungen)
        Me.tableBestaende = New BestaendeDataTable()
        MyBase.Tables.Add(Me.tableBestaende)
        Me.tableVW_Gainings = New VW_GainingsDataTable()
        MyBase.Tables.Add(Me.tableVW_Gainings)
        Me.tableTradeTx = New TradeTxDataTable()
        MyBase.Tables.Add(Me.tableTradeTx)
        Me.tableImportPlattformen = New ImportPlattformenDataTable()
        MyBase.Tables.Add(Me.tableImportPlattformen)
        Me.tableKontenAliases = New KontenAliasesDataTable()
        MyBase.Tables.Add(Me.tableKontenAliases)
        Me.tableVW_GainingsReport2 = New VW_GainingsReport2DataTable()
        MyBase.Tables.Add(Me.tableVW_GainingsReport2)
        Me.tableVW_KontenAliases = New VW_KontenAliasesDataTable()
        MyBase.Tables.Add(Me.tableVW_KontenAliases)
        Me.tableApiPlattformen = New ApiPlattformenDataTable()
        MyBase.Tables.Add(Me.tableApiPlattformen)
        Me.relationImporte_Plattformen = New Global.System.Data.DataRelation("Importe_Plattformen", New Global.System.Data.DataColumn() {Me.tableImporte.PlattformIDColumn}, New Global.System.Data.DataColumn() {Me.tablePlattformen.IDColumn}, False)
        Me.Relations.Add(Me.relationImporte_Plattformen)
        Me.relationKalkulationen_Szenarien = New Global.System.Data.DataRelation("Kalkulationen_Szenarien", New Global.System.Data.DataColumn() {Me.tableKalkulationen.SzenarioIDColumn}, New Global.System.Data.DataColumn() {Me.tableSzenarien.IDColumn}, False)
        Me.Relations.Add(Me.relationKalkulationen_Szenarien)
        Me.relationTrades_TradeTypen = New Global.System.Data.DataRelation("Trades_TradeTypen", New Global.System.Data.DataColumn() {Me.tableTrades.TradeTypIDColumn}, New Global.System.Data.DataColumn() {Me.tableTradeTypen.IDColumn}, False)
        Me.Relations.Add(Me.relationTrades_TradeTypen)
        Me.relationTrades_Plattformen_Quell = New Global.System.Data.DataRelation("Trades_Plattformen_Quell", New Global.System.Data.DataColumn() {Me.tableTrades.QuellPlattformIDColumn}, New Global.System.Data.DataColumn() {Me.tablePlattformen.IDColumn}, False)
        Me.Relations.Add(Me.relationTrades_Plattformen_Quell)
        Me.relationTrades_Plattformen_Ziel = New Global.System.Data.DataRelation("Trades_Plattformen_Ziel", New Global.System.Data.DataColumn() {Me.tableTrades.ZielPlattformIDColumn}, New Global.System.Data.DataColumn() {Me.tablePlattformen.IDColumn}, False)
        Me.Relations.Add(Me.relationTrades_Plattformen_Ziel)
        Me.relationTrades_Konten_Quell = New Global.System.Data.DataRelation("Trades_Konten_Quell", New Global.System.Data.DataColumn() {Me.tableTrades.QuellKontoIDColumn}, New Global.System.Data.DataColumn() {Me.tableKonten.IDColumn}, False)
        Me.Relations.Add(Me.relationTrades_Konten_Quell)
        Me.relationTrades_Konten_Ziel = New Global.System.Data.DataRelation("Trades_Konten_Ziel", New Global.System.Data.DataColumn() {Me.tableTrades.ZielKontoIDColumn}, New Global.System.Data.DataColumn() {Me.tableKonten.IDColumn}, False)
        Me.Relations.Add(Me.relationTrades_Konten_Ziel)
        Me.relationTrades_Plattformen_Import = New Global.System.Data.DataRelation("Trades_Plattformen_Import", New Global.System.Data.DataColumn() {Me.tableTrades.ImportPlattformIDColumn}, New Global.System.Data.DataColumn() {Me.tablePlattformen.IDColumn}, False)
        Me.Relations.Add(Me.relationTrades_Plattformen_Import)
        Me.relationTradesWerte_Trades = New Global.System.Data.DataRelation("TradesWerte_Trades", New Global.System.Data.DataColumn() {Me.tableTradesWerte.TradeIDColumn}, New Global.System.Data.DataColumn() {Me.tableTrades.IDColumn}, False)
        Me.Relations.Add(Me.relationTradesWerte_Trades)
        Me.relationKurse_Konten_Quell = New Global.System.Data.DataRelation("Kurse_Konten_Quell", New Global.System.Data.DataColumn() {Me.tableKurse.QuellKontoIDColumn}, New Global.System.Data.DataColumn() {Me.tableKonten.IDColumn}, False)
        Me.Relations.Add(Me.relationKurse_Konten_Quell)
        Me.relationKurse_Konten_Ziel = New Global.System.Data.DataRelation("Kurse_Konten_Ziel", New Global.System.Data.DataColumn() {Me.tableKurse.ZielKontoIDColumn}, New Global.System.Data.DataColumn() {Me.tableKonten.IDColumn}, False)
        Me.Relations.Add(Me.relationKurse_Konten_Ziel)
        Me.relationApiDaten_Plattformen = New Global.System.Data.DataRelation("ApiDaten_Plattformen", New Global.System.Data.DataColumn() {Me.tableApiDaten.PlattformIDColumn}, New Global.System.Data.DataColumn() {Me.tablePlattformen.IDColumn}, False)
        Me.Relations.Add(Me.relationApiDaten_Plattformen)
        Me.relationBestaende_Konten = New Global.System.Data.DataRelation("Bestaende_Konten", New Global.System.Data.DataColumn() {Me.tableBestaende.KontoIDColumn}, New Global.System.Data.DataColumn() {Me.tableKonten.IDColumn}, False)
        Me.Relations.Add(Me.relationBestaende_Konten)
        Me.relationBestaende_Plattformen = New Global.System.Data.DataRelation("Bestaende_Plattformen", New Global.System.Data.DataColumn() {Me.tableBestaende.PlattformIDColumn}, New Global.System.Data.DataColumn() {Me.tablePlattformen.IDColumn}, False)
        Me.Relations.Add(Me.relationBestaende_Plattformen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Versions() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImporte() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKalkulationen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKonten() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlattformen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSzenarien() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTrades() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTradeTypen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_GainingsReportDaily() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_ZugangAbgang() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKurse() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Importe() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Trades() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Plattformen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Konten() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTradesWerte() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Kurse() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeApiDaten() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKonfiguration() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Transfers() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Berechnungen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBestaende() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVW_Gainings() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTradeTx() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImportPlattformen() As Boolean
        Return False
    End Function
    
End Class

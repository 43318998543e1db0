Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class CoinTracerDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TradesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TradesRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnSourceID As Global.System.Data.DataColumn

        Private columnZeitpunkt As Global.System.Data.DataColumn

        Private columnTradeTypID As Global.System.Data.DataColumn

        Private columnQuellPlattformID As Global.System.Data.DataColumn

        Private columnQuellBetrag As Global.System.Data.DataColumn

        Private columnQuellBetragNachGebuehr As Global.System.Data.DataColumn

        Private columnQuellKontoID As Global.System.Data.DataColumn

        Private columnZielPlattformID As Global.System.Data.DataColumn

        Private columnZielBetrag As Global.System.Data.DataColumn

        Private columnZielKontoID As Global.System.Data.DataColumn

        Private columnWertEUR As Global.System.Data.DataColumn

        Private columnInfo As Global.System.Data.DataColumn

        Private columnBetragNachGebuehr As Global.System.Data.DataColumn

        Private columnImportPlattformID As Global.System.Data.DataColumn

        Private columnImportID As Global.System.Data.DataColumn

        Private columnRefTradeID As Global.System.Data.DataColumn

        Private columnInTradeID As Global.System.Data.DataColumn

        Private columnOutTradeID As Global.System.Data.DataColumn

        Private columnZeitpunktZiel As Global.System.Data.DataColumn

        Private columnEntwertet As Global.System.Data.DataColumn

        Private columnSteuerirrelevant As Global.System.Data.DataColumn

        Private columnKommentar As Global.System.Data.DataColumn

        Private columnInZeitpunkt As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Trades"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeitpunktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeitpunkt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TradeTypIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeTypID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QuellPlattformIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuellPlattformID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QuellBetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuellBetrag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QuellBetragNachGebuehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuellBetragNachGebuehr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QuellKontoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuellKontoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZielPlattformIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZielPlattformID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZielBetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZielBetrag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZielKontoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZielKontoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property WertEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWertEUR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BetragNachGebuehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetragNachGebuehr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ImportPlattformIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportPlattformID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RefTradeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefTradeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InTradeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInTradeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OutTradeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTradeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZeitpunktZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeitpunktZiel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EntwertetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntwertet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SteuerirrelevantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerirrelevant
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InZeitpunktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInZeitpunkt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TradesRow
            Get
                Return CType(Me.Rows(index), TradesRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TradesRowChanging As TradesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TradesRowChanged As TradesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TradesRowDeleting As TradesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event TradesRowDeleted As TradesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddTradesRow(ByVal row As TradesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddTradesRow(ByVal SourceID As String, ByVal Zeitpunkt As Date, ByVal TradeTypID As Long, ByVal QuellPlattformID As Long, ByVal QuellBetrag As Decimal, ByVal QuellBetragNachGebuehr As Decimal, ByVal QuellKontoID As Long, ByVal ZielPlattformID As Long, ByVal ZielBetrag As Decimal, ByVal ZielKontoID As Long, ByVal WertEUR As Decimal, ByVal Info As String, ByVal BetragNachGebuehr As Decimal, ByVal ImportPlattformID As Long, ByVal ImportID As Long, ByVal RefTradeID As Long, ByVal InTradeID As Long, ByVal OutTradeID As Long, ByVal ZeitpunktZiel As Date, ByVal Entwertet As Boolean, ByVal Steuerirrelevant As Boolean, ByVal Kommentar As String, ByVal InZeitpunkt As Date) As TradesRow
            Dim rowTradesRow As TradesRow = CType(Me.NewRow, TradesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SourceID, Zeitpunkt, TradeTypID, QuellPlattformID, QuellBetrag, QuellBetragNachGebuehr, QuellKontoID, ZielPlattformID, ZielBetrag, ZielKontoID, WertEUR, Info, BetragNachGebuehr, ImportPlattformID, ImportID, RefTradeID, InTradeID, OutTradeID, ZeitpunktZiel, Entwertet, Steuerirrelevant, Kommentar, InZeitpunkt}
            rowTradesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTradesRow)
            Return rowTradesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByID(ByVal ID As Long) As TradesRow
            Return CType(Me.Rows.Find(New Object() {ID}), TradesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TradesDataTable = CType(MyBase.Clone, TradesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TradesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSourceID = MyBase.Columns("SourceID")
            Me.columnZeitpunkt = MyBase.Columns("Zeitpunkt")
            Me.columnTradeTypID = MyBase.Columns("TradeTypID")
            Me.columnQuellPlattformID = MyBase.Columns("QuellPlattformID")
            Me.columnQuellBetrag = MyBase.Columns("QuellBetrag")
            Me.columnQuellBetragNachGebuehr = MyBase.Columns("QuellBetragNachGebuehr")
            Me.columnQuellKontoID = MyBase.Columns("QuellKontoID")
            Me.columnZielPlattformID = MyBase.Columns("ZielPlattformID")
            Me.columnZielBetrag = MyBase.Columns("ZielBetrag")
            Me.columnZielKontoID = MyBase.Columns("ZielKontoID")
            Me.columnWertEUR = MyBase.Columns("WertEUR")
            Me.columnInfo = MyBase.Columns("Info")
            Me.columnBetragNachGebuehr = MyBase.Columns("BetragNachGebuehr")
            Me.columnImportPlattformID = MyBase.Columns("ImportPlattformID")
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnRefTradeID = MyBase.Columns("RefTradeID")
            Me.columnInTradeID = MyBase.Columns("InTradeID")
            Me.columnOutTradeID = MyBase.Columns("OutTradeID")
            Me.columnZeitpunktZiel = MyBase.Columns("ZeitpunktZiel")
            Me.columnEntwertet = MyBase.Columns("Entwertet")
            Me.columnSteuerirrelevant = MyBase.Columns("Steuerirrelevant")
            Me.columnKommentar = MyBase.Columns("Kommentar")
            Me.columnInZeitpunkt = MyBase.Columns("InZeitpunkt")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSourceID = New Global.System.Data.DataColumn("SourceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceID)
            Me.columnZeitpunkt = New Global.System.Data.DataColumn("Zeitpunkt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeitpunkt)
            Me.columnTradeTypID = New Global.System.Data.DataColumn("TradeTypID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeTypID)
            Me.columnQuellPlattformID = New Global.System.Data.DataColumn("QuellPlattformID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuellPlattformID)
            Me.columnQuellBetrag = New Global.System.Data.DataColumn("QuellBetrag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuellBetrag)
            Me.columnQuellBetragNachGebuehr = New Global.System.Data.DataColumn("QuellBetragNachGebuehr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuellBetragNachGebuehr)
            Me.columnQuellKontoID = New Global.System.Data.DataColumn("QuellKontoID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuellKontoID)
            Me.columnZielPlattformID = New Global.System.Data.DataColumn("ZielPlattformID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZielPlattformID)
            Me.columnZielBetrag = New Global.System.Data.DataColumn("ZielBetrag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZielBetrag)
            Me.columnZielKontoID = New Global.System.Data.DataColumn("ZielKontoID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZielKontoID)
            Me.columnWertEUR = New Global.System.Data.DataColumn("WertEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWertEUR)
            Me.columnInfo = New Global.System.Data.DataColumn("Info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfo)
            Me.columnBetragNachGebuehr = New Global.System.Data.DataColumn("BetragNachGebuehr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetragNachGebuehr)
            Me.columnImportPlattformID = New Global.System.Data.DataColumn("ImportPlattformID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportPlattformID)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnRefTradeID = New Global.System.Data.DataColumn("RefTradeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefTradeID)
            Me.columnInTradeID = New Global.System.Data.DataColumn("InTradeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInTradeID)
            Me.columnOutTradeID = New Global.System.Data.DataColumn("OutTradeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTradeID)
            Me.columnZeitpunktZiel = New Global.System.Data.DataColumn("ZeitpunktZiel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeitpunktZiel)
            Me.columnEntwertet = New Global.System.Data.DataColumn("Entwertet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntwertet)
            Me.columnSteuerirrelevant = New Global.System.Data.DataColumn("Steuerirrelevant", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerirrelevant)
            Me.columnKommentar = New Global.System.Data.DataColumn("Kommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar)
            Me.columnInZeitpunkt = New Global.System.Data.DataColumn("InZeitpunkt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInZeitpunkt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnSourceID.MaxLength = 2147483647
            Me.columnTradeTypID.DefaultValue = CType(0, Long)
            Me.columnInfo.MaxLength = 2147483647
            Me.columnKommentar.MaxLength = 200
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewTradesRow() As TradesRow
            Return CType(Me.NewRow, TradesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TradesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TradesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TradesRowChangedEvent) Is Nothing) Then
                RaiseEvent TradesRowChanged(Me, New TradesRowChangeEvent(CType(e.Row, TradesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TradesRowChangingEvent) Is Nothing) Then
                RaiseEvent TradesRowChanging(Me, New TradesRowChangeEvent(CType(e.Row, TradesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TradesRowDeletedEvent) Is Nothing) Then
                RaiseEvent TradesRowDeleted(Me, New TradesRowChangeEvent(CType(e.Row, TradesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TradesRowDeletingEvent) Is Nothing) Then
                RaiseEvent TradesRowDeleting(Me, New TradesRowChangeEvent(CType(e.Row, TradesRow), e.Action))
            End If
        End Sub

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTradesRow(ByVal row As TradesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CoinTracerDataSet = New CoinTracerDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TradesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                    
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                        
                        
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class

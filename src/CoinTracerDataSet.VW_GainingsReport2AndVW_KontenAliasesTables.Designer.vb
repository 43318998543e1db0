Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class CoinTracerDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VW_GainingsReport2DataTable
        Inherits Global.System.Data.TypedTableBase(Of VW_GainingsReport2Row)
        
        Private columnVorgang As Global.System.Data.DataColumn
        
        Private columnZeitpunkt As Global.System.Data.DataColumn
        
        Private columnArt As Global.System.Data.DataColumn
        
        Private columnPlattform As Global.System.Data.DataColumn
        
        Private _columnCoin_Art As Global.System.Data.DataColumn
        
        Private _columnCoin_Menge As Global.System.Data.DataColumn
        
        Private columnZahlmittel As Global.System.Data.DataColumn
        
        Private columnGesamtpreis As Global.System.Data.DataColumn
        
        Private _columnCoin_Anteil As Global.System.Data.DataColumn
        
        Private columnWert_EUR As Global.System.Data.DataColumn
        
        Private columnKurs_EUR As Global.System.Data.DataColumn
        
        Private columnVorgang_Anschaffung As Global.System.Data.DataColumn
        
        Private columnAnschaffungsdatum As Global.System.Data.DataColumn
        
        Private columnKaufkurs_EUR As Global.System.Data.DataColumn
        
        Private columnKaufpreis_EUR As Global.System.Data.DataColumn
        
        Private columnVerkaufspreis_EUR As Global.System.Data.DataColumn
        
        Private columnGewinn_EUR As Global.System.Data.DataColumn
        
        Private columnSteuerfrei As Global.System.Data.DataColumn
        
        Private columnKommentar As Global.System.Data.DataColumn
        
        Private column_SzenarioID As Global.System.Data.DataColumn
        
        Private column_QuellPlattformID As Global.System.Data.DataColumn
        
        Private column_ZielPlattformID As Global.System.Data.DataColumn
        
        Private column_Steuerfrei As Global.System.Data.DataColumn
        
        Private column_TradeTyp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VW_GainingsReport2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VorgangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorgang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeitpunktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeitpunkt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlattformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlattform
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Coin_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCoin_Art
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Coin_MengeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCoin_Menge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZahlmittelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZahlmittel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GesamtpreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGesamtpreis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Coin_AnteilColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCoin_Anteil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Wert_EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWert_EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kurs_EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurs_EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Vorgang_AnschaffungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorgang_Anschaffung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnschaffungsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnschaffungsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kaufkurs_EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaufkurs_EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kaufpreis_EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaufpreis_EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Verkaufspreis_EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerkaufspreis_EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Gewinn_EURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGewinn_EUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerfreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerfrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SzenarioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_SzenarioID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _QuellPlattformIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_QuellPlattformID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ZielPlattformIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_ZielPlattformID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SteuerfreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Steuerfrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _TradeTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_TradeTyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VW_GainingsReport2Row
            Get
                Return CType(Me.Rows(index),VW_GainingsReport2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_GainingsReport2RowChanging As VW_GainingsReport2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_GainingsReport2RowChanged As VW_GainingsReport2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_GainingsReport2RowDeleting As VW_GainingsReport2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_GainingsReport2RowDeleted As VW_GainingsReport2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVW_GainingsReport2Row(ByVal row As VW_GainingsReport2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVW_GainingsReport2Row(ByVal Vorgang As Long, ByVal Zeitpunkt As Date, ByVal Art As String, ByVal Plattform As Object, ByVal _Coin_Art As String, ByVal _Coin_Menge As Object, ByVal Zahlmittel As Object, ByVal Gesamtpreis As Object, ByVal _Coin_Anteil As Object, ByVal Wert_EUR As Object, ByVal Kurs_EUR As Object, ByVal Vorgang_Anschaffung As Object, ByVal Anschaffungsdatum As Date, ByVal Kaufkurs_EUR As Object, ByVal Kaufpreis_EUR As Object, ByVal Verkaufspreis_EUR As Object, ByVal Gewinn_EUR As Object, ByVal Steuerfrei As String, ByVal Kommentar As String, ByVal _SzenarioID As Long, ByVal _QuellPlattformID As Long, ByVal _ZielPlattformID As Long, ByVal _Steuerfrei As Long, ByVal _TradeTyp As Long) As VW_GainingsReport2Row
            Dim rowVW_GainingsReport2Row As VW_GainingsReport2Row = CType(Me.NewRow,VW_GainingsReport2Row)
            Dim columnValuesArray() As Object = New Object() {Vorgang, Zeitpunkt, Art, Plattform, _Coin_Art, _Coin_Menge, Zahlmittel, Gesamtpreis, _Coin_Anteil, Wert_EUR, Kurs_EUR, Vorgang_Anschaffung, Anschaffungsdatum, Kaufkurs_EUR, Kaufpreis_EUR, Verkaufspreis_EUR, Gewinn_EUR, Steuerfrei, Kommentar, _SzenarioID, _QuellPlattformID, _ZielPlattformID, _Steuerfrei, _TradeTyp}
            rowVW_GainingsReport2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVW_GainingsReport2Row)
            Return rowVW_GainingsReport2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VW_GainingsReport2DataTable = CType(MyBase.Clone,VW_GainingsReport2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VW_GainingsReport2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVorgang = MyBase.Columns("Vorgang")
            Me.columnZeitpunkt = MyBase.Columns("Zeitpunkt")
            Me.columnArt = MyBase.Columns("Art")
            Me.columnPlattform = MyBase.Columns("Plattform")
            Me._columnCoin_Art = MyBase.Columns("Coin-Art")
            Me._columnCoin_Menge = MyBase.Columns("Coin-Menge")
            Me.columnZahlmittel = MyBase.Columns("Zahlmittel")
            Me.columnGesamtpreis = MyBase.Columns("Gesamtpreis")
            Me._columnCoin_Anteil = MyBase.Columns("Coin-Anteil")
            Me.columnWert_EUR = MyBase.Columns("Wert EUR")
            Me.columnKurs_EUR = MyBase.Columns("Kurs EUR")
            Me.columnVorgang_Anschaffung = MyBase.Columns("Vorgang Anschaffung")
            Me.columnAnschaffungsdatum = MyBase.Columns("Anschaffungsdatum")
            Me.columnKaufkurs_EUR = MyBase.Columns("Kaufkurs EUR")
            Me.columnKaufpreis_EUR = MyBase.Columns("Kaufpreis EUR")
            Me.columnVerkaufspreis_EUR = MyBase.Columns("Verkaufspreis EUR")
            Me.columnGewinn_EUR = MyBase.Columns("Gewinn EUR")
            Me.columnSteuerfrei = MyBase.Columns("Steuerfrei")
            Me.columnKommentar = MyBase.Columns("Kommentar")
            Me.column_SzenarioID = MyBase.Columns("_SzenarioID")
            Me.column_QuellPlattformID = MyBase.Columns("_QuellPlattformID")
            Me.column_ZielPlattformID = MyBase.Columns("_ZielPlattformID")
            Me.column_Steuerfrei = MyBase.Columns("_Steuerfrei")
            Me.column_TradeTyp = MyBase.Columns("_TradeTyp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVorgang = New Global.System.Data.DataColumn("Vorgang", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgang)
            Me.columnZeitpunkt = New Global.System.Data.DataColumn("Zeitpunkt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeitpunkt)
            Me.columnArt = New Global.System.Data.DataColumn("Art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt)
            Me.columnPlattform = New Global.System.Data.DataColumn("Plattform", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlattform)
            Me._columnCoin_Art = New Global.System.Data.DataColumn("Coin-Art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCoin_Art.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCoin_Art")
            Me._columnCoin_Art.ExtendedProperties.Add("Generator_UserColumnName", "Coin-Art")
            MyBase.Columns.Add(Me._columnCoin_Art)
            Me._columnCoin_Menge = New Global.System.Data.DataColumn("Coin-Menge", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCoin_Menge.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCoin_Menge")
            Me._columnCoin_Menge.ExtendedProperties.Add("Generator_UserColumnName", "Coin-Menge")
            MyBase.Columns.Add(Me._columnCoin_Menge)
            Me.columnZahlmittel = New Global.System.Data.DataColumn("Zahlmittel", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlmittel)
            Me.columnGesamtpreis = New Global.System.Data.DataColumn("Gesamtpreis", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtpreis)
            Me._columnCoin_Anteil = New Global.System.Data.DataColumn("Coin-Anteil", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCoin_Anteil.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCoin_Anteil")
            Me._columnCoin_Anteil.ExtendedProperties.Add("Generator_UserColumnName", "Coin-Anteil")
            MyBase.Columns.Add(Me._columnCoin_Anteil)
            Me.columnWert_EUR = New Global.System.Data.DataColumn("Wert EUR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWert_EUR)
            Me.columnKurs_EUR = New Global.System.Data.DataColumn("Kurs EUR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurs_EUR)
            Me.columnVorgang_Anschaffung = New Global.System.Data.DataColumn("Vorgang Anschaffung", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgang_Anschaffung)
            Me.columnAnschaffungsdatum = New Global.System.Data.DataColumn("Anschaffungsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnschaffungsdatum)
            Me.columnKaufkurs_EUR = New Global.System.Data.DataColumn("Kaufkurs EUR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaufkurs_EUR)
            Me.columnKaufpreis_EUR = New Global.System.Data.DataColumn("Kaufpreis EUR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaufpreis_EUR)
            Me.columnVerkaufspreis_EUR = New Global.System.Data.DataColumn("Verkaufspreis EUR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerkaufspreis_EUR)
            Me.columnGewinn_EUR = New Global.System.Data.DataColumn("Gewinn EUR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGewinn_EUR)
            Me.columnSteuerfrei = New Global.System.Data.DataColumn("Steuerfrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerfrei)
            Me.columnKommentar = New Global.System.Data.DataColumn("Kommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar)
            Me.column_SzenarioID = New Global.System.Data.DataColumn("_SzenarioID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_SzenarioID)
            Me.column_QuellPlattformID = New Global.System.Data.DataColumn("_QuellPlattformID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_QuellPlattformID)
            Me.column_ZielPlattformID = New Global.System.Data.DataColumn("_ZielPlattformID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_ZielPlattformID)
            Me.column_Steuerfrei = New Global.System.Data.DataColumn("_Steuerfrei", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Steuerfrei)
            Me.column_TradeTyp = New Global.System.Data.DataColumn("_TradeTyp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_TradeTyp)
            Me.columnVorgang.ReadOnly = true
            Me.columnZeitpunkt.ReadOnly = true
            Me.columnArt.ReadOnly = true
            Me.columnArt.MaxLength = 50
            Me.columnPlattform.ReadOnly = true
            Me._columnCoin_Art.ReadOnly = true
            Me._columnCoin_Menge.ReadOnly = true
            Me.columnZahlmittel.ReadOnly = true
            Me.columnGesamtpreis.ReadOnly = true
            Me._columnCoin_Anteil.ReadOnly = true
            Me.columnWert_EUR.ReadOnly = true
            Me.columnKurs_EUR.ReadOnly = true
            Me.columnVorgang_Anschaffung.ReadOnly = true
            Me.columnAnschaffungsdatum.ReadOnly = true
            Me.columnKaufkurs_EUR.ReadOnly = true
            Me.columnKaufpreis_EUR.ReadOnly = true
            Me.columnVerkaufspreis_EUR.ReadOnly = true
            Me.columnGewinn_EUR.ReadOnly = true
            Me.columnSteuerfrei.ReadOnly = true
            Me.columnKommentar.ReadOnly = true
            Me.column_SzenarioID.ReadOnly = true
            Me.column_QuellPlattformID.ReadOnly = true
            Me.column_ZielPlattformID.ReadOnly = true
            Me.column_Steuerfrei.ReadOnly = true
            Me.column_TradeTyp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVW_GainingsReport2Row() As VW_GainingsReport2Row
            Return CType(Me.NewRow,VW_GainingsReport2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VW_GainingsReport2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VW_GainingsReport2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VW_GainingsReport2RowChangedEvent) Is Nothing) Then
                RaiseEvent VW_GainingsReport2RowChanged(Me, New VW_GainingsReport2RowChangeEvent(CType(e.Row,VW_GainingsReport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VW_GainingsReport2RowChangingEvent) Is Nothing) Then
                RaiseEvent VW_GainingsReport2RowChanging(Me, New VW_GainingsReport2RowChangeEvent(CType(e.Row,VW_GainingsReport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VW_GainingsReport2RowDeletedEvent) Is Nothing) Then
                RaiseEvent VW_GainingsReport2RowDeleted(Me, New VW_GainingsReport2RowChangeEvent(CType(e.Row,VW_GainingsReport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VW_GainingsReport2RowDeletingEvent) Is Nothing) Then
                RaiseEvent VW_GainingsReport2RowDeleting(Me, New VW_GainingsReport2RowChangeEvent(CType(e.Row,VW_GainingsReport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVW_GainingsReport2Row(ByVal row As VW_GainingsReport2Row)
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
            attribute2.FixedValue = "VW_GainingsReport2DataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VW_KontenAliasesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VW_KontenAliasesRow)
        
        Private _columnKonto_Code As Global.System.Data.DataColumn
        
        Private _columnKonto_Alias As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VW_KontenAliases"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Konto_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKonto_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Konto_AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKonto_Alias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VW_KontenAliasesRow
            Get
                Return CType(Me.Rows(index),VW_KontenAliasesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_KontenAliasesRowChanging As VW_KontenAliasesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_KontenAliasesRowChanged As VW_KontenAliasesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_KontenAliasesRowDeleting As VW_KontenAliasesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VW_KontenAliasesRowDeleted As VW_KontenAliasesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVW_KontenAliasesRow(ByVal row As VW_KontenAliasesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVW_KontenAliasesRow(ByVal _Konto_Code As String, ByVal _Konto_Alias As String) As VW_KontenAliasesRow
            Dim rowVW_KontenAliasesRow As VW_KontenAliasesRow = CType(Me.NewRow,VW_KontenAliasesRow)
            Dim columnValuesArray() As Object = New Object() {_Konto_Code, _Konto_Alias}
            rowVW_KontenAliasesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVW_KontenAliasesRow)
            Return rowVW_KontenAliasesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy_Konto_Code_Konto_Alias(ByVal _Konto_Code As String, ByVal _Konto_Alias As String) As VW_KontenAliasesRow
            Return CType(Me.Rows.Find(New Object() {_Konto_Code, _Konto_Alias}),VW_KontenAliasesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VW_KontenAliasesDataTable = CType(MyBase.Clone,VW_KontenAliasesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VW_KontenAliasesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnKonto_Code = MyBase.Columns("Konto-Code")
            Me._columnKonto_Alias = MyBase.Columns("Konto-Alias")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnKonto_Code = New Global.System.Data.DataColumn("Konto-Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKonto_Code.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKonto_Code")
            Me._columnKonto_Code.ExtendedProperties.Add("Generator_UserColumnName", "Konto-Code")
            MyBase.Columns.Add(Me._columnKonto_Code)
            Me._columnKonto_Alias = New Global.System.Data.DataColumn("Konto-Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKonto_Alias.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKonto_Alias")
            Me._columnKonto_Alias.ExtendedProperties.Add("Generator_UserColumnName", "Konto-Alias")
            MyBase.Columns.Add(Me._columnKonto_Alias)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnKonto_Code, Me._columnKonto_Alias}, true))
            Me._columnKonto_Code.AllowDBNull = false
            Me._columnKonto_Code.ReadOnly = true
            Me._columnKonto_Code.MaxLength = 20
            Me._columnKonto_Alias.AllowDBNull = false
            Me._columnKonto_Alias.ReadOnly = true
            Me._columnKonto_Alias.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVW_KontenAliasesRow() As VW_KontenAliasesRow
            Return CType(Me.NewRow,VW_KontenAliasesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VW_KontenAliasesRow(builder)
        End Function
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VW_KontenAliasesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VW_KontenAliasesRowChangedEvent) Is Nothing) Then
                RaiseEvent VW_KontenAliasesRowChanged(Me, New VW_KontenAliasesRowChangeEvent(CType(e.Row,VW_KontenAliasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VW_KontenAliasesRowChangingEvent) Is Nothing) Then
                RaiseEvent VW_KontenAliasesRowChanging(Me, New VW_KontenAliasesRowChangeEvent(CType(e.Row,VW_KontenAliasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VW_KontenAliasesRowDeletedEvent) Is Nothing) Then
                RaiseEvent VW_KontenAliasesRowDeleted(Me, New VW_KontenAliasesRowChangeEvent(CType(e.Row,VW_KontenAliasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VW_KontenAliasesRowDeletingEvent) Is Nothing) Then
                RaiseEvent VW_KontenAliasesRowDeleting(Me, New VW_KontenAliasesRowChangeEvent(CType(e.Row,VW_KontenAliasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVW_KontenAliasesRow(ByVal row As VW_KontenAliasesRow)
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
            attribute2.FixedValue = "VW_KontenAliasesDataTable"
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

Imports System.IO
Imports CoinTracer.CoinTracerDataSetTableAdapters

''' <summary>
''' Window that makes sure a database file exists, loads the listed tables into CoinTracerDataSet,
''' and shows in grdTable whichever table is picked in cbxTables.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' The steps run in a fixed order. First the data directory is settled and the database file is
    ''' made to exist, and only then do the TableAdapters fill the dataset. Filling first would open
    ''' a connection to a file that may not exist yet.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' |DataDirectory| in My.Settings.CoinTracerCS points to the user's application data unless
        ' the host has set it already.
        If AppDomain.CurrentDomain.GetData("DataDirectory") Is Nothing Then
            ' On a first start this subfolder of the roaming application data may not exist yet;
            ' the lines below create it before the default database is written there.
            AppDomain.CurrentDomain.SetData("DataDirectory", Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.ProductName))
        End If
        ' Read back rather than reused from above, so a value set by the host is honoured the same
        ' way as the one set here.
        Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        ' The builder pulls DataSource out of the connection string, and the placeholder is then
        ' swapped textually. For example, a DataSource of "|DataDirectory|\CoinTracer.db" with the
        ' directory "C:\d" becomes "C:\d\CoinTracer.db". A DataSource without the placeholder
        ' passes through unchanged.
        Dim dbFile As String = New System.Data.SQLite.SQLiteConnectionStringBuilder(My.Settings.CoinTracerCS).DataSource.Replace("|DataDirectory|", dataDirectory)
        ' An existing file is never overwritten, so rows written during earlier runs survive a
        ' restart.
        If Not File.Exists(dbFile) Then
            ' CreateDirectory does nothing when the folder already exists.
            Directory.CreateDirectory(Path.GetDirectoryName(dbFile))
            ' The new file is a byte-for-byte copy of the embedded default database.
            File.WriteAllBytes(dbFile, My.Resources.cointracerDefault)
        End If

        ' Each table gets a fresh adapter that is only used for this one Fill. No adapter is kept,
        ' so nothing here can later write changes back.
        With CoinTracerDataSet
            Call New _VersionsTableAdapter().Fill(._Versions)
            Call New KalkulationenTableAdapter().Fill(.Kalkulationen)
            Call New SzenarienTableAdapter().Fill(.Szenarien)
            Call New TradeTypenTableAdapter().Fill(.TradeTypen)
            Call New VW_GainingsReportDailyTableAdapter().Fill(.VW_GainingsReportDaily)
            Call New VW_ZugangAbgangTableAdapter().Fill(.VW_ZugangAbgang)
            Call New VW_ImporteTableAdapter().Fill(.VW_Importe)
            Call New VW_TradesTableAdapter().Fill(.VW_Trades)
            Call New VW_PlattformenTableAdapter().Fill(.VW_Plattformen)
            Call New VW_KontenTableAdapter().Fill(.VW_Konten)
            Call New VW_KurseTableAdapter().Fill(.VW_Kurse)
            Call New ApiDatenTableAdapter().Fill(.ApiDaten)
            Call New KonfigurationTableAdapter().Fill(.Konfiguration)
            Call New VW_TransfersTableAdapter().Fill(.VW_Transfers)
            Call New VW_BerechnungenTableAdapter().Fill(.VW_Berechnungen)
            Call New BestaendeTableAdapter().Fill(.Bestaende)
            Call New ImportPlattformenTableAdapter().Fill(.ImportPlattformen)
            Call New KontenAliasesTableAdapter().Fill(.KontenAliases)
            Call New ApiPlattformenTableAdapter().Fill(.ApiPlattformen)
            ' This list must name the same tables as the Fill calls above; a table left out here
            ' never appears in the picker.
            For Each table As DataTable In {._Versions, .Kalkulationen, .Szenarien, .TradeTypen, .VW_GainingsReportDaily, .VW_ZugangAbgang,
                    .VW_Importe, .VW_Trades, .VW_Plattformen, .VW_Konten, .VW_Kurse, .ApiDaten, .Konfiguration, .VW_Transfers,
                    .VW_Berechnungen, .Bestaende, .ImportPlattformen, .KontenAliases, .ApiPlattformen}
                ' The entries are table names because the SelectedIndexChanged handler uses the
                ' chosen entry directly as the grid's DataMember.
                cbxTables.Items.Add(table.TableName)
            Next
        End With
        ' Selecting the first entry raises SelectedIndexChanged, so the grid opens on "_Versions"
        ' without any user action.
        cbxTables.SelectedIndex = 0
    End Sub

    Private Sub cbxTables_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxTables.SelectedIndexChanged
        ' DataMember picks a table by name from the grid's data source; a name with no matching
        ' table there would not bind.
        grdTable.DataMember = CStr(cbxTables.SelectedItem)
    End Sub

End Class

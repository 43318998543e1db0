Imports System.Data.SQLite

' The tests share the process-wide |DataDirectory|, so they must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points |DataDirectory|, and with it My.Settings.CoinTracerCS, at a folder of the test's own.
''' </summary>
Friend Module TestDatabase

    Friend Function NewDataDirectory() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "CoinTracerTests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function

    ''' <summary>A new folder holding a fresh copy of the program's default database.</summary>
    Friend Function FreshDatabase() As String
        Dim folder As String = NewDataDirectory()
        File.WriteAllBytes(Path.Combine(folder, "CoinTracer.db"), Global.CoinTracer.My.Resources.cointracerDefault)
        Return folder
    End Function

    ''' <summary>Runs one statement against the database that the settings name; values bind to @p0, @p1, ...</summary>
    Friend Function Execute(sql As String, ParamArray values() As Object) As Integer
        Using connection As New SQLiteConnection(Global.CoinTracer.My.MySettings.Default.CoinTracerCS)
            connection.Open()
            Using command As New SQLiteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteNonQuery()
            End Using
        End Using
    End Function

End Module

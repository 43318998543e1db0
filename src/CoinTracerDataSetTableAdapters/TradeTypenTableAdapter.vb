Option Explicit On

Namespace CoinTracerDataSetTableAdapters
    
    Partial Public Class TradeTypenTableAdapter

        Public Overloads Function FillBySQL(dataTable As CoinTracerDataSet.TradeTypenDataTable,
                                             Optional WhereEtcExpression As String = "") As Integer
            ' Rebuilding resets the text to the default query; after the fill the text is set back
            ' to the one it had before, so no expression stays in it.
            If _commandCollection Is Nothing Or ClearBeforeFill Then InitCommandCollection()
            Dim sql As String = _commandCollection(0).CommandText
            If WhereEtcExpression.ToUpper.StartsWith("SELECT") Then                 'damit kann ein ganzer neuer SQL-Command übergeben werden; äußerst praktisch!
                _commandCollection(0).CommandText = WhereEtcExpression
            ElseIf sql.ToUpper.Contains("ORDER BY") Then
                ' Inserts the expression before ORDER BY, keeping the default sort by SortID,
                ' Bezeichnung.
                _commandCollection(0).CommandText = sql.Replace("ORDER BY", WhereEtcExpression & " ORDER BY")
            Else
                _commandCollection(0).CommandText += " " & WhereEtcExpression
            End If
            Try
                Return Fill(dataTable)
            Finally
                _commandCollection(0).CommandText = sql
            End Try
        End Function
    End Class
End Namespace

Public Class FrmMainTests

    <Fact>
    Public Sub LoadWritesTheDefaultDatabaseAndShowsItsTables()
        Dim folder As String = NewDataDirectory()
        Using form As New frmMain()
            form.Show()
            Assert.True(File.Exists(Path.Combine(folder, "CoinTracer.db")))
            Assert.Equal(3, form.CoinTracerDataSet.ApiPlattformen.Count)
            Assert.Equal(3, form.CoinTracerDataSet.ImportPlattformen.Count)
            Assert.Equal("_Versions", form.grdTable.DataMember)
        End Using

        ' What was written into the database before a start shows in the window.
        Execute("INSERT INTO Szenarien (Bezeichnung) VALUES ('Standard')")
        Using form As New frmMain()
            form.Show()
            Assert.Equal("Standard", form.CoinTracerDataSet.Szenarien.Single().Bezeichnung)
            form.cbxTables.SelectedItem = "Szenarien"
            Assert.Equal("Standard", form.grdTable.Rows(0).Cells("Bezeichnung").Value)
        End Using
    End Sub

End Class

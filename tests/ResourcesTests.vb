Imports System.Drawing
Imports System.Globalization
Imports CoinTracer.My.Resources

Public Class ResourcesTests

    <Fact>
    Public Sub EveryResourceClassFindsItsEmbeddedResources()
        Assert.False(String.IsNullOrEmpty(Strings.mainMsgWarnUnclearTransferstitle))
        Assert.False(String.IsNullOrEmpty(MyStrings.mainMsgWarnUnclearTransfersTitle))
        Assert.Equal(Strings.Cancel, MyStrings.Cancel)

        Dim icon As Bitmap = Resources.application_exit_icon
        Assert.True(icon.Width > 0)

        ' The default database is a SQLite file that the TableAdapters open.
        Assert.Equal("SQLite format 3", System.Text.Encoding.ASCII.GetString(Resources.cointracerDefault, 0, 15))
        FreshDatabase()
        Assert.Equal(3, New ApiPlattformenTableAdapter().Fill(New CoinTracerDataSet().ApiPlattformen))

        ' SQLs holds no upgrade scripts, so a step reads as Nothing.
        Assert.NotNull(SQLs.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
        Assert.Null(SQLs.db_v39_01)
    End Sub

End Class

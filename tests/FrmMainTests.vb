Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' Drives the real main window against a fresh data directory, and calls the application's
''' second-instance hook directly.
''' </summary>
Public Class FrmMainTests

    <Fact>
    Public Sub LoadWritesTheDefaultDatabaseAndShowsItsTables()
        Dim folder As String = NewDataDirectory()
        Using form As New frmMain()
            ' Show raises Load, so frmMain_Load runs and creates the database in the folder that
            ' NewDataDirectory returned.
            form.Show()
            Assert.True(File.Exists(Path.Combine(folder, "CoinTracer.db")))
            ' The default database ships with three API platforms, which both platform tables
            ' show.
            Assert.Equal(3, form.CoinTracerDataSet.ApiPlattformen.Count)
            Assert.Equal(3, form.CoinTracerDataSet.ImportPlattformen.Count)
            ' "_Versions" is the first entry, and the Load handler selects index 0.
            Assert.Equal("_Versions", form.grdTable.DataMember)
        End Using

        ' What was written into the database before a start shows in the window.
        Execute("INSERT INTO Szenarien (Bezeichnung) VALUES ('Standard')")
        ' The file now exists, so Load does not copy the default database again, and the inserted
        ' scenario shows up.
        Using form As New frmMain()
            form.Show()
            Assert.Equal("Standard", form.CoinTracerDataSet.Szenarien.Single().Bezeichnung)
            ' Setting SelectedItem raises SelectedIndexChanged, which switches the grid's
            ' DataMember to Szenarien.
            form.cbxTables.SelectedItem = "Szenarien"
            Assert.Equal("Standard", form.grdTable.Rows(0).Cells("Bezeichnung").Value)
        End Using
    End Sub

    <Fact>
    Public Sub ASecondStartWarnsAndLeavesTheOpenWindowOpen()
        NewDataDirectory()
        Dim app As New Global.CoinTracer.My.MyApplication()
        ' OnStartupNextInstance is not public, so it is fetched by reflection with NonPublic and
        ' Instance binding flags.
        Dim raise As Reflection.MethodInfo = GetType(Global.CoinTracer.My.MyApplication).GetMethod("OnStartupNextInstance", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' This is the Windows Forms Timer. Its Tick runs on the UI thread while the modal warning
        ' pumps messages, so it can close the warning and let Invoke return.
        Using form As New frmMain(), confirm As New Timer() With {.Interval = 200}
            form.Show()
            Dim warning As String = Nothing
            ' Confirms the warning once it shows.
            AddHandler confirm.Tick, Sub()
                                         ' Any open form other than the main window counts as the
                                         ' warning. ToList takes a snapshot first, because closing
                                         ' a form changes OpenForms during the loop.
                                         For Each shown As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                             warning = shown.Text
                                             shown.Close()
                                         Next
                                     End Sub
            confirm.Start()
            ' The arguments carry an empty command line and ask to bring the running instance to
            ' the foreground.
            raise.Invoke(app, {New StartupNextInstanceEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({}), True)})
            Assert.Equal("Mehrfachinstanz", warning)
            Assert.False(form.IsDisposed)
            Assert.True(form.Visible)
        End Using
    End Sub

End Class

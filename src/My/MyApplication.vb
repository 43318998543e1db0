' When the program is started again while it is already running, the running copy shows a German
' warning and then brings its window to the front.
Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            MessageBox.Show(String.Concat("Es ist bereits eine Instanz des ", System.Windows.Forms.Application.ProductName, " gestartet.") & Environment.NewLine & "Um Dateninkonsistenzen zu vermeiden, darf die Applikation nicht mehrfach parallel laufen.", "Mehrfachinstanz", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' After this handler returns, the framework activates the running instance's main
            ' form.
            e.BringToForeground = True
        End Sub
    End Class
End Namespace

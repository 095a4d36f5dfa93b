''' <summary>
''' Main window: sets its title to the application name and opens the About dialog modally over
''' itself.
''' </summary>
Public Class MainWnd
    Private Sub MainWnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = APP_NAME
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        AboutForm.ShowDialog(Me)
    End Sub
End Class

Public Class AboutForm
    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places the About box a quarter of the main window's width right of its left edge and 10
        ' pixels above its top.
        Me.Left = MainWnd.Left + MainWnd.Width / 4
        Me.Top = MainWnd.Top - 10
        lbAppName.Text = APP_NAME
        lbAppVer.Text = APP_VER
        lbAppDate.Text = APP_LAST_BUILD
        lbAppContact.Text = APP_MANUFACTOR & vbCrLf & APP_Contact_Info & vbCrLf
        lbAppWebsite.Text = APP_Website & vbCrLf
    End Sub

    Private Sub lbAppWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbAppWebsite.Click
        ' Opens the website text with the "open" verb, so the system's default handler receives
        ' it; 5 is the Win32 SW_SHOW window state.
        ShellExecute(Me.Handle, "open", APP_Website, "", "", 5)
    End Sub

    Private Sub lbAppWebsite_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbAppWebsite.MouseLeave
        ' Restores blue once the pointer leaves, so the red shown while hovering acts as a link
        ' highlight.
        lbAppWebsite.ForeColor = Color.Blue
    End Sub

    Private Sub lbAppWebsite_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbAppWebsite.MouseMove
        lbAppWebsite.ForeColor = Color.Red
    End Sub
End Class

Public Class AboutForm
    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Width / 4 is a Double, rounded when stored in Left: Left 100, Width 370 gives 192.5,
        ' stored as 192.
        Me.Left = MainWnd.Left + MainWnd.Width / 4
        Me.Top = MainWnd.Top - 10
        lbAppName.Text = APP_NAME
        lbAppVer.Text = APP_VER
        lbAppDate.Text = APP_LAST_BUILD
        Label1.Text = APP_MANUFACTOR & vbCrLf & APP_Contact_Info & vbCrLf
        Label2.Text = APP_Website & vbCrLf
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' 5 shows the opened window normally.
        ShellExecute(Me.Handle, "open", APP_Website, "", "", 5)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.ForeColor = Color.Blue
    End Sub

    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        ' Set on each move; MouseLeave restores blue.
        Label2.ForeColor = Color.Red
    End Sub
End Class

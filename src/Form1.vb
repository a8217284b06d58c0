''' <summary>
''' A window built around an embedded web browser that opens on a fixed home page and lets menu
''' items switch between fixed sites or step back and forward through history. The load handler
''' restores the last window position and size from application settings and clamps them, and the
''' closing handler writes them back, so the two share those two settings. Each non-empty handler
''' uses On Error Resume Next, so a failing navigation or settings access is skipped silently.
''' </summary>
Public Class Form1

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' These are the same two settings the load handler reads back on the next start.
        My.Settings.ApplicationPosition6 = Me.Location
        My.Settings.ApplicationSize6 = Me.Size
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        WebBrowser1.Navigate("http://facebook.com")

        ' Set Window Position and Window Size
        Me.Location = My.Settings.ApplicationPosition6
        Me.Size = My.Settings.ApplicationSize6
        ' The window is set to Normal so the restored bounds and the clamps below take effect.
        Me.WindowState = FormWindowState.Normal

        ' The limits apply one axis at a time: a saved size of 640 by 480 becomes 800 by 600,
        ' while 1024 by 500 becomes 1024 by 600.
        If Me.Width < 800 Then
            Me.Width = 800
        End If

        If Me.Height < 600 Then
            Me.Height = 600
        End If

        ' A window saved partly past the top or left screen edge is pulled back to 0 so its title
        ' bar can be reached.
        If Me.Top < 0 Then
            Me.Top = 0
        End If

        If Me.Left < 0 Then
            Me.Left = 0
        End If
    End Sub

    Private Sub TwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem.Click
        On Error Resume Next
        WebBrowser1.Navigate("http://twitter.com")
    End Sub

    Private Sub FaceBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceBookToolStripMenuItem.Click
        On Error Resume Next
        WebBrowser1.Navigate("http://facebook.com")
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        On Error Resume Next
        ' Back and Forward step through the embedded browser's own history.
        WebBrowser1.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        On Error Resume Next
        WebBrowser1.GoForward()
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouTubeToolStripMenuItem.Click
        On Error Resume Next
        WebBrowser1.Navigate("http://youtube.com")
    End Sub

    Private Sub SocialMediaNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocialMediaNewsToolStripMenuItem.Click
        On Error Resume Next
        WebBrowser1.Navigate("http://socialmedianews.me")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        On Error Resume Next
        WebBrowser1.Navigate("http://app-home.example")
    End Sub
End Class

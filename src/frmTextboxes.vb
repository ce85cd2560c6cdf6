Public Class frmTextboxes

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close() 'Quit the application
    End Sub

    ''' <summary>
    ''' Passing a URL to Process.Start opens it in the system's default browser.
    ''' </summary>
    Private Sub lnkURL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkURL.LinkClicked
        'Start the web browser with my web site
        Process.Start("http://www.solralio.example")
    End Sub
End Class

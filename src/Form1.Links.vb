' Each Click handler here opens a fixed web address by passing it to Process.Start, and the
' handlers share no state and need no call order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SteuertippsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SteuertippsToolStripMenuItem.Click
        ' The value returned by Process.Start is ignored, so the form neither waits for nor tracks
        ' the opened page.
        Process.Start("http://www.taxadvice.example/steuertipps.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1, Button5 and Button6 open pages on the same site and differ only in the path
        ' after the host.
        Process.Start("http://steuer.org/%C2%A7-32a-einkommensteuertarif/")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start("http://steuer.org/%C2%A7-32b-progressionsvorbehalt/")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start("http://steuer.org/%C2%A7-34-auserordentliche-einkunfte/")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Process.Start("http://www.taxadvisor.example/einkommensteuererklaerung.html")
    End Sub

    Private Sub SteuerorgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteuerorgToolStripMenuItem.Click
        ' This menu item and the next open site roots rather than specific pages.
        Process.Start("http://steuer.org")
    End Sub

    Private Sub SteuernachrichtenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteuernachrichtenToolStripMenuItem.Click
        Process.Start("http://blog.steuer.org")
    End Sub

End Class

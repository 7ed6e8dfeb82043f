' Code-behind for the main window: on load it sets URL tooltips, presets three selection lists
' and, if a network is present, sends one web request; two handlers hand a web page and the
' calculator to the operating system.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method in this class attach to these controls through a Handles clause.
    ''' </summary>
    Friend WithEvents SteuerklassenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UmsatzsteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteuerinfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteuertermineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteuerlexikonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechnungswesenlexikonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExistenzgründerHandbuchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteuertippsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SteuerorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteuernachrichtenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolTip1.SetToolTip(PictureBox1, "http://rechner.steuerportal.example")
        ToolTip1.SetToolTip(PictureBox2, "http://softwarehaus.example")
        ToolTip1.SetToolTip(LinkLabel1, "http://www.steuerberatung.example")

        'Combobox Initialisierung
        e_jahr.SelectedItem = "2013"
        ' Selection matches by equality, so "0,0" and "9%" must equal the list entries exactly,
        ' comma decimal and percent sign included.
        e_zkf.SelectedItem = "0,0"
        e_kist.SelectedItem = "9%"

        'Programmstart
        If SystemInformation.Network Then
            ' This browser is never added to a form, so the page loads unseen and only the request
            ' matters.
            Dim webc As New WebBrowser
            webc.Navigate("http://softwarehaus.example/prog.php?type=einkommensteuer_rechner_1_0_0_11")
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' With a URL, Process.Start opens the system's default browser.
        System.Diagnostics.Process.Start("http://www.steuerberatung.example/einkommensteuererklaerung_Kinder.html")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The bare name is resolved through the system search path.
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

End Class

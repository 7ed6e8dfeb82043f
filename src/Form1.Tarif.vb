' Computes child-benefit totals, runs a piecewise income-tax formula for a single income and for a
' split (halved) income, and writes rounded amounts into the form's text boxes; it also opens web
' pages from picture and menu clicks. All data moves through form fields shared with other code,
' not through parameters or return values. tarifrechnung derives x from zve for the year index j,
' and rechnen reads x and leaves its answer in result; tarifrechnung then stores that as res1
' (single) and res2 (splitting). ausgabe only reads fields that other code has already filled (c6,
' e6, k6, c7, e7, k7, brutto, euro, proz).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Kindergeld()
        '***Berechnung Kindergeld

        Dim kgtarif() As Integer = {0, 3000, 3000, 3600, 4200}
        ' The checks below run in order and each match replaces the whole table, so the last true
        ' condition wins; for example, jret above 9 overrides the jret above 7 table.
        If j > 0 Then
            kgtarif = {0, 3240, 3240, 3600, 4200}
        End If
        If j > 2 Then
            kgtarif = {0, 1848, 1848, 1848, 2148}
        End If
        If jret > 7 Then kgtarif = {0, 1968, 1968, 2040, 2340}
        If jret > 9 Then kgtarif = {0, 2208, 2208, 2280, 2580}

        kigeld = 0
        ' Each child beyond the third gets kgtarif(4), and zkf is capped at 3 so the loop only
        ' covers positions 1 to 3. With zkf 4.5 and the first table: 4200*1.5 = 6300, then
        ' 3000+3000+3600 gives 15900.
        If zkf > 3 Then
            kigeld = kgtarif(4) * (zkf - 3)
            zkf = 3
        End If
        ' Index 0 of the table is never read, and a zkf of zero or less gives no iterations, which
        ' leaves kigeld at 0.
        For i = 1 To Math.Floor(zkf)
            kigeld = kigeld + kgtarif(i)
        Next
        ' Any fractional part counts as half of the next position's amount. With zkf 2.5 and the
        ' first table: 3000+3000 plus 3600/2 gives 7800.
        If zkf <> CInt(zkf) Then kigeld = kigeld + kgtarif(Math.Floor(zkf) + 1) * 1 / 2
        kigeld = Math.Floor(kigeld)
    End Sub

    Private Sub ausgabe()
        '**********************Ungerundete Ausgabe

        gst = Math.Floor(c6 * 100 / euro) / 100
        ' Each amount is converted by euro and then truncated, not rounded, to cents; for example,
        ' 1234.567 becomes 123456.7, which floors to 123456 and gives 1234.56.
        gsol = Math.Floor(e6 * 100 / euro) / 100
        spst = Math.Floor(c7 * 100 / euro) / 100
        spsol = Math.Floor(e7 * 100 / euro) / 100
        ' The k amounts are also scaled by proz, and any negative result is clamped to zero.
        gki = Math.Max(0, Math.Floor(k6 / euro * 100 * proz) / 100)
        spki = Math.Max(0, Math.Floor(k7 / euro * 100 * proz) / 100)

        ' Two decimals with group separators; the separator characters follow the current culture.
        Dim myFormat As String = "{0:#,##0.00}"
        TextBox_c6.Text = String.Format(myFormat, gst) & " " & waehr
        TextBox_e6.Text = String.Format(myFormat, gsol) & " " & waehr
        TextBox_k6.Text = String.Format(myFormat, gki) & " " & waehr
        TextBox_c7.Text = String.Format(myFormat, spst) & " " & waehr
        TextBox_e7.Text = String.Format(myFormat, spsol) & " " & waehr
        TextBox_k7.Text = String.Format(myFormat, spki) & " " & waehr

        ' Math.Round defaults to banker's rounding, so an exact half cent rounds to the even cent.
        gstw = Math.Round((gst + gsol + gki) * 100) / 100
        TextBox_gst.Text = String.Format(myFormat, gstw) & " " & waehr
        spstw = Math.Round((spst + spsol + spki) * 100) / 100
        TextBox_spst.Text = String.Format(myFormat, spstw) & " " & waehr

        ' Net is brutto converted by euro, minus the already truncated components, so the three
        ' shown parts add up to the shown deduction.
        Dim gnet = Math.Round((((brutto / euro) - (gst + gsol + gki)) * 100)) / 100
        Dim spnet = Math.Round((((brutto / euro) - (spst + spsol + spki)) * 100)) / 100

        If Not IsNumeric(gnet) Then gnet = 0
        If Not IsNumeric(spnet) Then spnet = 0

        TextBox_gnet.Text = String.Format(myFormat, gnet) & " " & waehr
        TextBox_spnet.Text = String.Format(myFormat, spnet) & " " & waehr
    End Sub

    Private Sub tarifrechnung()
        '*******************Tarifberechnung

        '**********Splitting
        x = Math.Floor(zve / teiler(j)) * teiler(j) + adder(j)
        rechnen(1)
        res1 = Math.Floor(result)
        ' Splitting taxes half the income and doubles the tax; the 2 passed to rechnen doubles its
        ' thresholds, because those are compared with the full zve.
        x = Math.Floor(zve / 2 / teiler(j)) * teiler(j) + adder(j)
        rechnen(2)
        res2 = Math.Floor(result * 2)
    End Sub

    Private Sub rechnen(ByVal g As Integer)
        '***Berechnung Steuerzahl****

        z = (x - ztausx(j)) / 10000
        y = (x - ztausy(j)) / 10000

        c9 = 0
        ' The first band runs above anfst(j) and below midst(j)+1; otherwise c9 stays 0.
        If x > anfst(j) And x < midst(j) + 1 Then c9 = Math.Floor(((y1(j) * y + yzahl(j)) * y))

        ' For j = 0 a separate formula replaces the first band once x exceeds 17063; from 66366
        ' upward c9 is reset to 0 and only the later branches set the tax.
        If j = 0 And x > 17063 Then
            zson = (x - 17010) / 10000
            c9 = 0
            If x > 17063 And x < 66366 Then c9 = Math.Floor(((101.31 * zson + 2670) * zson) + 1011)
        End If

        ' Outside the middle band, c10 falls back to c9.
        If x > midst(j) And x < endst(j) + 1 Then
            c10 = Math.Floor(((z1(j) * z + zzahl1(j)) * z) + zzahl2(j))
        Else : c10 = c9
        End If

        ' Above endst(j) the tax is linear in x.
        If x > endst(j) Then result = Math.Floor(x1(j) * x - xzahl(j)) Else result = c10

        '***Tarifberechnung
        If jret = 7 And zve > 250000 * g Then
            ' The condition keeps the share gew_zve/brutto_zve at or below 1, and because zve
            ' exceeds the threshold, brutto_zve is positive, so the division is defined.
            If brutto_zve >= gew_zve And brutto_zve >= zve Then
                gew_zve_st = Math.Ceiling((zve - 250000 * g) * (gew_zve / brutto_zve) * 0.03)
            Else
                gew_zve_st = 0
            End If
            ' gew_zve_st is divided by g because under splitting this result is doubled
            ' afterwards.
            result = Math.Floor(x * 0.45 - 15414) - (gew_zve_st / g)
        End If

        If jret = 8 And zve > 250000 * g Then
            result = Math.Floor(x * 0.45 - 15414)
        End If

        If jret = 9 And zve > 250400 * g Then
            result = Math.Floor(x * 0.45 - 15576)
        End If
        If jret = 10 And zve > 250730 * g Then
            result = Math.Floor(x * 0.45 - 15694)
        End If

    End Sub


    ''' <summary>
    ''' Each click handler in the rest of the file passes a fixed web address to Process.Start.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start("http://vendor.example")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://calc-portal.example")
    End Sub

    Private Sub e_aoE_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles e_aoE.TextChanged
        ' GroupBox1 sichtbar wenn e_aoE nicht leer und nicht 0 ist
        If (e_aoE.Text <> "") And (e_aoE.Text <> "0") Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False
        End If
    End Sub

    Private Sub AbgeltungssteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbgeltungssteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://calc-portal.example/abgeltungssteuer/")
    End Sub

    Private Sub ErbschaftsteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErbschaftsteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://calc-portal.example/erbschaftsteuer/")
    End Sub

    Private Sub FirmenwagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmenwagenToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://calc-portal.example/firmenwagen/")
    End Sub

    Private Sub GewerbesteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GewerbesteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://trade-tax.example/")
    End Sub

    Private Sub GrunderwerbsteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrunderwerbsteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://calc-portal.example/grunderwerbsteuer/")
    End Sub

    Private Sub KfZSteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KfZSteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://vehicle-tax.example/")
    End Sub

    Private Sub KörperschaftsteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KörperschaftsteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://corporate-tax.example/Koerperschaftsteuerrechner.html")
    End Sub

    Private Sub LohnsteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LohnsteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://wage-tax.example/Lohnsteuerrechner_2013.html")
    End Sub

    Private Sub SchenkungssteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchenkungssteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://calc-portal.example/schenkungssteuer/")
    End Sub

    Private Sub SteuerklassenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteuerklassenToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://tax-class.example/")
    End Sub

    Private Sub UmsatzsteuerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UmsatzsteuerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://sales-tax.example/")
    End Sub

    Private Sub SteuertermineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteuertermineToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://tax-guide.example/steuertermine.php")
    End Sub

    Private Sub SteuerlexikonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteuerlexikonToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://tax-guide.example/steuerlexikon/")
    End Sub

    Private Sub RechnungswesenlexikonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechnungswesenlexikonToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://tax-guide.example/rechnungswesen-lexikon/")
    End Sub

    Private Sub ExistenzgründerHandbuchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExistenzgründerHandbuchToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://tax-guide.example/existenzgruendungs-handbuch/")
    End Sub

End Class

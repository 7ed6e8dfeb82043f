' Each test works the shown Form1 as a user would: set the inputs, press the buttons, read the result boxes.
Public Class Form1Tests

    ' Form1 as My.Forms creates it, shown so that Form1_Load runs.
    Private Shared Function Zeige() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ' Reads an amount such as "12,823.00  EURO" in the culture that formatted it.
    Private Shared Function Wert(ByVal box As TextBox) As Double
        ' ausgabe joins the amount and waehr with a space, and waehr starts with one, so element 0
        ' is the number.
        Return Double.Parse(box.Text.Split(" "c)(0), NumberStyles.Number, CultureInfo.CurrentCulture)
    End Function

    Private Shared Function Berechne(ByVal jahr As String, ByVal zve As String) As Form1
        ' Button3_Click reads e_jahr and the text fields only when clicked, so the year and zve
        ' must be set before PerformClick.
        Dim f = Zeige()
        f.e_jahr.SelectedItem = jahr
        f.e_zve.Text = zve
        f.Button3.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Start_WaehltJahrKinderUndKirchensteuer()
        Using f = Zeige()
            Assert.Equal("2013", f.e_jahr.SelectedItem)
            Assert.Equal("0,0", f.e_zkf.SelectedItem)
            Assert.Equal("9%", f.e_kist.SelectedItem)
        End Using
    End Sub

    <Fact>
    Public Sub AusserordentlicheEinkuenfte_ZeigenUndVerbergenGroupBox1()
        Using f = Zeige()
            ' GroupBox1 shows only for text that is neither empty nor exactly "0", so clearing the
            ' field hides it again.
            Assert.False(f.GroupBox1.Visible)
            f.e_aoE.Text = "20000"
            Assert.True(f.GroupBox1.Visible)
            f.e_aoE.Text = ""
            Assert.False(f.GroupBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Berechnen_2013_GrundUndSplittingtabelle()
        Using f = Berechne("2013", "50000")
            ' For 2013 and 50000 the tax is 12823. Soli is min(0.055 × 12823, 0.2 × (12823 −
            ' 972)), floored to 705.26. Church tax at 9 % is 1154.07, which gives 14682.33 in
            ' total and 35317.67 net. Splitting is 2 × 4082 = 8164.
            Dim erwartet = {12823.0, 705.26, 1154.07, 14682.33, 35317.67, 8164.0, 449.02, 734.76, 9347.78, 40652.22}
            Dim boxen = {f.TextBox_c6, f.TextBox_e6, f.TextBox_k6, f.TextBox_gst, f.TextBox_gnet,
                         f.TextBox_c7, f.TextBox_e7, f.TextBox_k7, f.TextBox_spst, f.TextBox_spnet}
            For n = 0 To boxen.Length - 1
                Assert.Equal(erwartet(n), Wert(boxen(n)), 2)
            Next
            Assert.EndsWith("EURO", f.TextBox_c6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Kinder_SenkenSoliUndKirchensteuerNichtDieEinkommensteuer()
        Using f = Zeige()
            f.e_zve.Text = "50000"
            f.e_zkf.SelectedItem = "2,0"
            f.Button3.PerformClick()
            ' Only k6 and k7 subtract the child allowance, and the Soli and church tax are
            ' computed from them, so c6 stays 12823.
            Assert.Equal(12823.0, Wert(f.TextBox_c6))
            Assert.Equal(907.56, Wert(f.TextBox_k6), 2)
            Assert.Equal(235.84, Wert(f.TextBox_e7), 2)
            Assert.Equal(385.92, Wert(f.TextBox_k7), 2)
            f.e_kiwahl.Checked = True
            ' e_kiwahl sets kiwahl to 2, so the allowance is subtracted twice for the single
            ' values and k6 and e6 fall further.
            f.Button3.PerformClick()
            Assert.Equal(12823.0, Wert(f.TextBox_c6))
            Assert.Equal(416.35, Wert(f.TextBox_e6), 2)
            Assert.Equal(681.3, Wert(f.TextBox_k6), 2)
        End Using
    End Sub

    <Fact>
    Public Sub Progressionsvorbehalt_ErhoehtDenSteuersatz()
        Using f = Zeige()
            f.e_zve.Text = "50000"
            f.e_prog_zve.Text = "10000"
            f.Button3.PerformClick()
            Assert.Equal(14170.0, Wert(f.TextBox_c6))
            Assert.Equal(9335.0, Wert(f.TextBox_c7))
            ' Freibeträge über zve und Progressionseinkommen, 56 %: KiSt-Basis 0,56 × ESt(150000 − 5008).
            f.e_zve.Text = "1000"
            ' zve plus prog_zve is 2000, which is below the allowance, so kig_rest is negative. k6
            ' is then replaced by 0.56 times the tax on aoE + kig_rest.
            f.e_prog_zve.Text = "1000"
            f.e_aoE.Text = "150000"
            f.e_zkf.SelectedItem = "2,0"
            f.RadioButton2.Checked = True
            f.Button3.PerformClick()
            Assert.Equal(2656.08, Wert(f.TextBox_k6), 2)
        End Using
    End Sub

    <Fact>
    Public Sub AusserordentlicheEinkuenfte_FuenftelregelungUnd56Prozent()
        Using f = Zeige()
            f.e_zve.Text = "50000"
            f.e_aoE.Text = "20000"
            f.Button3.PerformClick()
            ' Fifth rule: 21128 − 12823 = 8305, which is 5 × 1661, the extra tax from 50000 to
            ' 54000.
            Assert.Equal(21128.0, Wert(f.TextBox_c6))
            f.RadioButton2.Checked = True
            f.Button3.PerformClick()
            ' The extra over 12823 is 3392, which is 56 % of the average-rate tax on aoE because
            ' this exceeds yzahl(j)/10000 × aoE = 2800.
            Assert.Equal(16215.0, Wert(f.TextBox_c6))
            ' Vor 2005 (Jahresindex unter 6) gilt stets die Fünftelregelung.
            f.e_jahr.SelectedItem = "2004"
            f.Button3.PerformClick()
            Assert.Equal(22607.0, Wert(f.TextBox_c6))
        End Using
    End Sub

    <Fact>
    Public Sub DMJahr_ErgebnisInDMOderMitEwertInEuro()
        Using f = Berechne("2001", "50000")
            Assert.Equal(9657.0, Wert(f.TextBox_c6))
            Assert.EndsWith("DM", f.TextBox_c6.Text)
            Assert.Equal(" DM", f.label_dm.Text)
            f.e_wert.Checked = True
            f.Button3.PerformClick()
            ' 50000 euro × 1.95583 = 97791 DM runs through the DM table, and the tax is divided
            ' back by 1.95583 for display.
            Assert.Equal(14445.52, Wert(f.TextBox_c6), 2)
            Assert.EndsWith("EURO", f.TextBox_c6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeeresFeld_WirdNullUndDieBerechnungLaeuft()
        Using f = Berechne("2013", "")
            ' Each non-numeric field is written back as "0".
            Assert.Equal("0", f.e_zve.Text)
            Assert.Equal("0", f.e_prog_zve.Text)
            Assert.Equal("0", f.e_aoE.Text)
            Assert.Equal(0.0, Wert(f.TextBox_gst))
            f.e_zve.Text = "abc"
            f.Button3.PerformClick()
            Assert.Equal("0", f.e_zve.Text)
        End Using
    End Sub

    ' Veröffentlichte Tarifwerte und die Zonen der Jahrestabellen.
    <Theory>
    <InlineData("2013", "25000", 4082.0, 1580.0)>
    <InlineData("2013", "100000", 33804.0, 25646.0)>
    <InlineData("2002", "7236", 10.0, 0.0)>
    <InlineData("2002", "7560", 76.0, 0.0)>
    <InlineData("1999", "50000", 10905.0, 6388.0)>
    <InlineData("2007", "600000", 254586.0, 239172.0)>
    <InlineData("2010/2011/2012", "300000", 119306.0, 109656.0)>
    Public Sub Jahrestabellen_GebenDenTarif(ByVal jahr As String, ByVal zve As String, ByVal grund As Double, ByVal splitting As Double)
        ' For 2002 and 7560, half is 3780, which rounds to 3798. That is below anfst, so the
        ' splitting tax is 0.
        Using f = Berechne(jahr, zve)
            Assert.Equal(grund, Wert(f.TextBox_c6))
            Assert.Equal(splitting, Wert(f.TextBox_c7))
        End Using
    End Sub

    <Fact>
    Public Sub Solidaritaetszuschlag_FreigrenzeUndZwanzigProzent()
        Using f = Berechne("2013", "13300")
            ' 0.2 × (973 − 972) = 0.20 is below 5.5 % of 973, which is 53.51.
            Assert.Equal(973.0, Wert(f.TextBox_c6))
            Assert.Equal(0.2, Wert(f.TextBox_e6), 2)
        End Using
    End Sub

End Class

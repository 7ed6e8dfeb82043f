' Reads the year choice, the entered amounts and the options, and maps the year to the table
' indices j and jret. It then runs tarifrechnung repeatedly, setting zve before each call and
' reading res1 and res2 right after, since the next call overwrites them. Passes without child
' allowance fill c6 and c7, and passes with it fill k6 and k7. Extraordinary income aoE and
' progression income prog_zve add further passes. The floored results feed e6 and e7, and ausgabe
' runs last.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Several list entries share one table row: index 4 becomes j 3, indexes 7 and 8 become j
        ' 6 (jret 7 or 8), 9 becomes 7, and 10 and 11 become 8 and 9 with jret 10. Each rewritten
        ' j is below every later test, so no entry is remapped twice.
        jret = 0
        j = 1
        j = e_jahr.SelectedIndex
        If j = 4 Then
            j = 3
        End If
        If j = 7 Then
            j = 6
            jret = 7
        End If
        If j = 8 Then
            j = 6
            jret = 8
        Else
        End If
        If j = 9 Then
            j = 7
            jret = 9
        End If
        If j = 10 Then
            j = 8
            jret = 10
        End If
        If j = 11 Then
            j = 9
            jret = 10
        End If
        If j < 3 Then
            waehr = " DM"
        Else
            waehr = " EURO"
        End If
        ' For rows below 3 with e_wert checked, the amounts are multiplied by the fixed
        ' DM-per-euro rate, so 10000 becomes 19558 after the Floor below. Otherwise the factor is
        ' 1.
        If e_wert.Checked And j < 3 Then
            euro = 1.95583
            waehr = " EURO"
        Else
            euro = 1.0
        End If

        label_dm.Text = waehr
        label_dm1.Text = waehr
        label_dm2.Text = waehr

        ' Empty or non-numeric fields are set to "0" so CDbl gets a number and the form shows the
        ' zero used.
        If Not IsNumeric(e_zve.Text) Then
            e_zve.Text = "0"
        End If
        zve = CDbl(e_zve.Text)
        If Not IsNumeric(zve) Then
            zve = 0
        End If
        If Not IsNumeric(e_prog_zve.Text) Then
            e_prog_zve.Text = "0"
        End If
        prog_zve = CDbl(e_prog_zve.Text)
        If Not IsNumeric(prog_zve) Then
            prog_zve = 0
        End If
        If Not IsNumeric(e_aoE.Text) Then
            e_aoE.Text = "0"
        End If
        aoE = CDbl(e_aoE.Text)
        If Not IsNumeric(aoE) Then
            aoE = 0
        End If
        gew_zve = 0
        If Not IsNumeric(gew_zve) Then
            gew_zve = 0
        End If
        brutto_zve = 0
        If Not IsNumeric(brutto_zve) Then
            brutto_zve = 0
        End If

        ' Alles in den echten Wert mittels euro umrechnen -----------

        ' zu versteuerndes einkommen in Euro
        zve = Math.Floor(zve * euro)
        ' Progressionseinkommen in Euro
        prog_zve = Math.Floor(prog_zve * euro)
        ' Ausserordentliche Einkuenfte in Euro
        aoE = Math.Floor(aoE * euro)
        ' gewerbliche Einkuenfte in Euro
        gew_zve = Math.Floor(gew_zve * euro)

        ' brutto zve in euro
        brutto_zve = Math.Floor(brutto_zve * euro)
        brutto = zve + prog_zve + aoE

        ' kiwahl multiplies the child allowance in the res1 passes. The res2 passes always use
        ' twice the allowance.
        kiwahl = 1
        If e_kiwahl.Checked Then
            kiwahl = 2
        End If

        'Tarifermaessigung und Kinderberuecksichtigung -------------

        If (aoE > 0 And jret > 8) Then
        Else
        End If
        If (aoE > 0 And j > 5) Then
        Else
        End If
        If (aoE > 0 And j < 6) Then
        End If

        ' A negative zve is zeroed together with prog_zve only when progression income is
        ' positive. Without progression income, a negative zve is kept.
        If zve < 0 Then

            If prog_zve > 0 Then
                zve = 0
                prog_zve = 0
            End If

        End If

        ' e_kist.selectedindexes in proz gewandelt
        proz = 0

        ' proz is set to 0.08 or 0.09 for list entries 1 and 2 and is not read again in this
        ' method.
        If e_kist.SelectedIndex = 1 Then
            proz = 0.08
        End If
        If e_kist.SelectedIndex = 2 Then
            proz = 0.09
        End If

        i = e_zkf.SelectedIndex
        ' Each list step adds half an allowance, so index 3 with j 3 and jret 0 gives 1.5 * 2904 =
        ' 4356. The jret tests come last and override the per-year amount.
        zkf = i * 0.5

        Kinderfreibetrag = 0
        If j < 3 Then
            Kinderfreibetrag = zkf * 3456
        Else
            Kinderfreibetrag = zkf * 2904
        End If
        If jret > 8 Then
            Kinderfreibetrag = zkf * 3012
        End If
        If jret > 9 Then
            Kinderfreibetrag = zkf * 3504
        End If

        ' Initialisierungs-Block
        a = 0
        m = 0
        c6 = 0
        c_g = 0
        c_s = 0
        k6 = 0
        k7 = 0
        k_g = 0
        k_s = 0
        e6 = 0
        e7 = 0
        ss_g = 0
        ss_s = 0
        ss_g_p = 0
        ss_s_p = 0
        ss_g_k = 0
        ss_s_k = 0

        kig_rest = 0
        kis_rest = 0

        zve_RR = zve

        ' restbetraege berechnen
        kig_rest = Math.Min(0.0001, (zve + prog_zve) - Kinderfreibetrag * kiwahl)
        ' Each rest is 0.0001 while income exceeds the allowance, otherwise the negative
        ' shortfall: income 10000 against 12000 gives -2000. Added to aoE later, it takes the
        ' unused allowance off the extraordinary income, and zero or less selects the
        ' allowance-only branches at the end.
        kis_rest = Math.Min(0.0001, (zve + prog_zve) - 2 * Kinderfreibetrag)

        ' 1. Durchgang grundlegendes Einkommen
        ' zwischenspeichern
        tarifrechnung()

        ' c_g and c_s keep these no-allowance results, because the aoE branches rebuild c6 and c7
        ' from them.
        c6 = res1
        c7 = res2
        c_g = c6
        c_s = c7
        ' zve is clamped at zero because the allowance may exceed income.
        zve = Math.Max(0, zve_RR - Kinderfreibetrag * kiwahl)

        ' 2. Durchgang grundlegendes Einkommen bei Kind
        tarifrechnung()

        k6 = res1
        k_g = k6
        zve = Math.Max(0, zve_RR - 2 * Kinderfreibetrag)

        ' 3. Durchgang grundlegendes Einkommen, S-Eltern mit verh
        tarifrechnung()

        k7 = res2
        k_s = k7


        ' 4. Fall; progressionseink = 0, aoE>0

        If prog_zve = 0 And aoE > 0 Then

            ' Reduction by fifths: the tariff runs on income plus aoE/5 and the extra tax is
            ' multiplied by 5, so c_g 1000 and res1 1300 give c6 = 2500.
            If RadioButton1.Checked Or j < 6 Then

                ' Lohnsteuerermaessigung anwenden
                zve = zve_RR + (aoE / 5)

                tarifrechnung()

                c6 = c_g + (res1 - c_g) * 5
                c7 = c_s + (res2 - c_s) * 5

                ' kinderfreibetraege bei Kind
                zve = Math.Max(0, zve_RR - Kinderfreibetrag * kiwahl) + (aoE + kig_rest) / 5

                tarifrechnung()

                k6 = k_g + (res1 - k_g) * 5

                zve = Math.Max(0, zve_RR - 2 * Kinderfreibetrag) + (aoE + kis_rest) / 5

                tarifrechnung()

                k7 = k_s + (res2 - k_s) * 5
            End If
            ' Here aoE is charged the larger of 56 percent of its tax at the combined average rate
            ' and yzahl(j) per ten thousand of aoE.
            If RadioButton2.Checked And j > 5 Then

                zve = zve_RR + aoE
                zve_r = zve

                tarifrechnung()

                ss_g = res1 / zve
                ss_s = res2 / zve

                ' With aoE 50000 at rate 0.3, the 56 percent share is 8400; if yzahl(j) were 1900,
                ' the minimum would be 9500, and 9500 is added.
                c6 = c_g + Math.Max(Math.Floor(Math.Floor(aoE * ss_g) * 0.56), Math.Floor(yzahl(j) * aoE / 10000))

                c7 = c_s + Math.Max(Math.Floor(Math.Floor(aoE * ss_s) * 0.56), Math.Floor(yzahl(j) * aoE / 10000))

                ' 5. Fall; kinderfreibetraege einbeziehen, jedoch nur im
                ' Barunterhaltsteil
                ' 5a. Fall, verheiratet, grundlegendes einkommen

                If zve_r - Kinderfreibetrag * kiwahl > 0 Then
                    ' zve_r already includes aoE here. If the allowance uses it up, k6 becomes 0
                    ' without a tariff pass, and k7 below does the same.
                    zve = zve_r - Kinderfreibetrag * kiwahl

                    tarifrechnung()

                    ss_g = res1 / zve
                    k6 = k_g + Math.Max(Math.Floor(Math.Floor((aoE + kig_rest) * ss_g) * 0.56), Math.Floor(yzahl(j) / 10000 * (aoE + kig_rest)))

                Else

                    k6 = 0

                End If


                ' 5a. Fall ledig, grundlegendes einkommen
                If zve_r - 2 * Kinderfreibetrag > 0 Then

                    zve = zve_r - 2 * Kinderfreibetrag
                    tarifrechnung()

                    ss_s = res2 / zve
                    k7 = k_s + Math.Max(Math.Floor(Math.Floor((aoE + kis_rest) * ss_s) * 0.56), Math.Floor(yzahl(j) / 10000 * (aoE + kis_rest)))
                Else

                    k7 = 0
                End If

            End If
        End If

        ' 6. Fall; progressionseink > 0
        If prog_zve > 0 Then
            ' 1. Durchlauf ohne aoE und kinderfreibetrag

            zve = zve_RR + prog_zve
            zve_r = zve

            tarifrechnung()

            ' prog_zve > 0 means zve_RR was not left negative at the start, so this divisor is
            ' positive. Only the average rate is kept, and it is later applied to zve_RR alone.
            ss_g_p = res1 / zve
            ss_s_p = res2 / zve

            ' If the allowance leaves nothing, the rate without allowance is reused.
            If zve_r - Kinderfreibetrag * kiwahl > 0 Then
                zve = zve_r - Kinderfreibetrag * kiwahl
                tarifrechnung()
                ss_g_k = res1 / zve
            Else
                ss_g_k = ss_g_p
            End If

            If zve_r - 2 * Kinderfreibetrag > 0 Then
                zve = zve_r - 2 * Kinderfreibetrag
                tarifrechnung()
                ss_s_k = res2 / zve
            Else
                ss_s_k = ss_s_p
            End If

            ' a 5 with m 1 spreads aoE over fifths and multiplies the extra tax back. a 1 with m
            ' 0.56 adds aoE in full and charges 56 percent of the extra tax.
            m = 1
            a = 5
            If RadioButton2.Checked And j > 5 Then
                a = 1
                m = 0.56
            End If

            ' 1. Berechnung des barunterhaltsanteils

            If aoE > 0 Then

                zve = zve_RR + prog_zve + (aoE / a)
                tarifrechnung()
                ss_g = res1 / zve
                ss_s = res2 / zve

                ' Regular income is taxed at the progression rate. The extra tax from aoE/a at the
                ' combined rate is scaled by a * m and kept from going negative, a clamp the
                ' allowance versions below omit.
                c6 = Math.Floor(zve_RR * ss_g_p) + Math.Max((Math.Floor((zve_RR + (aoE / a)) * ss_g) - Math.Floor(zve_RR * ss_g_p)) * a * m, 0)

                c7 = Math.Floor(zve_RR * ss_s_p) + Math.Max((Math.Floor((zve_RR + (aoE / a)) * ss_s) - Math.Floor(zve_RR * ss_s_p)) * a * m, 0)

                ' The 56 percent surcharge is replaced by yzahl(j) per ten thousand of aoE when
                ' smaller. Since a is 1 here, aoE equals aoE/a.
                If RadioButton2.Checked And j > 5 Then

                    ' Barunterhaltsanteil?
                    If (Math.Floor((zve_RR + aoE) * ss_g) - Math.Floor(zve_RR * ss_g_p)) * 0.56 < aoE * yzahl(j) / 10000 Then

                        c6 = Math.Floor(zve_RR * ss_g_p) + Math.Floor(aoE * yzahl(j) / 10000)

                    End If

                    If (Math.Floor((zve_RR + aoE) * ss_s) - Math.Floor(zve_RR * ss_s_p)) * 0.56 < aoE * yzahl(j) / 10000 Then

                        c7 = Math.Floor(zve_RR * ss_s_p) + Math.Floor(aoE * yzahl(j) / 10000)

                    End If

                End If

                ' Kinder-Freibeträge einbeziehen, jedoch nur im barunterhaltsteil
                If zve_r - Kinderfreibetrag * kiwahl > 0 Then

                    zve = zve_r - Kinderfreibetrag * kiwahl + (aoE / a)
                    tarifrechnung()
                    ss_g = res1 / zve

                    ' This builds the same result as c6 on income reduced by the allowance and
                    ' clamped at zero, with ss_g_k for the regular part. k7 mirrors it with twice
                    ' the allowance and ss_s_k.
                    k6 = Math.Floor(Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) * ss_g_k) + (Math.Floor((Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) + aoE / a) * ss_g) - Math.Floor(Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) * ss_g_k)) * a * m

                    If RadioButton2.Checked And j > 5 Then
                        If (Math.Floor((Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) + aoE) * ss_g) - Math.Floor(Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) * ss_g_k)) * 0.56 < aoE * yzahl(j) / 10000 Then
                            ' Dann wenden wir uns fuer den Barunterhalt dem h.oeheren Anteil zu

                            k6 = Math.Floor(Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) * ss_g_k) + Math.Floor(aoE * yzahl(j) / 10000)

                        End If
                    End If
                End If

                If zve_r - 2 * Kinderfreibetrag > 0 Then

                    zve = zve_r - 2 * Kinderfreibetrag + (aoE / a)
                    tarifrechnung()
                    ss_s = res2 / zve

                    k7 = Math.Floor(Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) * ss_s_k) + (Math.Floor((Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) + aoE / a) * ss_s) - Math.Floor(Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) * ss_s_k)) * a * m

                    If RadioButton2.Checked And j > 5 Then
                        If (Math.Floor((Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) + aoE) * ss_s) - Math.Floor(Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) * ss_s_k)) * 0.56 < aoE * yzahl(j) / 10000 Then
                            ' Dann wenden wir uns fuer den Barunterhalt dem h.oeheren Anteil zu
                            k7 = Math.Floor(Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) * ss_s_k) + Math.Floor(aoE * yzahl(j) / 10000)

                        End If
                    End If

                End If
            Else
                c6 = zve_RR * ss_g_p
                c7 = zve_RR * ss_s_p
                k6 = Math.Max(zve_RR - Kinderfreibetrag * kiwahl, 0) * ss_g_k
                k7 = Math.Max(zve_RR - 2 * Kinderfreibetrag, 0) * ss_s_k
            End If

            ' When the allowance covers all regular and progression income, k6 is taken from the
            ' tariff on the remaining aoE alone. For example, aoE 5000 with kig_rest -2000 runs on
            ' 3000 / a, scaled by a * m.
            If kig_rest <= 0 Then
                zve = (aoE + kig_rest) / a
                tarifrechnung()
                k6 = res1 * a * m
            End If

            If kis_rest <= 0 Then
                zve = (aoE + kis_rest) / a
                tarifrechnung()
                k7 = res2 * a * m
            End If

            ' These allowance-only results are raised to the yzahl(j) minimum, as in the branches
            ' above.
            If RadioButton2.Checked And j > 5 Then

                If kig_rest <= 0 Then
                    k6 = Math.Max(k6, ((aoE + kig_rest) * yzahl(j)) / 10000)
                End If
                If kis_rest <= 0 Then
                    k7 = Math.Max(k7, ((aoE + kis_rest) * yzahl(j)) / 10000)
                End If

            End If
        End If

        ' The results are floored here because several branches leave fractions.
        c6 = Math.Floor(c6)
        c7 = Math.Floor(c7)
        k6 = Math.Floor(k6)
        k7 = Math.Floor(k7)

        Kindergeld()

        ' ANFANG der neuen Routinen
        If j > 2 Then
            ' res2's k7 is compared against twice solbas below.
            solbas = 972

        Else
            solbas = 1836

        End If
        ' The result is the smaller of 5.5 percent of k6 and 20 percent of the part above solbas,
        ' cut to hundredths and never negative. k6 1000 with solbas 972 gives min(55, 5.6) = 5.60.
        e6 = Math.Max(Math.Floor(100 * Math.Min(0.055 * k6, (k6 - solbas) * 0.2)) / 100, 0)

        e7 = Math.Max(Math.Floor(100 * Math.Min(0.055 * k7, (k7 - solbas * 2) * 0.2)) / 100, 0)

        ' ENDE der Block-Routinen

        ausgabe()

    End Sub

End Class

''' <summary>
''' Computes the Wahlund effect for five subpopulations from their allele frequencies and one shared
''' inbreeding coefficient. Clicking OK validates the six text boxes into the class fields and then
''' calls calculus, which reads those fields and fills every result label. Each population's
''' genotype frequencies under inbreeding are averaged into observed pooled frequencies and compared
''' with Hardy-Weinberg expectations at the mean frequency. F-statistics are then derived from the
''' variance of the five frequencies.
''' </summary>
Public Class Wahlund

    Dim p1 As Double
    Dim p2 As Double
    Dim p3 As Double
    Dim p4 As Double
    Dim p5 As Double
    Dim f As Double

    Dim p1f As Double
    Dim q1f As Double
    Dim p2f As Double
    Dim q2f As Double
    Dim p3f As Double
    Dim q3f As Double
    Dim p4f As Double
    Dim q4f As Double
    Dim p5f As Double
    Dim q5f As Double
    Dim obsp2 As Double
    Dim obsq2 As Double
    Dim obs2pq As Double

    Dim vfis As Double
    Dim vfst As Double

    Private Sub cmd_ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_ok.Click

        ' Values are checked and stored one at a time. The first value outside 0 to 1 exits, so
        ' calculus runs only when all six pass, but fields stored before the failure keep their
        ' new values. Val returns 0 for text with no leading number, which passes.
        If Val(txt_p1.Text) < 0.0 Or Val(txt_p1.Text) > 1 Then
            MsgBox("Population 1 p value is invalid. Please restart.")
            txt_p1.Focus()
            Exit Sub
        End If
        p1 = Val(txt_p1.Text)
        If Val(txt_p2.Text) < 0.0 Or Val(txt_p2.Text) > 1 Then
            MsgBox("Population 2 p value is invalid. Please restart.")
            txt_p2.Focus()
            Exit Sub
        End If
        p2 = Val(txt_p2.Text)
        If Val(txt_p3.Text) < 0.0 Or Val(txt_p3.Text) > 1 Then
            MsgBox("Population 3 p value is invalid. Please restart.")
            txt_p3.Focus()
            Exit Sub
        End If
        p3 = Val(txt_p3.Text)
        If Val(txt_p4.Text) < 0.0 Or Val(txt_p4.Text) > 1 Then
            MsgBox("Population 4 p value is invalid. Please restart.")
            txt_p4.Focus()
            Exit Sub
        End If
        p4 = Val(txt_p4.Text)
        If Val(txt_p5.Text) < 0.0 Or Val(txt_p5.Text) > 1 Then
            MsgBox("Population 5 p value is invalid. Please restart.")
            txt_p5.Focus()
            Exit Sub
        End If
        p5 = Val(txt_p5.Text)
        If Val(txt_f.Text) < 0.0 Or Val(txt_f.Text) > 1 Then
            MsgBox("Inbreeding coefficient f is invalid. Please restart.")
            txt_f.Focus()
            Exit Sub
        End If
        f = Val(txt_f.Text)

        calculus()

    End Sub

    Private Sub calculus()
        Dim avgp As Double
        Dim varp As Double

        avgp = (p1 + p2 + p3 + p4 + p5) / 5.0
        lbl_avgp.Text = Format(avgp, "0.000")
        ' This is the population variance: it divides by 5, not 4.
        varp = (p1 - avgp) ^ 2
        varp += (p2 - avgp) ^ 2
        varp += (p3 - avgp) ^ 2
        varp += (p4 - avgp) ^ 2
        varp += (p5 - avgp) ^ 2
        varp = varp / 5.0
        lbl_varp.Text = Format(varp, "0.000")

        ' Homozygote frequency is p²(1−f)+pf. With the heterozygote 2pq(1−f), the three genotypes
        ' sum to 1.
        p1f = p1 ^ 2 * (1 - f) + p1 * f
        q1f = (1 - p1) * (1 - p1) * (1 - f) + (1 - p1) * f

        lbl_a1.Text = Format(p1f, "0.0000")
        lbl_b1.Text = Format((2 * p1 * (1 - p1)) * (1 - f), "0.0000")
        lbl_c1.Text = Format(q1f, "0.0000")
        p2f = p2 ^ 2 * (1 - f) + p2 * f
        q2f = (1 - p2) * (1 - p2) * (1 - f) + (1 - p2) * f

        lbl_a2.Text = Format(p2f, "0.0000")
        lbl_b2.Text = Format((2 * p2 * (1 - p2)) * (1 - f), "0.0000")
        lbl_c2.Text = Format(q2f, "0.0000")
        p3f = p3 ^ 2 * (1 - f) + p3 * f
        q3f = (1 - p3) * (1 - p3) * (1 - f) + (1 - p3) * f

        lbl_a3.Text = Format(p3f, "0.0000")
        lbl_b3.Text = Format((2 * p3 * (1 - p3)) * (1 - f), "0.0000")
        lbl_c3.Text = Format(q3f, "0.0000")
        p4f = p4 ^ 2 * (1 - f) + p4 * f
        q4f = (1 - p4) * (1 - p4) * (1 - f) + (1 - p4) * f

        lbl_a4.Text = Format(p4f, "0.0000")
        lbl_b4.Text = Format((2 * p4 * (1 - p4)) * (1 - f), "0.0000")
        lbl_c4.Text = Format(q4f, "0.0000")
        p5f = p5 ^ 2 * (1 - f) + p5 * f
        q5f = (1 - p5) * (1 - p5) * (1 - f) + (1 - p5) * f

        lbl_a5.Text = Format(p5f, "0.0000")
        lbl_b5.Text = Format((2 * p5 * (1 - p5)) * (1 - f), "0.0000")
        lbl_c5.Text = Format(q5f, "0.0000")

        ' Expected genotypes use only the mean frequency and ignore f.
        lbl_e1.Text = Format(avgp ^ 2, "0.0000")
        lbl_e2.Text = Format(2 * avgp * (1 - avgp), "0.0000")
        lbl_e3.Text = Format((1 - avgp) * (1 - avgp), "0.0000")

        obsp2 = (p1f + p2f + p3f + p4f + p5f) / 5.0
        lbl_o1.Text = Format(obsp2, "0.0000")
        obsq2 = (q1f + q2f + q3f + q4f + q5f) / 5.0
        lbl_o3.Text = Format(obsq2, "0.0000")
        ' The heterozygote frequency is found by subtraction. It equals the mean of the five
        ' 2pq(1−f) values.
        obs2pq = 1 - obsp2 - obsq2
        lbl_o2.Text = Format(obs2pq, "0.0000")

        vfis = f
        ' For example, p = 0.1, 0.3, 0.5, 0.7, 0.9 gives mean 0.5 and variance 0.08, so FST =
        ' 0.08/0.25 = 0.32. If all five p are 0 or all are 1, this is 0/0 and shows NaN.
        vfst = varp / (avgp * (1 - avgp))
        lbl_fst.Text = Format(vfst, "0.000")
        ' With FST 0.32 and f 0.5, FIT = 1 − 0.68 × 0.5 = 0.66.
        lbl_fit.Text = Format(1 - ((1 - vfst) * (1 - vfis)), "0.000")
        lbl_fis.Text = Format(f, "0.000")
    End Sub

    Private Sub help_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_bt.Click
        ShowHelp("http://help.example/popgeneshelp/wahlund.html")
    End Sub
End Class

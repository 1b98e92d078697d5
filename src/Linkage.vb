' Computes two-locus linkage disequilibrium from four haplotype counts entered on the form. The OK
' handler turns the counts into relative frequencies and derives allele frequencies, D, expected
' frequencies and a chi-square. It writes every result to text boxes, then enables the histogram
' and save buttons, so those two run only after a calculation. The save handler reads its numbers
' back from those text boxes, so it records the rounded values last displayed.
Imports System.IO

Public Class Linkage
    ''' <summary>
    ''' Sum of the four inputs, kept after scaling so expected frequencies can be turned back into
    ''' counts.
    ''' </summary>
    Dim total As Double
    Dim g1 As Double
    Dim g2 As Double
    Dim g3 As Double
    Dim g4 As Double
    Dim p1 As Double
    Dim p2 As Double
    Dim p3 As Double
    Dim p4 As Double
    Dim d As Double
    Dim chi As Double
    Dim link_run As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmd_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ok.Click
        ' An empty box counts as 0, as on the first click: the g fields persist on the form and
        ' hold the previous click's scaled frequencies, so they are cleared first.
        g1 = 0
        g2 = 0
        g3 = 0
        g4 = 0
        If txt_link1.Text <> "" Then
            g1 = Val(txt_link1.Text)
        End If
        If txt_link2.Text <> "" Then
            g2 = Val(txt_link2.Text)
        End If
        If txt_link3.Text <> "" Then
            g3 = Val(txt_link3.Text)
        End If
        If txt_link4.Text <> "" Then
            g4 = Val(txt_link4.Text)
        End If
        total = g1 + g2 + g3 + g4

        ' Only sums above 1 are divided, so inputs already given as fractions summing to at most 1
        ' are used unchanged, and total then stays that sum rather than a count.
        If total > 1.0 Then
            g1 = g1 / total
            g2 = g2 / total
            g3 = g3 / total
            g4 = g4 / total
        End If

        ' p1 and p2 are the frequencies of the first locus's two alleles, and p3 and p4 those of
        ' the second; after scaling, each pair sums to 1.
        p1 = g1 + g2
        p2 = g3 + g4
        p3 = g1 + g3
        p4 = g2 + g4

        ' D is the difference of the diagonal products; counts 30, 10, 10, 50 give g values .3,
        ' .1, .1, .5, p values .4, .6, .4, .6 and D = .15 - .01 = .14.
        d = g1 * g4 - g2 * g3
        txt_D.Text = Format(d, "#0.00000")

        'Expected
        txt_linkR1.Text = Format((p1 * p3), "#0.00000")
        txt_linkR2.Text = Format((p1 * p4), "#0.00000")
        txt_linkR3.Text = Format((p2 * p3), "#0.00000")
        txt_linkR4.Text = Format((p2 * p4), "#0.00000")

        txt_linkA1.Text = Format((p1 * p3 * total), "#0.00000")
        txt_linkA2.Text = Format((p1 * p4 * total), "#0.00000")
        txt_linkA3.Text = Format((p2 * p3 * total), "#0.00000")
        txt_linkA4.Text = Format((p2 * p4 * total), "#0.00000")

        ' The differences reparse the formatted text boxes, so the expected value is rounded to
        ' five decimals; the example gives 30 - 16 = 14.
        txtDiff1.Text = Format(Val(txt_link1.Text) - Val(txt_linkA1.Text), "#0.00000")
        txtDiff2.Text = Format(Val(txt_link2.Text) - Val(txt_linkA2.Text), "#0.00000")
        txtDiff3.Text = Format(Val(txt_link3.Text) - Val(txt_linkA3.Text), "#0.00000")
        txtDiff4.Text = Format(Val(txt_link4.Text) - Val(txt_linkA4.Text), "#0.00000")

        ' N times D squared over the product of the four allele frequencies; the example gives 100
        ' * 0.0196 / 0.0576, about 34.03. A zero allele frequency makes this Double division yield
        ' infinity or NaN instead of raising.
        chi = total * (d ^ 2) / (p1 * p2 * p3 * p4)
        txt_chi.Text = Format(chi, "#0.00000")

        cmd_histo.Enabled = True
        link_run = True

        ' Observed and expected counts are interleaved per haplotype, in the order AB, Ab, aB, ab.
        h1 = Val(txt_link1.Text)
        h2 = Val(txt_linkA1.Text)
        h3 = Val(txt_link2.Text)
        h4 = Val(txt_linkA2.Text)
        h5 = Val(txt_link3.Text)
        h6 = Val(txt_linkA3.Text)
        h7 = Val(txt_link4.Text)
        h8 = Val(txt_linkA4.Text)

        cmd_save.Enabled = True
    End Sub

    Private Sub cmd_histo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_histo.Click
        ' Each click opens a new LinkHisto window under the same MDI parent as this form.
        Dim histo As New LinkHisto()
        histo.MdiParent = Me.MdiParent

        histo.Show()
    End Sub

    Private Sub cmd_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_save.Click
        Dim myStream As StreamWriter

        With dlg_save
            .DefaultExt = ".txt"
            .OverwritePrompt = True
            .Filter = "All files|*.*|Text files (*.txt)|*.txt"
            ' FilterIndex is 1-based, so 2 selects the text-file filter.
            .FilterIndex = 2

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                myStream = New StreamWriter(.FileName)
                ' Using disposes the writer, which flushes and closes the file even if a write
                ' throws.
                Using myStream
                    myStream.WriteLine("Linkage Disequilibrium - 2 loci, 4 alleles")
                    myStream.WriteLine("Observed values (absolute frequencies): ")
                    myStream.WriteLine("N(AB) = " & Val(txt_link1.Text))
                    myStream.WriteLine("N(Ab) = " & Val(txt_link2.Text))
                    myStream.WriteLine("N(aB) = " & Val(txt_link3.Text))
                    myStream.WriteLine("N(ab) = " & Val(txt_link4.Text))
                    myStream.WriteLine()
                    myStream.WriteLine("Expected values (absolute frequencies): ")
                    myStream.WriteLine("N(AB) = " & Val(txt_linkA1.Text))
                    myStream.WriteLine("N(Ab) = " & Val(txt_linkA2.Text))
                    myStream.WriteLine("N(aB) = " & Val(txt_linkA3.Text))
                    myStream.WriteLine("N(ab) = " & Val(txt_linkA4.Text))
                    myStream.WriteLine()
                    myStream.WriteLine("Expected values (absolute frequencies): ")
                    myStream.WriteLine("EP(AB) = " & Val(txt_linkR1.Text))
                    myStream.WriteLine("EP(Ab) = " & Val(txt_linkR2.Text))
                    myStream.WriteLine("EP(aB) = " & Val(txt_linkR3.Text))
                    myStream.WriteLine("EP(ab) = " & Val(txt_linkR4.Text))
                    myStream.WriteLine()
                    myStream.WriteLine("Chi-square : " & Val(txt_chi.Text))
                    ' 3.84 is the 5% critical value of chi-square with one degree of freedom; a
                    ' larger statistic indicates the two loci are not independent.
                    myStream.WriteLine("d.f. = 1, Critical value 3.84")
                    myStream.WriteLine()
                    myStream.WriteLine("Linkage Disequilibrium (D) : " & Val(txt_D.Text))
                    myStream.WriteLine()
                    myStream.WriteLine()
                End Using
            End If
        End With
    End Sub

    Private Sub help_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_bt.Click
        ShowHelp("http://docs.example/help/disequilibrium.html")
    End Sub
End Class

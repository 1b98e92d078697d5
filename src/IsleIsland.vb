''' <summary>
''' Models how allele frequencies on two islands converge when migrants move between them, using the
''' closed-form result for each generation. Clicking OK checks the four inputs and reads the
''' generation count into the shared fields. IslandIsland then fills both frequency arrays,
''' captions_twoisland shows final genotype frequencies from the last element, and PlotGraph draws
''' one curve per island. Saving and the captions read the arrays built by the last OK click. Clear
''' removes the curves and restores the default axes but leaves the arrays and the Save button as
''' they were.
''' </summary>
Public Class IsleIsland
    Dim m1 As Single
    Dim m2 As Single
    Dim p1 As Single
    Dim p2 As Single
    Dim q1 As Single
    Dim q2 As Single
    ''' <summary>
    ''' Frequency per generation for each island, indexed 0 to twogen, so there are twogen + 1
    ''' entries; they are rebuilt on every OK click.
    ''' </summary>
    Dim pisland1() As Double
    Dim pisland2() As Double
    Dim twogen As Integer

    Private Sub IsleIsland_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetGraph(maingraph)
    End Sub

    Private Sub SetGraph(ByVal zgc As ZedGraph.ZedGraphControl)
        ' Get a reference to the GraphPane
        Dim myPane As ZedGraph.GraphPane = zgc.GraphPane
        ' Do some Scaling
        myPane.Title.IsVisible = False
        ' A default 100-generation span until PlotGraph sets the maximum to the run's generation
        ' count.
        myPane.XAxis.Scale.Max = 100
        myPane.XAxis.Scale.MinorStep = 10
        myPane.XAxis.MinorTic.IsAllTics = False
        myPane.YAxis.Scale.Min = 0
        myPane.YAxis.Scale.Max = 1

        myPane.XAxis.Title.Text = "Generations"
        myPane.YAxis.Title.Text = "p"
        myPane.XAxis.Scale.FontSpec.Size = 12
        myPane.YAxis.Scale.FontSpec.Size = 12
        zgc.Refresh()
        zgc.AxisChange()
    End Sub

    Private Sub PlotGraph(ByVal zgc As ZedGraph.ZedGraphControl)
        ' Get a reference to the GraphPane
        Dim myPane As ZedGraph.GraphPane = zgc.GraphPane

        Dim i As Integer

        Dim plist1 As New ZedGraph.PointPairList
        Dim plist2 As New ZedGraph.PointPairList

        ' The loop includes twogen, so it reads every element that IslandIsland allocated.
        For i = 0 To twogen
            plist1.Add(i, pisland1(i))
            plist2.Add(i, pisland2(i))
        Next

        ' Generate a red curve with no  datapoints (curved)
        Dim isl1curve As ZedGraph.LineItem = myPane.AddCurve("Island1", plist1, Color.Red, ZedGraph.SymbolType.None)
        ' New curves are added beside any already in the pane, so repeated OK clicks stack curves
        ' until Clear is pressed.
        Dim isl2curve As ZedGraph.LineItem = myPane.AddCurve("Island2", plist2, Color.Blue, ZedGraph.SymbolType.None)

        ' Adjust upper limit of XAxis according to generations
        myPane.XAxis.Scale.Max = twogen
        myPane.Legend.Border.IsVisible = False
        myPane.Legend.FontSpec.Size = 12
        zgc.Refresh()
        zgc.AxisChange()
    End Sub

    Private Sub IslandIsland()
        Dim i As Integer
        Dim popavg As Double
        ' ReDim with upper bound twogen gives indices 0 to twogen; index 0 holds the starting
        ' frequencies.
        ReDim pisland1(twogen)
        ReDim pisland2(twogen)
        pisland1(0) = p1
        pisland2(0) = p2
        ' Equilibrium frequency both islands approach, weighted by the other island's rate; e.g.
        ' p1=0.9, p2=0.1, m1=m2=0.05 gives (0.045+0.005)/0.1 = 0.5. With m1 and m2 both 0 there is
        ' no migration: popavg stays 0 and each island keeps its starting value.
        If m1 + m2 > 0 Then popavg = ((p1 * m2) + (p2 * m1)) / (m1 + m2)
        ' With twogen = 0 the loop does not run and only the starting values are stored.
        For i = 1 To twogen
            ' Closed form: each generation shrinks the islands' distance from popavg by the shared
            ' factor (1 - m1 - m2); with the numbers above, island 1 at generation 1 is 0.5 +
            ' 0.9*0.4 = 0.86.
            pisland1(i) = popavg + ((1 - m1 - m2) ^ i) * (p1 - popavg)
            pisland2(i) = popavg + ((1 - m1 - m2) ^ i) * (p2 - popavg)
        Next
    End Sub

    Private Sub cmd_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ok.Click
        ' Val returns 0 for text with no leading number, so a blank or non-numeric box passes as
        ' 0. A failing field clears its box and exits, but fields checked before it have already
        ' been stored.
        If Val(txt_island1.Text) >= 0 And Val(txt_island1.Text) <= 1 Then
            p1 = Val(txt_island1.Text)
        Else
            MsgBox("p1 should be between 0 and 1. Please restart")
            txt_island1.Focus()
            txt_island1.Text = ""
            Exit Sub
        End If
        If Val(txt_island2.Text) >= 0 And Val(txt_island2.Text) <= 1 Then
            p2 = Val(txt_island2.Text)
        Else
            MsgBox("p2 should be between 0 and 1. Please restart")
            txt_island2.Focus()
            txt_island2.Text = ""
            Exit Sub
        End If
        If Val(txt_m1.Text) >= 0 And Val(txt_m1.Text) <= 1 Then
            m1 = Val(txt_m1.Text)
        Else
            MsgBox("m1 should be between 0 and 1. Please restart")
            txt_m1.Focus()
            txt_m1.Text = ""
            Exit Sub
        End If
        If Val(txt_m2.Text) >= 0 And Val(txt_m2.Text) <= 1 Then
            m2 = Val(txt_m2.Text)
        Else
            MsgBox("m2 should be between 0 and 1. Please restart")
            txt_m2.Focus()
            txt_m2.Text = ""
            Exit Sub
        End If
        ' Val returns a Double, which is rounded to Integer here.
        twogen = Val(txt_gen.Text)
        ' Order matters: the arrays must be filled before the captions and the plot read index
        ' twogen.
        IslandIsland()
        captions_twoisland()
        PlotGraph(maingraph)
        fra_values.Visible = True
        cmd_save.Enabled = True
    End Sub

    Private Sub captions_twoisland()
        ' Hardy-Weinberg genotype frequencies from the final generation, with q = 1 - p; for p =
        ' 0.86 the labels show 0.8600, 0.7396, 0.2408 and 0.0196.
        lbl_i1p.Text = Format(pisland1(twogen), "0.0000")
        lbl_i1p2.Text = Format(pisland1(twogen) ^ 2, "0.0000")
        lbl_i12pq.Text = Format(pisland1(twogen) * 2 * (1 - pisland1(twogen)), "0.0000")
        lbl_i1q2.Text = Format((1 - pisland1(twogen)) * (1 - pisland1(twogen)), "0.0000")
        lbl_i2p.Text = Format(pisland2(twogen), "0.0000")
        lbl_i2p2.Text = Format(pisland2(twogen) ^ 2, "0.0000")
        lbl_i22pq.Text = Format(pisland2(twogen) * 2 * (1 - pisland2(twogen)), "0.0000")
        lbl_i2q2.Text = Format((1 - pisland2(twogen)) * (1 - pisland2(twogen)), "0.0000")
    End Sub

    Private Sub cmd_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_clear.Click
        ' Only the curves and axis settings reset; the arrays keep the last run, so Save still
        ' writes it.
        ClearGraph(maingraph)
        SetGraph(maingraph)
        fra_values.Visible = False
    End Sub

    Private Sub ClearGraph(ByVal zgc As ZedGraph.ZedGraphControl)
        zgc.GraphPane.CurveList.Clear()

        zgc.Refresh()

    End Sub

    Private Sub cmd_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_save.Click
        Dim sw As IO.StreamWriter
        Dim i As Integer

        With dlg_save
            .DefaultExt = ".txt"
            .OverwritePrompt = True
            .Filter = "All files|*.*|Text files (*.txt)|*.txt"
            .FilterIndex = 2
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Using disposes the writer, which closes the file even if a write throws.
                sw = New IO.StreamWriter(.FileName)
                Using sw
                    sw.WriteLine("Island-island model of migration")
                    sw.WriteLine("Initial island 1 allele frequency p : " & Format(p1, "0.0000"))
                    sw.WriteLine("Initial island 2 allele frequency p : " & Format(p2, "0.0000"))
                    sw.WriteLine("Migration rate island 1 -> island 2: " & Format(m1, "0.0000"))
                    sw.WriteLine("Migration rate island 2 -> island 1: " & Format(m2, "0.0000"))
                    sw.WriteLine("Number of generations : " & twogen)
                    sw.WriteLine()
                    sw.WriteLine("gen." & vbTab & "p island 1." & vbTab & "p island 2")
                    sw.WriteLine()
                    For i = 0 To twogen
                        ' Each row is tab-separated with a trailing tab, and the next line writes
                        ' a blank line after every row.
                        sw.WriteLine(i & vbTab & Format(pisland1(i), "0.0000") & vbTab & Format(pisland2(i), "0.0000") & vbTab)
                        sw.WriteLine()
                    Next i
                End Using
            End If
        End With
    End Sub

    Private Sub help_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_bt.Click
        ShowHelp("http://popgene-help.example/popgeneshelp/islandisland.html")
    End Sub
End Class

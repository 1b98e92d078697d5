''' <summary>
''' Assortative mating: runs one scheme of Module assort from a starting D and H, plots both over
''' the generations and shows the last generation.
''' </summary>
Public Class AssortMating

    ''' <summary>
    ''' On load the pane gets the settings that stay the same for every run; each later run only
    ''' replaces the curves and the x range in PlotGraph.
    ''' </summary>
    Private Sub AssortMating_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetGraph(maingraph)
    End Sub

    ''' <summary>
    ''' Sets the fixed look of the pane: hidden title, axis titles, font sizes, and a y axis held
    ''' from 0 to 1 because D and H are frequencies.
    ''' </summary>
    Private Sub SetGraph(ByVal zgc As ZedGraph.ZedGraphControl)
        ' Get a reference to the GraphPane
        Dim myPane As ZedGraph.GraphPane = zgc.GraphPane
        myPane.Title.IsVisible = False
        ' Setting Min and Max explicitly keeps AxisChange from rescaling y to the data, so every
        ' run is drawn on the same 0 to 1 scale.
        myPane.YAxis.Scale.Min = 0
        myPane.YAxis.Scale.Max = 1

        myPane.XAxis.Title.Text = "Generations"
        myPane.YAxis.Title.Text = "Genotype frequency"
        myPane.XAxis.Scale.FontSpec.Size = 12
        myPane.YAxis.Scale.FontSpec.Size = 12
        zgc.Refresh()
        zgc.AxisChange()
    End Sub

    ''' <summary>
    ''' Plots the series that the chosen scheme left in assort_values_d and assort_values_h against
    ''' the generation index, using the shared gentorun set by cmd_ok_Click, so it must run only
    ''' after a scheme has filled those arrays.
    ''' </summary>
    Private Sub PlotGraph(ByVal zgc As ZedGraph.ZedGraphControl)
        ' Get a reference to the GraphPane
        Dim myPane As ZedGraph.GraphPane = zgc.GraphPane

        Dim i As Integer
        Dim dlist As New ZedGraph.PointPairList
        Dim hlist As New ZedGraph.PointPairList

        ' Each run replaces the curves of the previous one.
        myPane.CurveList.Clear()
        ' Indices 0 to gentorun + 1 cover the starting values plus gentorun + 1 computed
        ' generations; with gentorun = 1 that gives three points at x = 0, 1, 2.
        For i = 0 To gentorun + 1
            dlist.Add(i, assort_values_d(i))
            hlist.Add(i, assort_values_h(i))
        Next

        myPane.AddCurve("D", dlist, Color.Red, ZedGraph.SymbolType.None)
        myPane.AddCurve("H", hlist, Color.Blue, ZedGraph.SymbolType.None)

        ' The x axis ends at the last generation index, so gentorun = 1 gives a maximum of 2 and
        ' the curves span the full width.
        myPane.XAxis.Scale.Max = gentorun + 1
        myPane.Legend.Border.IsVisible = False
        myPane.Legend.FontSpec.Size = 12
        zgc.AxisChange()
        zgc.Refresh()
    End Sub

    ''' <summary>
    ''' Checks D and H, then stores the scheme number and generation count in the shared
    ''' mating_number and gentorun. It runs that scheme, which fills the shared arrays, then shows
    ''' the last generation and plots it.
    ''' </summary>
    Private Sub cmd_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ok.Click
        Dim d As Double
        Dim h As Double

        ' Val returns 0 for text that does not start with a number, so an empty or non-numeric box
        ' is taken as 0 and passes this check.
        If Val(txt_d.Text) >= 0 And Val(txt_d.Text) <= 1 Then
            d = Val(txt_d.Text)
        Else
            MsgBox("D should be between 0 and 1. Please restart")
            txt_d.Focus()
            txt_d.Text = ""
            Exit Sub
        End If
        If Val(txt_h.Text) >= 0 And Val(txt_h.Text) <= 1 Then
            h = Val(txt_h.Text)
        Else
            MsgBox("H should be between 0 and 1. Please restart")
            txt_h.Focus()
            txt_h.Text = ""
            Exit Sub
        End If
        mating_number = Val(txt_scheme.Text)
        ' CInt rounds rather than truncates, so "1.6" runs 2 generations.
        gentorun = CInt(Val(txt_gen.Text))

        ' Each case hands the start D, H and generation count to the scheme of the same number,
        ' which leaves gentorun + 2 values in each shared array.
        Select Case mating_number
            Case 1
                ass01(d, h, gentorun)
            Case 2
                ass02(d, h, gentorun)
            Case 3
                ass03(d, h, gentorun)
            Case 4
                ass04(d, h, gentorun)
            Case 5
                ass05(d, h, gentorun)
            Case 6
                ass06(d, h, gentorun)
            Case 7
                ass07(d, h, gentorun)
            Case 8
                ass08(d, h, gentorun)
            Case 9
                ass09(d, h, gentorun)
            Case 10
                ass10(d, h, gentorun)
            Case 11
                ass11(d, h, gentorun)
            Case 12
                ass12(d, h, gentorun)
            Case 13
                ass13(d, h, gentorun)
            Case 14
                ass14(d, h, gentorun)
            Case 15
                ass15(d, h, gentorun)
            Case 16
                ass16(d, h, gentorun)
            Case 17
                ass17(d, h, gentorun)
            Case 18
                ass18(d, h, gentorun)
            Case 19
                ass19(d, h, gentorun)
            Case 20
                ass20(d, h, gentorun)
            Case 21
                ass21(d, h, gentorun)
            Case 22
                ass22(d, h, gentorun)
            Case 23
                ass23(d, h, gentorun)
            Case 24
                ass24(d, h, gentorun)
            Case 25
                ass25(d, h, gentorun)
            Case 26
                ass26(d, h, gentorun)
            Case 27
                ass27(d, h, gentorun)
            Case 28
                ass28(d, h, gentorun)
            ' An unknown scheme stops before the labels and the plot, so the previous results stay
            ' on screen.
            Case Else
                MsgBox("The mating scheme should be between 1 and 28. Please restart")
                txt_scheme.Focus()
                Exit Sub
        End Select

        ' The last entry, index gentorun + 1, holds the last generation computed.
        lbl_d.Text = Format(assort_values_d(gentorun + 1), "0.0000")
        lbl_h.Text = Format(assort_values_h(gentorun + 1), "0.0000")
        ' R is the remaining genotype frequency, 1 - D - H; for D = 0.4375 and H = 0.125 it is
        ' 0.4375.
        lbl_r.Text = Format(1 - assort_values_d(gentorun + 1) - assort_values_h(gentorun + 1), "0.0000")
        PlotGraph(maingraph)
        fra_values.Visible = True
    End Sub
End Class

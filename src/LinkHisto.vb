''' <summary>
''' Observed and expected number of each gamete from the last Linkage run, read from Module1.
''' </summary>
Public Class LinkHisto

    Private Sub LinkHisto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PlotHisto(maingraph)
    End Sub

    Private Sub PlotHisto(ByVal zgc As ZedGraph.ZedGraphControl)
        Dim myPane As ZedGraph.GraphPane = zgc.GraphPane
        ' Linkage stores each gamete's observed number, then its expected one: h1 and h2 for AB
        ' up to h7 and h8 for ab.
        Dim observed() As Double = {h1, h3, h5, h7}
        Dim expected() As Double = {h2, h4, h6, h8}

        With myPane
            .Title.IsVisible = False
            .XAxis.Title.Text = "Gamete"
            .YAxis.Title.Text = "N"
            .XAxis.Scale.FontSpec.Size = 12
            .YAxis.Scale.FontSpec.Size = 12
            .Legend.FontSpec.Size = 12
            .Legend.Border.IsVisible = False

            .AddBar("Observed", Nothing, observed, Color.Black)
            .AddBar("Expected", Nothing, expected, Color.Gray)

            .XAxis.MajorTic.IsBetweenLabels = True
            .XAxis.Type = ZedGraph.AxisType.Text
            .XAxis.Scale.TextLabels = New String() {"AB", "Ab", "aB", "ab"}
        End With

        'Tell ZedGraph to calculate the axis ranges
        zgc.AxisChange()

        zgc.Refresh()
    End Sub
End Class

' Models a population as a Markov chain whose 2N+1 states are counted 0 to 2N, and shows the chain
' in two grids and a bar chart. Clicking OK builds a binomial transition matrix, fills the matrix
' grid and offers one starting frequency per state. Picking a frequency puts all probability on
' that state and plots it. Start then multiplies the probability vector by the matrix for the
' requested generations and redraws the chart after each one. The handlers share the matrix,
' vector and state count fields, so OK must run before a frequency is picked and a frequency
' before Start.
Imports ZedGraph


Public Class Markov
    ''' <summary>
    ''' Transition probabilities: row i is the current state i-1 and column j the next state j-1;
    ''' the grids show only indices 1 to cl.
    ''' </summary>
    Dim matrix(,) As Double
    ''' <summary>
    ''' Probability of each state, indexed 1 to cl like the matrix; it keeps its values between
    ''' Start clicks.
    ''' </summary>
    Dim vector() As Double
    Dim inifreq As Double
    ''' <summary>
    ''' cl is the state count 2N+1; rungen totals the generations run since the last starting
    ''' frequency was picked.
    ''' </summary>
    Dim cl, gen, rungen As Integer
    Dim newvec() As Double

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        rungen = 0

    End Sub

    Private Sub Markov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_size.Text = ""
        SetGraph(Me.maingraph)
    End Sub

    Private Sub cmd_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ok.Click
        ' States run from 0 to 2N, so N = 2 gives cl = 5.
        cl = 2 * Val(txt_n.Text) + 1
        cmb_freq.Items.Clear()
        ' The limit of 70 gives 141 states, and the matrix grid then has 142 columns with the
        ' State column.
        If Val(txt_n.Text) > 70 Then
            MsgBox("Maximum population size is 70. Grid objects limit size to 150 rows and columns. Sorry for any inconvenience.")
            Exit Sub
        End If
        lbl_size.Text = "There are " & cl & " possible states for this population."
        lbl_size.Text = lbl_size.Text & " Select the starting frequency from the drop down box below and click Start to run"


        Dim p As Double
        Dim i, j As Integer
        ' Adds one frequency per state, from 0 to 1 in steps of 1/(cl-1); for cl = 5 that is 0,
        ' 0.25, 0.5, 0.75 and 1. The bound slightly above 1 keeps rounding in the step from
        ' dropping the last item.
        For p = 0 To 1.00001 Step 1 / (cl - 1)
            cmb_freq.Items.Add(Format(p, "0.0000"))
        Next

        ReDim matrix(cl, cl)
        Dim colstate As New DataGridViewColumn(New DataGridViewTextBoxCell)
        With colstate
            .Width = 40
            .FillWeight = 1
            .Name = "State"
        End With
        Me.grd_matrix.Columns.Add(colstate)
        For j = 1 To cl
            Dim col As New DataGridViewColumn(New DataGridViewTextBoxCell)
            With col
                .Width = 50
                .FillWeight = 1
                .Name = (j - 1).ToString
                .Resizable = DataGridViewTriState.False
            End With
            Me.grd_matrix.Columns.Add(col)
        Next
        Me.grd_matrix.Rows.Add(cl)
        Me.grd_matrix.RowHeadersVisible = False

        Dim colstate2, col2 As DataGridViewColumn

        colstate2 = New DataGridViewColumn(New DataGridViewTextBoxCell)
        With colstate2
            .Width = 40
            .FillWeight = 1
            .Name = "State"
            .Resizable = DataGridViewTriState.False
        End With
        Me.grd_vector.Columns.Add(colstate2)


        col2 = New DataGridViewColumn(New DataGridViewTextBoxCell)
        With col2
            .Width = 50
            .FillWeight = 1
            .Name = ""
            .Resizable = DataGridViewTriState.False

        End With
        Me.grd_vector.Columns.Add(col2)
        Me.grd_vector.Rows.Add(cl)
        Me.grd_vector.RowHeadersVisible = False

        ' The end states never leave: each stays in itself with probability 1.
        matrix(1, 1) = 1
        matrix(cl, cl) = 1

        Dim Pop_p, Pop_q As Double

        ' Each row i holds a binomial distribution over cl-1 draws with chance q = (i-1)/(cl-1).
        ' The first and last columns get p^(cl-1) and q^(cl-1). Each middle column is the one
        ' before it times (n-k+1)/k·q/p, with n = cl-1 and k = j-1. For cl = 3, row 2 has q = 0.5
        ' and gets 0.25, 0.5, 0.25. The loop stops at cl-1, so p is never zero, and row cl keeps
        ' only its absorbing 1.
        For i = 0 To cl - 1
            Pop_q = (i - 1) / (cl - 1)
            Pop_p = 1 - Pop_q
            matrix(i, 1) = Pop_p ^ (cl - 1)
            matrix(i, cl) = Pop_q ^ (cl - 1)

            For j = 2 To cl - 1
                matrix(i, j) = (cl - (j - 1)) * Pop_q * matrix(i, j - 1) / ((j - 1) * Pop_p)
            Next
        Next


        For i = 0 To cl - 1
            Me.grd_matrix.Rows(i).Cells(0).Value = i
            Me.grd_vector.Rows(i).Cells(0).Value = i
        Next



        ' Grid row i-1, column j shows matrix(i, j), shifting the 1-based array onto the 0-based
        ' rows after the State column.
        For i = 1 To cl
            For j = 1 To cl
                Me.grd_matrix.Rows(i - 1).Cells(j).Value = Format(matrix(i, j), "0.0000")
            Next
        Next


        cmb_freq.Visible = True
        ' Disabling OK stops a second click from adding another set of columns and rows to the
        ' grids.
        cmd_ok.Enabled = False

    End Sub
    ''' <summary>
    ''' Hides the title and axes until the first distribution is plotted.
    ''' </summary>
    Private Sub SetGraph(ByVal zgc As ZedGraph.ZedGraphControl)

        Dim myPane As GraphPane = zgc.GraphPane

        With myPane
            .Title.IsVisible = False
            .XAxis.IsVisible = False
            .YAxis.IsVisible = False
        End With

        'Tell ZedGraph to calculate the axis ranges
        zgc.Refresh()
        zgc.AxisChange()
    End Sub

    Private Sub cmb_freq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_freq.SelectedIndexChanged
        Dim item As Integer = cmb_freq.SelectedIndex
        inifreq = cmb_freq.SelectedItem

        Dim i As Integer
        ' All probability starts in the chosen state. The combo index equals the state number
        ' because items were added in state order. A new start also starts the generation count.
        ReDim vector(cl)
        rungen = 0
        For i = 1 To cl
            If i = item + 1 Then
                Me.grd_vector.Rows(i - 1).Cells(1).Value = 1
                vector(i) = 1
            Else
                Me.grd_vector.Rows(i - 1).Cells(1).Value = 0
                vector(i) = 0
            End If
        Next
        PlotInitial(Me.maingraph)
        fra_gen.Visible = True
        lbl_gen.Visible = True
    End Sub
    ''' <summary>
    ''' Draws one black bar per state from vector on a text axis labelled 0 to cl-1, with the y axis
    ''' capped at 1; clearing the curve list first leaves only the new bars.
    ''' </summary>
    Private Sub PlotInitial(ByVal zgc As ZedGraph.ZedGraphControl)

        Dim myPane As GraphPane = zgc.GraphPane
        Dim i As Integer
        Dim myAxisx(cl - 1) As String
        Dim myCurve As BarItem
        Dim myList As New PointPairList

        myPane.CurveList.Clear()

        For i = 1 To cl
            myAxisx(i - 1) = (i - 1).ToString
            myList.Add(i - 1, vector(i))
        Next

        With myPane
            .XAxis.IsVisible = True
            .XAxis.Title.Text = "State"

            .YAxis.IsVisible = True
            .YAxis.Scale.Max = 1
            .YAxis.Title.Text = "p"

            .XAxis.Scale.FontSpec.Size = 12
            .YAxis.Scale.FontSpec.Size = 12
            .Legend.FontSpec.Size = 12


            .Legend.Border.IsVisible = False
            myCurve = .AddBar("", myList, Color.Black)

            .XAxis.MajorTic.IsBetweenLabels = True
            .XAxis.Type = AxisType.Text
            .XAxis.Scale.TextLabels = myAxisx
        End With

        'Tell ZedGraph to calculate the axis ranges
        zgc.AxisChange()

        zgc.Refresh()

    End Sub

    Private Sub cmd_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_start.Click
        Dim i, j, k As Integer
        ' ReDim gives a zeroed newvec, which the sums below add into.
        ReDim newvec(cl)

        gen = Val(txt_gen.Text)

        ' Each generation multiplies the row vector by the matrix. newvec(i) sums vector(j) times
        ' the chance of moving from state j-1 to state i-1. The vector grid is overwritten, so it
        ' shows the latest generation.
        For k = 1 To gen
            For i = 1 To cl

                For j = 1 To cl
                    Me.newvec(i) = newvec(i) + vector(j) * matrix(j, i)
                Next
                Me.grd_vector.Rows(i - 1).Cells(1).Value = Format(newvec(i), "0.0000")
            Next
            ' The new distribution replaces the old one, and newvec is set back to zero because
            ' the next generation adds into it again.
            For i = 1 To cl
                vector(i) = newvec(i)
                newvec(i) = 0
            Next

            ' Now to graph it
            PlotGens(Me.maingraph)

        Next

        ' vector carries over between clicks, so the count adds up across runs from one start.
        rungen = rungen + gen
        Me.lbl_gen.Text = "Generations run: " & rungen.ToString
    End Sub
    ''' <summary>
    ''' Draws the same chart as PlotInitial from the current vector; it is called once per
    ''' generation, so the chart ends on the last one.
    ''' </summary>
    Private Sub PlotGens(ByVal zgc As ZedGraph.ZedGraphControl)

        Dim myPane As GraphPane = zgc.GraphPane
        Dim i As Integer
        Dim myAxisx(cl - 1) As String
        Dim myCurve As BarItem
        Dim myList As New PointPairList

        myPane.CurveList.Clear()

        For i = 1 To cl
            myAxisx(i - 1) = (i - 1).ToString
            myList.Add(i - 1, vector(i))
        Next

        With myPane
            .Title.IsVisible = False
            .XAxis.IsVisible = True
            .XAxis.Title.Text = "State"

            .YAxis.IsVisible = True
            .YAxis.Scale.Max = 1
            .YAxis.Title.Text = "p"

            .XAxis.Scale.FontSpec.Size = 12
            .YAxis.Scale.FontSpec.Size = 12
            .Legend.FontSpec.Size = 12


            .Legend.Border.IsVisible = False
            myCurve = .AddBar("", myList, Color.Black)

            .XAxis.MajorTic.IsBetweenLabels = True
            .XAxis.Type = AxisType.Text
            .XAxis.Scale.TextLabels = myAxisx
        End With

        'Tell ZedGraph to calculate the axis ranges
        zgc.AxisChange()

        zgc.Refresh()

    End Sub

    ''' <summary>
    ''' Opens the help page for this form.
    ''' </summary>
    Private Sub help_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_bt.Click
        ShowHelp("http://help.example/markov.html")
    End Sub
End Class

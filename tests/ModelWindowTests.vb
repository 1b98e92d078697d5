' WinForms under Mono keeps one display state, so the windows are tested one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each model window opened from the main window's menu, as the program joins them, and run
''' through its own buttons.
''' </summary>
Public Class ModelWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with a new
    ''' main window that has no children, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly main As New mainF()

    Public Sub New()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Close()
    End Sub

    ''' <summary>
    ''' Single fails the test unless the click left exactly one child of type T open.
    ''' </summary>
    Private Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        item.PerformClick()
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub MenuOpensEachModelAsMdiChild()
        Dim items() As ToolStripMenuItem = {main.mnu_wahlund, main.mnu_isleisland, main.mnu_linkage, main.mnu_markov, main.mnu_assort}
        Dim kinds() As Type = {GetType(Wahlund), GetType(IsleIsland), GetType(Linkage), GetType(Markov), GetType(AssortMating)}
        ' Children pile up across clicks: after the click at index i there are i + 1 windows, and
        ' one of them has the expected type.
        For i = 0 To items.Length - 1
            Dim kind = kinds(i)
            items(i).PerformClick()
            Assert.Equal(i + 1, main.MdiChildren.Length)
            Assert.Contains(main.MdiChildren, Function(f) f.GetType() Is kind)
        Next
    End Sub

    <Fact>
    Public Sub WahlundWithDefaultInputs()
        Dim w = Open(Of Wahlund)(main.mnu_wahlund)
        ' No boxes are set, so the expected texts depend on the window's default inputs.
        w.cmd_ok.PerformClick()
        Assert.Equal("0.700", w.lbl_avgp.Text)
        Assert.Equal("0.020", w.lbl_varp.Text)
        Assert.Equal("0.095", w.lbl_fst.Text)
    End Sub

    <Fact>
    Public Sub IslandIslandRunAndClear()
        Dim f = Open(Of IsleIsland)(main.mnu_isleisland)
        f.txt_gen.Text = "1"
        f.cmd_ok.PerformClick()
        ' One generation from the defaults p1 = 0.9, p2 = 0.1, m1 = m2 = 0.05: each island keeps
        ' 1 - m of its own genes and takes m from the other, 0.95 * 0.9 + 0.05 * 0.1 = 0.86.
        Assert.Equal("0.8600", f.lbl_i1p.Text)
        Assert.Equal("0.1400", f.lbl_i2p.Text)
        Assert.Equal(2, f.maingraph.GraphPane.CurveList.Count)
        Assert.True(f.cmd_save.Enabled)

        ' Clear must empty the graph and hide the results frame.
        f.cmd_clear.PerformClick()
        Assert.Empty(f.maingraph.GraphPane.CurveList)
        Assert.False(f.fra_values.Visible)
    End Sub

    ''' <summary>
    ''' Opens a new Linkage window, fills the four gamete boxes in order with the given texts, and
    ''' runs it.
    ''' </summary>
    Private Function RunLinkage(ByVal ParamArray counts() As String) As Linkage
        Dim f = Open(Of Linkage)(main.mnu_linkage)
        f.txt_link1.Text = counts(0)
        f.txt_link2.Text = counts(1)
        f.txt_link3.Text = counts(2)
        f.txt_link4.Text = counts(3)
        f.cmd_ok.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub LinkageFromCounts()
        ' From 40, 10, 10, 40 of 100, every allele frequency is 0.5. So D = 0.4 * 0.4 - 0.1 * 0.1
        ' = 0.15, each gamete expects 25, the second differs by 10 - 25 = -15, and chi-square =
        ' 100 * 0.15^2 / 0.5^4 = 36.
        Dim f = RunLinkage("40", "10", "10", "40")
        Assert.Equal("0.15000", f.txt_D.Text)
        Assert.Equal("0.25000", f.txt_linkR1.Text)
        Assert.Equal("25.00000", f.txt_linkA2.Text)
        Assert.Equal("-15.00000", f.txtDiff2.Text)
        Assert.Equal("36.00000", f.txt_chi.Text)
        ' A box cleared before the next click counts as 0: 40, 0, 10, 40 give D = 16/81 and
        ' chi-square = 90 * (16/81)^2 / (20/81)^2 = 57.6.
        f.txt_link2.Text = ""
        f.cmd_ok.PerformClick()
        Assert.Equal("0.19753", f.txt_D.Text)
        Assert.Equal("57.60000", f.txt_chi.Text)
    End Sub

    <Fact>
    Public Sub LinkageTakesFrequenciesSummingToOneAsGiven()
        ' Frequencies that sum to 1 act as N = 1: D stays 0.15 and chi-square is 0.0225 / 0.0625 =
        ' 0.36, a hundredth of the count case.
        Dim f = RunLinkage("0.4", "0.1", "0.1", "0.4")
        Assert.Equal("0.15000", f.txt_D.Text)
        Assert.Equal("0.36000", f.txt_chi.Text)
    End Sub

    <Fact>
    Public Sub HistogramShowsObservedAndExpectedBars()
        Dim f = RunLinkage("40", "10", "10", "40")
        f.cmd_histo.PerformClick()
        ' The histogram opens as another child of the main window; its first bar series is
        ' observed and its second is expected.
        Dim histo = main.MdiChildren.OfType(Of LinkHisto)().Single()
        Dim bars = histo.maingraph.GraphPane.CurveList
        Assert.Equal({40.0, 10.0, 10.0, 40.0}, Enumerable.Range(0, 4).Select(Function(i) bars(0).Points(i).Y))
        Assert.Equal({25.0, 25.0, 25.0, 25.0}, Enumerable.Range(0, 4).Select(Function(i) bars(1).Points(i).Y))
    End Sub

    <Fact>
    Public Sub MarkovFromMiddleState()
        Dim f = Open(Of Markov)(main.mnu_markov)
        f.txt_n.Text = "1"
        f.cmd_ok.PerformClick()
        Assert.Equal(3, f.cmb_freq.Items.Count)
        ' With n = 1 the list holds three starting states, and index 1 is the middle one.
        f.cmb_freq.SelectedIndex = 1
        f.cmd_start.PerformClick()
        Assert.Equal({"0.2500", "0.5000", "0.2500"}, Enumerable.Range(0, 3).Select(Function(i) f.grd_vector.Rows(i).Cells(1).Value))
        ' The probabilities vector carries over, so a second click runs the next generation.
        f.cmd_start.PerformClick()
        Assert.Equal({"0.3750", "0.2500", "0.3750"}, Enumerable.Range(0, 3).Select(Function(i) f.grd_vector.Rows(i).Cells(1).Value))
        Assert.Equal("Generations run: 2", f.lbl_gen.Text)
    End Sub

    <Fact>
    Public Sub AssortativeMatingRunsTheChosenScheme()
        Dim f = Open(Of AssortMating)(main.mnu_assort)
        f.txt_d.Text = "0.25"
        f.txt_h.Text = "0.5"
        f.txt_gen.Text = "1"
        f.txt_scheme.Text = "3"
        ' Clicking twice with the same inputs must give the same labels as one run, since each run
        ' starts again from the boxes.
        f.cmd_ok.PerformClick()
        f.cmd_ok.PerformClick()
        Assert.Equal("0.4375", f.lbl_d.Text)
        Assert.Equal("0.1250", f.lbl_h.Text)
        Assert.Equal("0.4375", f.lbl_r.Text)
        ' The second run replaced the curves of the first.
        Dim curves = f.maingraph.GraphPane.CurveList
        Assert.Equal(2, curves.Count)
        ' Points are generations 0, 1 and 2 of scheme 3, with D first and H second in the order
        ' PlotGraph adds them.
        Assert.Equal({0.25, 0.375, 0.4375}, Enumerable.Range(0, 3).Select(Function(i) curves(0).Points(i).Y))
        Assert.Equal({0.5, 0.25, 0.125}, Enumerable.Range(0, 3).Select(Function(i) curves(1).Points(i).Y))
    End Sub

    <Fact>
    Public Sub HelpHandsEachPageToXdgOpen()
        ' The stubs directory four levels above the test binaries goes first on PATH, so its
        ' xdg-open is the one run; the test then reads the opened pages back from the file named
        ' by XDG_OPEN_LOG.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        Dim log = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Open(Of Wahlund)(main.mnu_wahlund).help_bt.PerformClick()
        Open(Of IsleIsland)(main.mnu_isleisland).help_bt.PerformClick()
        Open(Of Linkage)(main.mnu_linkage).help_bt.PerformClick()
        Open(Of Markov)(main.mnu_markov).help_bt.PerformClick()
        ' xdg-open runs on its own: wait a few seconds at most for its four lines.
        Dim deadline = DateTime.Now.AddSeconds(5)
        ' The wait ends at four lines or five seconds; on timeout the assertion below fails,
        ' showing the lines written so far.
        Do While IO.File.ReadAllLines(log).Length < 4 AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        Loop
        Dim pages() As String = {"http://docs.example/help/disequilibrium.html", "http://help.example/markov.html",
            "http://help.example/popgeneshelp/wahlund.html", "http://popgene-help.example/popgeneshelp/islandisland.html"}
        ' The lines are sorted ordinally because the four separate processes may write in any
        ' order.
        Assert.Equal(pages, IO.File.ReadAllLines(log).OrderBy(Function(l) l, StringComparer.Ordinal))
    End Sub
End Class

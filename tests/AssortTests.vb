''' <summary>
''' The rules of Module assort: the worked examples in its comments and its guarded branches.
''' </summary>
Public Class AssortTests

    ''' <summary>
    ''' Uses reflection to pick the Module assort method named "ass" plus the two-digit scheme
    ''' number, so 3 calls ass03. Results are then read back from the module's shared arrays.
    ''' </summary>
    Private Shared Sub Run(ByVal scheme As Integer, ByVal d As Double, ByVal h As Double, ByVal g As Integer)
        GetType(assort).GetMethod("ass" & Format(scheme, "00")).Invoke(Nothing, New Object() {d, h, g})
    End Sub

    ''' <summary>
    ''' Each row checks the values after g + 1 steps. For example, scheme 3 from D = 0.25, H = 0.5
    ''' with g = 1 passes through 0.375, 0.25 and ends at 0.4375, 0.125.
    ''' </summary>
    <Theory>
    <InlineData(1, 0.25, 0.5, 0, 1 / 3, 1 / 3)>
    <InlineData(2, 0.25, 0.5, 0, 0.4, 0.4)>
    <InlineData(3, 0.25, 0.5, 1, 0.4375, 0.125)>
    <InlineData(11, 0.25, 0.5, 1, 0, 0.4296875)>
    <InlineData(12, 0.25, 0.5, 0, 0, 4 / 7)>
    <InlineData(19, 0.25, 0.5, 1, 0.1875, 0.625)>
    <InlineData(23, 0.25, 0.5, 1, 0, 0.5)>
    <InlineData(25, 0.2, 0.2, 1, 0.125, 0.5)>
    <InlineData(27, 0.25, 0.5, 0, 7 / 24, 0.625)>
    Public Sub WorkedExamples(ByVal scheme As Integer, ByVal d As Double, ByVal h As Double, ByVal g As Integer, ByVal lastD As Double, ByVal lastH As Double)
        Run(scheme, d, h, g)
        ' A call with g fills g + 2 entries, the first being the start.
        Assert.Equal(g + 2, assort_values_d.Length)
        Assert.Equal(d, assort_values_d(0))
        Assert.Equal(h, assort_values_h(0))
        Assert.Equal(lastD, assort_values_d(g + 1), 6)
        Assert.Equal(lastH, assort_values_h(g + 1), 6)
    End Sub

    ''' <summary>
    ''' With g = 0, only the first computed generation is checked, for edge starts such as D = H =
    ''' 0, D + H = 1 or D = 1.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, 0, 0, 0)>
    <InlineData(20, 0, 0, 0, 0)>
    <InlineData(5, 0, 0.5, 0, 0.5)>
    <InlineData(5, 0.3, 0.7, 0.5, 0.5)>
    <InlineData(6, 0, 0.5, 0, 0.5)>
    <InlineData(6, 0.3, 0.7, 0.5, 0.5)>
    <InlineData(9, 0.3, 0.7, 0.5, 0.5)>
    <InlineData(18, 1, 0, 1, 0)>
    Public Sub GuardedBranches(ByVal scheme As Integer, ByVal d As Double, ByVal h As Double, ByVal nextD As Double, ByVal nextH As Double)
        Run(scheme, d, h, 0)
        Assert.Equal(nextD, assort_values_d(1), 6)
        Assert.Equal(nextH, assort_values_h(1), 6)
    End Sub
End Class

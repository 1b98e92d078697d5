''' <summary>
''' Steps a pair of fractions d and h forward one generation at a time, each routine applying its
''' own fixed recurrence in which 1 - d - h serves as the remaining share. Every routine resizes the
''' two shared arrays to g + 2 slots, puts the starting pair in slot 0 and the pair after i steps in
''' slot i, and builds each step from the previous pair only. A caller runs one routine and then
''' reads assort_values_d and assort_values_h; the next call replaces both. Several routines test
''' for the points where their formula would divide by zero and either hold the pair or jump to a
''' set pair.
''' </summary>
Module assort
#Region "Public Fields"

    Public mating_type As Boolean
    Public mating_number As Integer
    ''' <summary>
    ''' Filled in step with assort_values_h: slot i holds d after i steps, and slot 0 holds the
    ''' start. After a call with g there are g + 2 slots, so g = 0 still records one step.
    ''' </summary>
    Public assort_values_d() As Double
    Public assort_values_h() As Double
    Public points As Boolean
    Public gentorun As Double
    Public assort_group As String
#End Region

#Region "Private Fields"

    ''' <summary>
    ''' Scratch space for the step in progress, shared by all routines; each step copies it into d,
    ''' h and the arrays, so no value carries over between calls.
    ''' </summary>
    Private dn As Double
    Private hn As Double
    Public classical_assort As Boolean

#End Region

#Region "Public Routines"

    'Assortative Mating Part
    '-----------------------------------------------------------------------   
    Public Sub ass03(ByVal d As Double, ByVal h As Double, ByVal g As Integer)


        ' Each step adds h/4 to d and halves h, so d + h/2 never changes. From (0.25, 0.5) the run
        ' is (0.375, 0.25) and then (0.4375, 0.125), with d moving toward 0.5 and h toward 0.
        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer
        For i = 1 To g + 1
            dn = d + (h / 4)
            hn = (h / 2)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Uses the same recurrence and array layout as ass03.
    ''' </summary>
    Public Sub ass04(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = d + (h / 4)
            hn = (h / 2)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The two special cases are tested before the general formula, whose divisors 1 - d, 1 - h and
    ''' d + h can only be zero at points those cases catch when the inputs are not negative. The
    ''' tests are exact comparisons. From (0.25, 0.5) one step gives about (0.2083, 0.5833).
    ''' </summary>
    Public Sub ass05(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d = 0 Then
                dn = 0
                hn = (1 / 2)
            ElseIf d + h = 1 Then
                dn = (1 / 2)
                hn = (1 / 2)
            Else
                dn = (d * h * (2 - d - h)) / (2 * (1 - d) * (1 - h))
                hn = (1 / 2) + (d * (1 + h) * (1 - d - h)) / (2 * (1 - d) * (d + h))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The shared divisor 2(dh + (d + h)(1 - d - h)) can only be zero at d = 0 or d + h = 1, and
    ''' both cases are handled first. From (0.25, 0.5) the divisor is 2 × (0.125 + 0.1875) = 0.625,
    ''' giving (0.2, 0.6).
    ''' </summary>
    Public Sub ass06(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d = 0 Then
                dn = 0
                hn = (1 / 2)
            ElseIf d + h = 1 Then
                dn = (1 / 2)
                hn = (1 / 2)
            Else
                dn = (d * h) / (2 * ((d * h) + ((d + h) * (1 - d - h))))
                hn = (1 / 2) + (d * (1 - d - h)) / (2 * ((d * h) + ((d + h) * (1 - d - h))))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The h update is the same expression as in ass05, and d uses dh(2 - d)/(2(1 - d)) + h²/4. The
    ''' test is made once on the starting pair, not on every step. From (0.25, 0.5) the first step
    ''' gives about (0.2083, 0.5833).
    ''' </summary>
    Public Sub ass07(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        ' The recurrence divides by zero when d + h is 0 or d is 1 (no permitted mating); the
        ' run then stays where it started.
        If d + h > 0 And d < 1 Then

            For i = 1 To g + 1
                dn = (d * h * (2 - d)) / (2 * (1 - d)) + (h * h) / 4
                hn = (1 / 2) + (d * (1 + h) * (1 - d - h)) / (2 * (1 - d) * (d + h))
                d = dn
                h = hn
                assort_values_d(i) = dn
                assort_values_h(i) = hn
            Next i

        Else
            ' The fallback still fills all g + 2 slots, each with the unchanged start.
            For i = 1 To g + 1
                assort_values_d(i) = d
                assort_values_h(i) = h
            Next i
        End If
    End Sub
    ''' <summary>
    ''' From (0.25, 0.5) the shared denominator 1 - d² - (1 - d - h)² is 0.875, so d = 0.75/3.5 ≈
    ''' 0.2143 and h = 1/1.75 ≈ 0.5714. A held pair stays held on every later step, because d and h
    ''' do not change.
    ''' </summary>
    Public Sub ass08(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            ' With d + h = 0 or d = 1 the denominator is 0 (no permitted mating), so the run stays.
            If d + h = 0 Or d = 1 Then
                dn = d
                hn = h
            Else
                dn = (4 * d * h + h * h) / (4 * (1 - d * d - (1 - d - h) * (1 - d - h)))
                hn = (2 * d * h + 4 * d * (1 - d - h) + 2 * h * (1 - d - h) + h * h) / (2 * (1 - d * d - (1 - d - h) * (1 - d - h)))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The general step divides by 1 - d - h + dh, which equals (1 - d)(1 - h), and also by 1 - d.
    ''' From (0.25, 0.5) one step gives about (0.2083, 0.5417).
    ''' </summary>
    Public Sub ass09(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 1 Then
                dn = (1 / 2)
                hn = (1 / 2)
            Else
                dn = (d * h * (2 - d - h)) / (2 * (1 - d - h + d * h))
                hn = (1 - (1 - d - h) * (1 - d - h)) / 2 + (d * (1 - d - h) * (2 - d)) / (2 * (1 - d))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Uses the same recurrence as ass09.
    ''' </summary>
    Public Sub ass10(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 1 Then
                dn = (1 / 2)
                hn = (1 / 2)
            Else
                dn = (d * h * (2 - d - h)) / (2 * (1 - d - h + d * h))
                hn = (1 - (1 - d - h) * (1 - d - h)) / 2 + (d * (1 - d - h) * (2 - d)) / (2 * (1 - d))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' d is set to 0 on every step, so from the second step on h follows (h/2)(2 - h). From (0.25,
    ''' 0.5) h becomes 0.625, then about 0.4297.
    ''' </summary>
    Public Sub ass11(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = 0
            hn = (d + h / 2) * (2 - d - h)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' d becomes 0 after the first step. After that h maps to h/(1 + h), so 1/h rises by exactly 1
    ''' per step: from (0.25, 0.5) h runs 1/1.75, 1/2.75, 1/3.75, about 0.5714, 0.3636, 0.2667.
    ''' </summary>
    Public Sub ass12(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = 0
            hn = (2 * d + h) / (1 + d + h)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The d update divides by 1 - h. The pair (0.25, 0.5) maps to itself, since d = 0.25 × (0.25 +
    ''' 0.25 + 0.5) and h = 0.5 + 0.125 - 0.125.
    ''' </summary>
    Public Sub ass13(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = d * (d + (h / 2) + (h / (2 * (1 - h))))
            hn = h + 2 * d * (1 - d - h) - (h * h) / 2
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Both updates share the divisor 1 - h². The pair (0.25, 0.5) is a fixed point: 0.1875/0.75 =
    ''' 0.25 and 0.375/0.75 = 0.5.
    ''' </summary>
    Public Sub ass14(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = (d * (d + h)) / (1 - h * h)
            hn = (d * h + (2 * d + h) * (1 - d - h)) / (1 - h * h)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' From (0.25, 0.5) one step gives d = 0.5 × (1/3 + 0.5)/2 ≈ 0.2083 and h ≈ 0.4688 + 0.0729 ≈
    ''' 0.5417. A start at d = 1 fills every slot with the start.
    ''' </summary>
    Public Sub ass15(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            ' With d = 1 the divisor 1 - d is 0, so the run stays.
            If d = 1 Then
                dn = d
                hn = h
            Else
                dn = (h * ((d / (1 - d)) + d + (h / 2))) / 2
                hn = (1 - (1 - d - h) * (1 - d - h)) / 2 + (d * (2 - d) * (1 - d - h)) / (2 * (1 - d))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i


    End Sub
    ''' <summary>
    ''' From (0.25, 0.5) the divisor 1 - d² is 0.9375, giving d = 0.75/3.75 = 0.2 and h = 1/1.875 ≈
    ''' 0.5333.
    ''' </summary>
    Public Sub ass16(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            ' With d = 1, 1 - d*d is zero, so the run stays.
            If d = 1 Then
                dn = d
                hn = h
            Else
                dn = (h * (4 * d + h)) / (4 * (1 - d * d))
                hn = ((2 * d + h) * (h + 2 * (1 - d - h))) / (2 * (1 - d * d))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Both updates divide by 1 - h. The pair (0.25, 0.5) is a fixed point: d = 0.0625/0.5 + 0.125
    ''' and h = 0.125/0.5 + 0.25.
    ''' </summary>
    Public Sub ass17(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = (d * d) / (1 - h) + (h / 4)
            hn = (2 * d * (1 - d - h)) / (1 - h) + h / 2
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The divisor 1 - 2h(1 - h) is at least 0.5 for any real h, so the formula never divides by
    ''' zero. Once d exceeds 0.9999999 the pair becomes (1, 0) and stays there on every later step.
    ''' The second test is an exact comparison. The pair (0.25, 0.5) maps to itself.
    ''' </summary>
    Public Sub ass18(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d > 0.9999999 Then
                dn = 1
                hn = 0
            ElseIf d + h = 0.00000001 Then
                dn = 0
                hn = 0
            Else
                dn = (4 * d * d + h * h) / (4 * (1 - 2 * h * (1 - h)))
                hn = (4 * d * (1 - d - h) + h * h) / (2 * (1 - 2 * h * (1 - h)))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The starting d is ignored. h tends to 2/3, where h = 1 - h/2, and d tends to 1/6. From h =
    ''' 0.5 the run is (0.125, 0.75), then (0.1875, 0.625).
    ''' </summary>
    Public Sub ass19(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = h / 4
            hn = 1 - h / 2
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' For inputs that are not negative, the denominator h² + 2d(1 - d - h) is zero only when h = 0
    ''' and d is 0 or 1, and the test covers both. From (0.25, 0.5) it is 0.375, giving about
    ''' (0.1667, 0.6667).
    ''' </summary>
    Public Sub ass20(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            ' When d + h is 0 or d is 1 the denominator below is 0, so the run stays where it
            ' started.
            If d + h = 0 Or d = 1 Then
                dn = d
                hn = h
            Else
                dn = (h * h) / 4 / (h * h + 2 * d * (1 - d - h))
                hn = (h * h / 2 + 2 * d * (1 - d - h)) / (h * h + 2 * d * (1 - d - h))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The updates divide by d + h, 1 - h and 1 - d. From (0.25, 0.5), d = 0.25/1.5 + 0.125 ≈
    ''' 0.2917 and h = 0.5 × (2 + 1/3 - 2/3)/2 ≈ 0.4167.
    ''' </summary>
    Public Sub ass21(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            ' With d + h = 0 or d = 1 a divisor below is 0, so the run stays.
            If d + h = 0 Or d = 1 Then
                dn = d
                hn = h
            Else
                dn = (d * (2 * d + h)) / (2 * (d + h)) + (d * h) / (2 * (1 - h))
                hn = (h * (2 + d / (d + h) - h / (1 - d))) / (2)
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The d numerator d(1 - (1 - d - h)) equals d(d + h). From (0.25, 0.5) the divisor is 0.625,
    ''' giving (0.3, 0.4).
    ''' </summary>
    Public Sub ass22(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = (d * (1 - (1 - d - h))) / (1 - 2 * d * (1 - d - h) - h * h)
            hn = (h * (1 - h)) / (1 - 2 * d * (1 - d - h) - h * h)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' d is 0 after every step. From the second step on, h becomes (h/2)/h, exactly 1/2 for any
    ''' nonzero h, so from (0.25, 0.5) the run is about 0.6667, then 0.5 in every later slot. A zero
    ''' pair stays (0, 0).
    ''' </summary>
    Public Sub ass23(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 0 Then
                dn = 0
                hn = 0
            Else
                dn = 0
                hn = (d + h / 2) / (d + h)

            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Uses the same recurrence as ass23.
    ''' </summary>
    Public Sub ass24(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 0 Then
                dn = 0
                hn = 0
            Else
                dn = 0
                hn = (d + h / 2) / (d + h)
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' h is 1/2 after every step, so from the second step d is divided by 2 × 0.5 and stops
    ''' changing. From (0.25, 0.2), d becomes 0.25/1.6 = 0.15625 and keeps that value.
    ''' </summary>
    Public Sub ass25(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = d / (2 * (1 - h))
            hn = (1 / 2)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Uses the same recurrence as ass25.
    ''' </summary>
    Public Sub ass26(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = d / (2 * (1 - h))
            hn = (1 / 2)
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Both updates use d + h/2. From (0.25, 0.5) that is 0.5, so d = (0.25 + 0.5/1.5) × 0.5 ≈
    ''' 0.2917 and h = 1.25 × 0.5 = 0.625.
    ''' </summary>
    Public Sub ass27(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 0 Then
                dn = 0
                hn = 0
            Else
                dn = (d + h / (2 * (d + h))) * (d + h / 2)
                hn = (1 + d) * (1 - (d + h / 2))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' From (0.25, 0.5) the denominator (d + h)² + 2d(1 - d - h) is 0.6875, giving d ≈ 0.3636 and h
    ''' = 0.375/0.6875 ≈ 0.5455. A zero pair stays (0, 0).
    ''' </summary>
    Public Sub ass28(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 0 Then
                dn = 0
                hn = 0
            Else
                dn = ((d + h / 2) * (d + h / 2)) / ((d + h) * (d + h) + 2 * d * (1 - d - h))
                hn = (((d + h / 2) * h) + 2 * d * (1 - d - h)) / ((d + h) * (d + h) + 2 * d * (1 - d - h))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' The denominator (1 - d - h)² + (d + h)² is at least 0.5, so the routine has no special case.
    ''' From (0.25, 0.5) it is 0.625, and both values become 0.25/0.625 = 0.4.
    ''' </summary>
    Public Sub ass02(ByVal d As Double, ByVal h As Double, ByVal g As Integer)


        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            dn = ((d + h / 2) * (d + h / 2)) / ((1 - d - h) * (1 - d - h) + (d + h) * (d + h))
            hn = ((d + h / 2) * h) / ((1 - d - h) * (1 - d - h) + (d + h) * (d + h))
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub
    ''' <summary>
    ''' Each step keeps d + h/2 unchanged: the new d plus half the new h is (2d + h)(2d + 2h)/(4(d +
    ''' h)) = d + h/2. From (0.25, 0.5) the step gives (1/3, 1/3), and 1/3 + 1/6 is still 0.5.
    ''' </summary>
    Public Sub ass01(ByVal d As Double, ByVal h As Double, ByVal g As Integer)

        ReDim assort_values_d(g + 1)
        ReDim assort_values_h(g + 1)

        assort_values_d(0) = d
        assort_values_h(0) = h

        Dim i As Integer

        For i = 1 To g + 1
            If d + h = 0 Then
                dn = 0
                hn = 0
            Else
                dn = ((2 * d + h) * (2 * d + h)) / (4 * (d + h))
                hn = (h * (2 * d + h)) / (2 * (d + h))
            End If
            d = dn
            h = hn
            assort_values_d(i) = dn
            assort_values_h(i) = hn
        Next i

    End Sub

#End Region


End Module

''' <summary>
''' Module members are shared everywhere; unset values start as 0 or False.
''' </summary>
Module Module1

    Public driftType As Integer
    Public driftMut As Boolean
    Public selType As Integer
    Public freq_dep As Boolean
    Public h1, h2, h3, h4, h5, h6, h7, h8 As Double
    Public assortype As Integer


End Module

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

    ' Mono on Linux does not hand an address given to Process.Start(url) on to the desktop's browser.
    Public Sub ShowHelp(ByVal url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", url)
        Else
            Process.Start(url)
        End If
    End Sub

End Module

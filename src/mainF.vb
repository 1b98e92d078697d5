''' <summary>
''' Main window: an MDI container whose Models menu opens each model as a child window.
''' </summary>
Public Class mainF

    ''' <summary>
    ''' Making the form an MDI child before showing it opens it inside the main window. Each menu
    ''' click builds a new form, so clicking the same item twice gives two windows of that model.
    ''' </summary>
    Private Sub ShowChild(ByVal child As Form)
        child.MdiParent = Me
        child.Show()
    End Sub

    Private Sub mnu_wahlund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_wahlund.Click
        ShowChild(New Wahlund())
    End Sub

    Private Sub mnu_isleisland_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_isleisland.Click
        ShowChild(New IsleIsland())
    End Sub

    Private Sub mnu_linkage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_linkage.Click
        ShowChild(New Linkage())
    End Sub

    Private Sub mnu_markov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_markov.Click
        ShowChild(New Markov())
    End Sub

    Private Sub mnu_assort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_assort.Click
        ShowChild(New AssortMating())
    End Sub
End Class

Public Class Main

    ' Opens a window through its default instance as an MDI child and adds its name to the strip,
    ' as Immobili does for Preventivi.
    Private Sub Apri(ByVal finestra As Form)
        finestra.MdiParent = Me
        Me.stripFinestraCorrente.Items.Add(finestra.Name)
        finestra.Show()
    End Sub

    Private Sub AgentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgentiToolStripMenuItem.Click
        Apri(Agenti)
    End Sub

    Private Sub ClientiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiToolStripMenuItem.Click
        Apri(Clienti)
    End Sub

    Private Sub ImmobiliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImmobiliToolStripMenuItem.Click
        Apri(Immobili)
    End Sub

    Private Sub FotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FotoToolStripMenuItem.Click
        Apri(Foto)
    End Sub
End Class

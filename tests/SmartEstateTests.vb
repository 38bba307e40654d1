Imports SmartEstate

Public Class SmartEstateTests
    Implements IDisposable

    Private ReadOnly _server As New SqlServerStandIn
    Private ReadOnly _main As Main = Global.SmartEstate.My.MyProject.Forms.Main

    Public Sub New()
        _main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each child As Form In _main.MdiChildren
            child.Close()
        Next
        _main.Close()
        _main.Dispose()
        _server.Dispose()
    End Sub

    <Fact>
    Public Sub StartOpensEachWindowAsMdiChildAndNamesItOnTheStrip()
        _main.AgentiToolStripMenuItem.PerformClick()
        _main.ClientiToolStripMenuItem.PerformClick()
        _main.ImmobiliToolStripMenuItem.PerformClick()
        _main.FotoToolStripMenuItem.PerformClick()

        Dim names As String() = {"Agenti", "Clienti", "Immobili", "Foto"}
        Assert.Equal(names, _main.MdiChildren.Select(Function(f) f.Name).ToArray())
        Assert.Equal(names, _main.stripFinestraCorrente.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
    End Sub
End Class

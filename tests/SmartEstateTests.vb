Imports System.Data.SqlClient
Imports SmartEstate
Imports Microsoft.VisualBasic.ApplicationServices
Imports SmartEstate.SmartEstateDataSetTableAdapters

''' <summary>SmartEstate's jobs through its windows as Main opens them, against the SQL Server
''' stand-in on a new database.</summary>
Public Class SmartEstateTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor body, so the server is started and the
    ''' connection string is set before Main is created.
    ''' </summary>
    Private ReadOnly _server As New SqlServerStandIn
    Private ReadOnly _main As Main

    Public Sub New()
        ' xUnit does not call Dispose when the constructor throws, so the server process is
        ' stopped here before the error is rethrown.
        Try
            _main = Global.SmartEstate.My.MyProject.Forms.Main
            _main.Show()
            _main.Activate()
        Catch
            _server.Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Child windows are closed, then Main is closed and disposed, and only after that is the
        ' server stopped, so closing windows still reach the database.
        For Each child As Form In _main.MdiChildren
            child.Close()
        Next
        _main.Close()
        _main.Dispose()
        _server.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the menu item and returns the one live child window of type T. Single throws on none
    ''' or several, so a menu that opens no window or a second copy fails the test.
    ''' </summary>
    Private Function Open(Of T As Form)(ByVal menuItem As ToolStripMenuItem) As T
        menuItem.PerformClick()
        Return _main.MdiChildren.OfType(Of T)().Single(Function(f) Not f.IsDisposed)
    End Function

    Private Shared Sub AddListing(ByVal codice As String, ByVal tipo As String, Optional ByVal foto As Byte() = Nothing)
        ' Inserts a row with agency 1, the given code and type, and the photo bytes in the twelfth
        ' argument; every other column is Nothing.
        Call New ImmobiliTableAdapter().Insert(1, codice, tipo, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, foto, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Shared Function Png(ByVal width As Integer, ByVal height As Integer) As Byte()
        ' Encodes a blank bitmap of the given size as PNG bytes in memory.
        Using picture As New Bitmap(width, height), stream As New IO.MemoryStream
            picture.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub StartOpensEachWindowAsMdiChildAndNamesItOnTheStrip()
        _main.AgentiToolStripMenuItem.PerformClick()
        _main.ClientiToolStripMenuItem.PerformClick()
        _main.ImmobiliToolStripMenuItem.PerformClick()
        _main.FotoToolStripMenuItem.PerformClick()

        Dim names As String() = {"Agenti", "Clienti", "Immobili", "Foto"}
        ' The MDI children must appear in the same order as the menu clicks, and the strip must
        ' list the same names in that order.
        Assert.Equal(names, _main.MdiChildren.Select(Function(f) f.Name).ToArray())
        Assert.Equal(names, _main.stripFinestraCorrente.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
    End Sub

    <Fact>
    Public Sub AgentiAddedEditedAndDeletedAreSavedAndShownWhenReopened()
        Dim agenti As Agenti = Open(Of Agenti)(_main.AgentiToolStripMenuItem)
        ' Two agents are added and saved one at a time. Each gets a CAP and the agency at combo
        ' index 1.
        For Each nome As String In {"Luigi", "Anna"}
            agenti.BindingNavigatorAddNewItem.PerformClick()
            Type(agenti.NomeTextBox, nome)
            Type(agenti.CAPTextBox, "20121")
            Pick(agenti.IdAgenziaComboBox, 1)
            agenti.AgentiBindingNavigatorSaveItem.PerformClick()
        Next
        ' The surname is edited on the first agent, then the second agent is deleted. The final
        ' save must write both the edit and the deletion.
        agenti.AgentiBindingSource.Position = 0
        Type(agenti.CognomeTextBox, "Verdi")
        agenti.AgentiBindingSource.Position = 1
        agenti.BindingNavigatorDeleteItem.PerformClick()
        agenti.AgentiBindingNavigatorSaveItem.PerformClick()
        agenti.Close()

        ' The reopened window reloads from the database. A single row with the edited surname
        ' proves the delete and the edit were both saved.
        agenti = Open(Of Agenti)(_main.AgentiToolStripMenuItem)
        Dim saved As SmartEstateDataSet.AgentiRow = CType(Assert.Single(agenti.SmartEstateDataSet.Agenti), SmartEstateDataSet.AgentiRow)
        Assert.Equal({"Luigi", "Verdi", "20121"}, {saved.Nome, saved.Cognome, saved.CAP})
        Assert.Equal(1, saved.IdAgenzia)
        Assert.Equal("Luigi", agenti.NomeTextBox.Text)
        ' The combo shows the agency's name for IdAgenzia 1, not the number.
        Assert.Equal("SmartEstate", agenti.IdAgenziaComboBox.Text)
    End Sub

    <Fact>
    Public Sub ClientiAddedEditedAndDeletedAreSavedAndShownWhenReopened()
        Dim clienti As Clienti = Open(Of Clienti)(_main.ClientiToolStripMenuItem)
        For Each nome As String In {"Mario", "Carla"}
            clienti.BindingNavigatorAddNewItem.PerformClick()
            Type(clienti.NomeTextBox, nome)
            Pick(clienti.IdAgenziaComboBox, 1)
            clienti.ClientiBindingNavigatorSaveItem.PerformClick()
        Next
        ' This mirrors the agent test the other way round: it edits the second client and deletes
        ' the first.
        clienti.ClientiBindingSource.Position = 1
        Type(clienti.CittaTextBox, "Torino")
        clienti.ClientiBindingSource.Position = 0
        clienti.BindingNavigatorDeleteItem.PerformClick()
        clienti.ClientiBindingNavigatorSaveItem.PerformClick()
        clienti.Close()

        clienti = Open(Of Clienti)(_main.ClientiToolStripMenuItem)
        Dim saved As SmartEstateDataSet.ClientiRow = CType(Assert.Single(clienti.SmartEstateDataSet.Clienti), SmartEstateDataSet.ClientiRow)
        Assert.Equal({"Carla", "Torino"}, {saved.Nome, saved.Citta})
        Assert.Equal("Torino", clienti.CittaTextBox.Text)
    End Sub

    <Fact>
    Public Sub ImmobiliListingIsSavedWithListsTextsNumbersAndRating()
        Dim immobili As Immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        immobili.BindingNavigatorAddNewItem.PerformClick()
        Pick(immobili.IdAgenziaComboBox, 1)
        Pick(immobili.CodiceTipoImmobileComboBox, "VIL")
        Type(immobili.CodiceImmobileTextBox, "IM-1")
        Type(immobili.DimensioneTextBox, "120")
        ' Fields on the second tab are filled only after that tab is selected, as a user would do.
        immobili.TabControl1.SelectedTab = immobili.TabPage2
        Type(immobili.ZonaTextBox, "Centro")
        Type(immobili.PrezzoMaxTextBox, "300000")
        ' The click falls at 80% of the gauge's width, which must give a rating of 8. For example,
        ' a width of 200 gives x = 160.
        Raise(immobili.ValutazioneGaugeControl, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, immobili.ValutazioneGaugeControl.Width * 8 \ 10, 5, 0))
        immobili.ImmobiliBindingNavigatorSaveItem.PerformClick()
        ' A second save after changing the zone checks that an update of the newly inserted row is
        ' also written.
        Type(immobili.ZonaTextBox, "Periferia")
        immobili.ImmobiliBindingNavigatorSaveItem.PerformClick()
        immobili.Close()

        immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        Dim saved As SmartEstateDataSet.ImmobiliRow = CType(Assert.Single(immobili.SmartEstateDataSet.Immobili), SmartEstateDataSet.ImmobiliRow)
        Assert.Equal({"VIL", "IM-1", "Periferia"}, {saved.CodiceTipoImmobile, saved.CodiceImmobile, saved.Zona})
        Assert.Equal({1, 120, 300000, 8}, {saved.IdAgenzia, saved.Dimensione, saved.PrezzoMax, saved.Valutazione})
        Assert.Equal(8, immobili.ValutazioneGaugeControl.Value)
        Assert.Equal("Villa", immobili.CodiceTipoImmobileComboBox.Text)
    End Sub

    <Fact>
    Public Sub ImmobiliStaleRowIsRefusedNotOverwritten()
        AddListing("IM-1", "APP")
        Dim immobili As Immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        ' A second adapter changes the same row in the database, so the copy the window loaded no
        ' longer matches the stored row.
        Dim elsewhere As New ImmobiliTableAdapter
        Dim other As SmartEstateDataSet.ImmobiliDataTable = elsewhere.GetData()
        other(0).Zona = "Changed elsewhere"
        elsewhere.Update(other)

        immobili.TabControl1.SelectedTab = immobili.TabPage2
        Type(immobili.ZonaTextBox, "Changed here", tabOut:=False)
        ' The save must fail with a concurrency error, and the change made elsewhere must stay in
        ' the database.
        Assert.Throws(Of DBConcurrencyException)(Sub() immobili.ImmobiliBindingNavigatorSaveItem.PerformClick())
        Assert.Equal("Changed elsewhere", elsewhere.GetData()(0).Zona)
    End Sub

    <Fact>
    Public Sub AnErrorAWindowLetsThroughIsShownAndEndsTheProgramOnlyOnAbort()
        Dim agenti As Agenti = Open(Of Agenti)(_main.AgentiToolStripMenuItem)
        agenti.BindingNavigatorAddNewItem.PerformClick()
        Type(agenti.NomeTextBox, "Luigi")
        ' Saving an agent with no CAP and no agency fails. The recorded error is then passed to
        ' the application's handler.
        Dim thrown As Exception = Record.Exception(Sub() agenti.AgentiBindingNavigatorSaveItem.PerformClick())
        ' A new MyApplication that is never run, used only for its unhandled-error handling.
        Dim application As New Global.SmartEstate.My.MyApplication
        Dim shown As String = Nothing
        ' Builds a dialog callback that gathers the text of all the dialog's controls and closes
        ' it with the given choice.
        Dim answerWith As Func(Of DialogResult, Action(Of Form)) =
            Function(choice) Sub(dialog)
                                 shown = String.Join(" ", AllControls(dialog).Select(Function(c) c.Text))
                                 dialog.DialogResult = choice
                             End Sub

        ' Through the framework, as WinForms hands it an error; on Abort it would end this process too.
        Dim ignored As New UnhandledExceptionEventArgs(True, thrown)
        ' On Ignore, the dialog must show the error message and ExitApplication must stay False.
        Answer(Sub() Raise(application, "OnUnhandledException", ignored), answerWith(DialogResult.Ignore))
        Assert.Contains(thrown.Message, shown)
        Assert.False(ignored.ExitApplication)
        Dim aborted As New UnhandledExceptionEventArgs(True, thrown)
        ' The private handler is called directly through reflection. On Abort it must set
        ' ExitApplication to True.
        Answer(Sub() application.GetType().GetMethod("MyApplication_UnhandledException", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(application, New Object() {application, aborted}), answerWith(DialogResult.Abort))
        Assert.True(aborted.ExitApplication)

        ' After the failed save, the same pending agent can be completed and saved, and exactly
        ' one agent ends up in the database.
        Type(agenti.CAPTextBox, "20121")
        Pick(agenti.IdAgenziaComboBox, 1)
        agenti.AgentiBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Luigi", Assert.Single(New AgentiTableAdapter().GetData()).Nome)
    End Sub

    <Fact>
    Public Sub ImmobiliPhotoLoadedWithCaricaIsSavedAndShownWhenReopened()
        Dim jpeg As String = JpegFile(64, 48)
        Dim immobili As Immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        ' With no listing to take a photo, Carica opens no file dialog.
        immobili.TabControl1.SelectedTab = immobili.TabPage3
        ' With no listing, Carica opens no dialog, so the Answer call fails. The null-conditional
        ' turns a missing exception into a failed Contains rather than a null reference.
        Dim refused As Exception = Record.Exception(Sub() Answer(Sub() immobili.cmdCarica.PerformClick(), Sub(dialog) PickFile(dialog, jpeg)))
        Assert.Contains("0 of 1 windows opened", refused?.Message)
        immobili.Close()

        AddListing("IM-1", "APP")
        immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        immobili.TabControl1.SelectedTab = immobili.TabPage3
        Answer(Sub() immobili.cmdCarica.PerformClick(), Sub(dialog) PickFile(dialog, jpeg))
        immobili.ImmobiliBindingNavigatorSaveItem.PerformClick()
        immobili.Close()

        immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        ' Equal pixels at (10, 10) show that the stored bytes decode to the loaded picture.
        Using source As New Bitmap(jpeg), saved As New Bitmap(New IO.MemoryStream(immobili.SmartEstateDataSet.Immobili(0).Foto))
            Assert.Equal(source.GetPixel(10, 10).ToArgb(), saved.GetPixel(10, 10).ToArgb())
        End Using
        ' The reopened window's picture box must show the photo at its 64×48 size.
        Assert.Equal(New Size(64, 48), immobili.FotoPictureBox.Image.Size)
    End Sub

    <Fact>
    Public Sub ImmobiliFilterShowsOnlyListingsOfThePickedType()
        AddListing("IM-1", "APP")
        AddListing("IM-2", "VIL")
        AddListing("IM-3", "VIL")
        Dim immobili As Immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        ' Filtering on VIL must load only IM-2 and IM-3, in insertion order.
        immobili.comboFiltroTipoImmobile.SelectedItem = "VIL"
        immobili.FiltraTipoImmobileToolStripButton.PerformClick()

        Assert.Equal({"IM-2", "IM-3"}, immobili.SmartEstateDataSet.Immobili.Cast(Of SmartEstateDataSet.ImmobiliRow)().Select(Function(r) r.CodiceImmobile).ToArray())
    End Sub

    <Fact>
    Public Sub ImmobiliFilterWithNoTypePickedShowsNoListings()
        AddListing("IM-1", "APP")
        Dim immobili As Immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        ' With no type picked, the filter must load no listings at all rather than every listing.
        immobili.FiltraTipoImmobileToolStripButton.PerformClick()

        Assert.Empty(immobili.SmartEstateDataSet.Immobili)
    End Sub

    <Fact>
    Public Sub PreventiviOpensOnTheListingAndSavesTheQuoteWithTheChosenNames()
        ' Sets up agent 1, client 1 with a surname, client 2 without one, and listings 1 and 2.
        Call New AgentiTableAdapter().Insert(Nothing, "20121", Nothing, 1, Nothing, "Luigi", Nothing, "Bianchi", Nothing)
        Call New ClientiTableAdapter().Insert(1, "Mario", "Rossi", Nothing, Nothing, Nothing, Nothing, Nothing)
        Call New ClientiTableAdapter().Insert(1, "Anna", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        AddListing("IM-1", "APP")
        AddListing("IM-2", "VIL")
        Dim immobili As Immobili = Open(Of Immobili)(_main.ImmobiliToolStripMenuItem)
        ' Position 1 is the second listing. Double-clicking its quote grid must open Preventivi
        ' for it, which the later IdImmobile of 2 confirms.
        immobili.ImmobiliBindingSource.Position = 1
        Raise(immobili.PreventiviDataGridView, "OnDoubleClick", EventArgs.Empty)

        Dim preventivi As Preventivi = _main.MdiChildren.OfType(Of Preventivi)().Single()
        ' The strip's second entry must name Preventivi, right after Immobili.
        Assert.Equal("Preventivi", _main.stripFinestraCorrente.Items(1).Text)
        preventivi.BindingNavigatorAddNewItem.PerformClick()
        Pick(preventivi.IdClienteComboBox, 1)
        Pick(preventivi.IdAgenteComboBox, 1)
        Pick(preventivi.CodiceTipoOffertaImmobileComboBox, "AFF")
        ' The picker is focused before its value is set, as a user would do.
        preventivi.AppuntamentoDateTimePicker.Focus()
        preventivi.AppuntamentoDateTimePicker.Value = New DateTime(2027, 1, 15, 10, 30, 0)
        preventivi.PreventiviBindingNavigatorSaveItem.PerformClick()

        ' The listing window's table must hold the quote with the agent, client and offer
        ' description copied in, as well as the IDs saved to the database.
        Dim shown As SmartEstateDataSet.PreventiviRow = CType(Assert.Single(immobili.SmartEstateDataSet.Preventivi), SmartEstateDataSet.PreventiviRow)
        Assert.Equal({"Luigi", "Mario", "Rossi", "Affitto"}, {shown.Agente, shown.Nome, shown.Cognome, shown.Descrizione})
        Dim saved As SmartEstateDataSet.PreventiviRow = CType(Assert.Single(New PreventiviTableAdapter().GetData()), SmartEstateDataSet.PreventiviRow)
        Assert.Equal({2, 1, 1}, {saved.IdImmobile, saved.IdCliente, saved.IdAgente})
        Assert.Equal({"AFF", "Affitto"}, {saved.CodiceTipoOffertaImmobile, saved.Descrizione})
        Assert.Equal(New DateTime(2027, 1, 15, 10, 30, 0), saved.Appuntamento)
        ' The listing's grid must show the agent's name in its Agente column.
        Assert.Equal("Luigi", immobili.PreventiviDataGridView.Rows(0).Cells(immobili.AgenteDataGridViewTextBoxColumn.Index).FormattedValue)

        ' A client without a surname: the other names are still copied.
        preventivi.BindingNavigatorAddNewItem.PerformClick()
        Pick(preventivi.IdClienteComboBox, 2)
        Pick(preventivi.IdAgenteComboBox, 1)
        Pick(preventivi.CodiceTipoOffertaImmobileComboBox, "VEN")
        preventivi.PreventiviBindingNavigatorSaveItem.PerformClick()
        ' Of the two quotes, the one for client 2 is picked out by IdCliente.
        shown = immobili.SmartEstateDataSet.Preventivi.Cast(Of SmartEstateDataSet.PreventiviRow)().Single(Function(p) p.IdCliente = 2)
        Assert.Equal({"Luigi", "Anna", "Vendita"}, {shown.Agente, shown.Nome, shown.Descrizione})
    End Sub

    <Fact>
    Public Sub FotoShowsEveryListingsPhotoAtItsOwnSize()
        AddListing("IM-1", "APP", Png(40, 30))
        AddListing("IM-2", "VIL", Png(20, 50))
        Dim foto As Foto = Open(Of Foto)(_main.FotoToolStripMenuItem)

        ' One picture box per listing with a photo, each sized to its image: 40×30 and then 20×50.
        Assert.Equal({New Size(40, 30), New Size(20, 50)}, foto.flowPanel.Controls.Cast(Of PictureBox)().Select(Function(p) p.Size).ToArray())
    End Sub

    <Fact>
    Public Sub SqlErrorReachesTheProgramAsSqlException()
        Call New AgentiTableAdapter().Insert(Nothing, "20121", Nothing, 1, Nothing, "Luigi", Nothing, Nothing, Nothing)
        Call New ClientiTableAdapter().Insert(1, "Mario", "Rossi", Nothing, Nothing, Nothing, Nothing, Nothing)
        AddListing("IM-1", "APP")
        ' A quote that refers to agent 1, so deleting that agent breaks the foreign key.
        Call New PreventiviTableAdapter().Insert(1, 1, 1, Nothing, Nothing, "VEN")
        Dim agenti As Agenti = Open(Of Agenti)(_main.AgentiToolStripMenuItem)
        agenti.BindingNavigatorDeleteItem.PerformClick()

        ' The agent still has a quote, and the database keeps its foreign key.
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() agenti.AgentiBindingNavigatorSaveItem.PerformClick())
        Assert.Contains("FOREIGN KEY", ex.Message)
        ' The failed save must leave the agent in the database.
        Assert.Equal(1, New AgentiTableAdapter().GetData().Count)
    End Sub

    <Fact>
    Public Sub GaugeClickSetsValueKeptWithinMinAndMax()
        Using gauge As New GaugeEditBox.GaugeControl With {.Min = 0, .Max = 10, .Size = New Size(100, 20)}
            Dim changes As Integer = 0
            AddHandler gauge.ValueChanged, Sub() changes += 1
            ' With a range of 0 to 10 on a 100-pixel gauge: x = 50 gives 5, x = 500 is clamped to
            ' 10, and x = -30 is clamped to 0.
            For Each x_expected As Integer() In {New Integer() {50, 5}, New Integer() {500, 10}, New Integer() {-30, 0}}
                Raise(gauge, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x_expected(0), 5, 0))
                Assert.Equal(x_expected(1), gauge.Value)
            Next
            ' Each of the three clicks must raise ValueChanged exactly once.
            Assert.Equal(3, changes)
        End Using
    End Sub
End Class

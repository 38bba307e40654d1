Imports Mono.Data.Sqlite
Imports SmartEstateMobile

''' <summary>SmartEstateMobile's jobs through Immobili and Foto as the program opens them, on a
''' SmartEstate.sdf made beside the program from its schema, with two listings.</summary>
Public Class SmartEstateMobileTests
    Implements IDisposable

    ''' <summary>
    ''' Path of the SQLite file next to the program's assembly. The constructor deletes and rebuilds
    ''' it and Dispose deletes it, so each test starts from the same two listings.
    ''' </summary>
    Private ReadOnly _database As String
    Private ReadOnly _immobili As Immobili

    Public Sub New()
        ' The folder comes from the Immobili assembly because the form opens SmartEstate.sdf
        ' beside itself, and the schema script SmartEstateMobile.sql is read from the same folder.
        Dim folder As String = IO.Path.GetDirectoryName(GetType(Immobili).Assembly.Location)
        _database = IO.Path.Combine(folder, "SmartEstate.sdf")
        ' File.Delete does not throw when the file is missing, so a first run works, and a file
        ' left over from an earlier run is removed before the schema is applied.
        IO.File.Delete(_database)
        Using connection As New SqliteConnection("Data Source=" & _database), command As SqliteCommand = connection.CreateCommand()
            connection.Open()
            ' The schema and both inserts run as one command, in order. The first listing gets a
            ' 40×30 JPEG and the second gets no photo, so tests see both cases in IdImmobile
            ' order.
            command.CommandText = IO.File.ReadAllText(IO.Path.Combine(folder, "SmartEstateMobile.sql")) &
                "INSERT INTO Immobili (IdAgenzia, CodiceImmobile, Zona, Citta, Foto) VALUES (1, 'IM-1', 'Centro', 'Milano', @foto);" &
                "INSERT INTO Immobili (IdAgenzia, CodiceImmobile, Zona, Citta) VALUES (1, 'IM-2', 'Crocetta', 'Torino');"
            ' The single @foto parameter is used only by the first INSERT.
            command.Parameters.Add(New SqliteParameter("@foto", IO.File.ReadAllBytes(JpegFile(40, 30))))
            command.ExecuteNonQuery()
        End Using
        ' This uses the My.Forms default instance, the same object the program would open, not a
        ' new form.
        _immobili = Global.SmartEstateMobile.My.MyProject.Forms.Immobili
        _immobili.Show()
        _immobili.Activate()
        ' DoEvents lets the pending show and binding work finish before any test reads the
        ' controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed before the file is deleted, so anything it still holds on the file
        ' is released first.
        _immobili.Dispose()
        IO.File.Delete(_database)
    End Sub

    ''' <summary>
    ''' Reads straight from the file on its own connection, so assertions check what was written,
    ''' not what the form shows. Each row holds four values in SELECT order: code, zone, city,
    ''' photo.
    ''' </summary>
    Private Function Listings() As List(Of Object())
        Dim rows As New List(Of Object())
        Using connection As New SqliteConnection("Data Source=" & _database), command As SqliteCommand = connection.CreateCommand()
            connection.Open()
            command.CommandText = "SELECT CodiceImmobile, Zona, Citta, Foto FROM Immobili ORDER BY IdImmobile"
            Using reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    ' An upper bound of 3 gives four slots, one for each selected column.
                    Dim values(3) As Object
                    reader.GetValues(values)
                    rows.Add(values)
                End While
            End Using
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub StartShowsTheFirstListing()
        Assert.Equal("Main", _immobili.Text)
        Assert.Equal({"IM-1", "Centro", "Milano"}, {_immobili.CodiceImmobileTextBox.Text, _immobili.ZonaTextBox.Text, _immobili.CittaTextBox.Text})
        ' Each label's top must lie between its box's top and bottom, so it sits on the same line
        ' as the box. For example, a box at top 40 with height 20 allows a label top from 40 to
        ' 60.
        Assert.InRange(_immobili.CAPLabel.Top - _immobili.CAPTextBox.Top, 0, _immobili.CAPTextBox.Height)
        Assert.InRange(_immobili.ZonaLabel.Top - _immobili.ZonaTextBox.Top, 0, _immobili.ZonaTextBox.Height)
    End Sub

    <Fact>
    Public Sub BrowseStepsThroughListingsAndStopsAtEitherEnd()
        ' With two listings, the second click on next stays on IM-2. Two clicks on previous go
        ' back to the first listing and stop there.
        _immobili.cmdSuc.PerformClick()
        Assert.Equal("IM-2", _immobili.CodiceImmobileTextBox.Text)
        _immobili.cmdSuc.PerformClick()
        Assert.Equal("IM-2", _immobili.CodiceImmobileTextBox.Text)
        _immobili.cmdPrec.PerformClick()
        _immobili.cmdPrec.PerformClick()
        Assert.Equal("IM-1", _immobili.CodiceImmobileTextBox.Text)
    End Sub

    <Fact>
    Public Sub UpdateSavesEditedFieldsOfAnyRowsAndSaysSo()
        ' The zone of the first listing is edited, then the view moves to the second listing, so
        ' the update must save changes in more than one row.
        Type(_immobili.ZonaTextBox, "Navigli")
        _immobili.cmdSuc.PerformClick()
        ' In the running program the binding has begun an edit of the listing shown, as here.
        CType(_immobili.ImmobiliBindingSource.Current, System.ComponentModel.IEditableObject).BeginEdit()
        Type(_immobili.CittaTextBox, "Asti")
        Dim said As String = Nothing
        ' The button takes focus before the click so the city box loses focus and pushes its typed
        ' text into the row.
        _immobili.Button1.Focus()
        ' The click on Button1 must open a message box. The callback records its text and closes
        ' it so the click can return.
        Answer(Sub() _immobili.Button1.PerformClick(), Sub(box)
                                                           said = MessageText(box)
                                                           box.Close()
                                                       End Sub)

        Assert.Equal("Aggiornamento riuscito", said)
        ' Row 0 carries the new zone and row 1 the new city, read back from the file.
        Assert.Equal({"Navigli", "Asti"}, {CStr(Listings()(0)(1)), CStr(Listings()(1)(2))})
    End Sub

    <Fact>
    Public Sub FotoShowsTheListingsPhotoAndExitClosesIt()
        Dim shown As Size
        ' MenuItem4 opens the Foto window for the current listing. Its picture must be the 40×30
        ' image written by the constructor, and MenuItem1 must hide the window.
        Answer(Sub() _immobili.MenuItem4.PerformClick(), Sub(form)
                                                             Dim foto As Foto = CType(form, Foto)
                                                             shown = foto.pic.Image.Size
                                                             foto.MenuItem1.PerformClick()
                                                             Assert.False(foto.Visible)
                                                         End Sub)
        Assert.Equal(New Size(40, 30), shown)

        ' The second listing has no photo, so the window that opens must be a Foto with no image.
        _immobili.cmdSuc.PerformClick()
        Dim empty As Boolean
        Answer(Sub() _immobili.MenuItem4.PerformClick(), Sub(form)
                                                             empty = TypeOf form Is Foto AndAlso CType(form, Foto).pic.Image Is Nothing
                                                             form.Close()
                                                         End Sub)
        Assert.True(empty)
    End Sub

    <Fact>
    Public Sub FotoWithNoListingsOpensNothing()
        ' All rows are deleted first. A new Immobili is created instead of the default instance,
        ' so it loads an empty table.
        Using connection As New SqliteConnection("Data Source=" & _database), command As SqliteCommand = connection.CreateCommand()
            connection.Open()
            command.CommandText = "DELETE FROM Immobili"
            command.ExecuteNonQuery()
        End Using
        Using immobili As New Immobili
            immobili.Show()
            ' No callback is passed: per the test's name, the menu click must open no window.
            Answer(Sub() immobili.MenuItem4.PerformClick())
        End Using
    End Sub

    <Fact>
    Public Sub CameraPicksAPictureStoredAsJpegThatUpdateSaves()
        ' A unique temporary PNG file, so the saved bytes can be compared against a format other
        ' than JPEG.
        Dim png As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Using picture As New Bitmap(64, 48)
            picture.Save(png, Imaging.ImageFormat.Png)
        End Using
        Dim shown As Size
        Answer(Sub() _immobili.MenuItem4.PerformClick(), Sub(form)
                                                             Dim foto As Foto = CType(form, Foto)
                                                             ' MenuItem2 opens a file dialog, which is answered
                                                             ' with the PNG path.
                                                             Answer(Sub() foto.MenuItem2.PerformClick(), Sub(dialog) PickFile(dialog, png))
                                                             shown = foto.pic.Image.Size
                                                             foto.MenuItem1.PerformClick()
                                                         End Sub)
        ' Button1 saves and shows a message box, which is closed unread.
        Answer(Sub() _immobili.Button1.PerformClick(), Sub(box) box.Close())

        Assert.Equal(New Size(64, 48), shown)
        Dim saved As Byte() = CType(Listings()(0)(3), Byte())
        ' FF D8 is the JPEG start-of-image marker, so the PNG was re-encoded as JPEG before it was
        ' saved.
        Assert.Equal({&HFF, &HD8}, {CInt(saved(0)), CInt(saved(1))})
        Using stored As Image = Image.FromStream(New IO.MemoryStream(saved))
            Assert.Equal(New Size(64, 48), stored.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        ' MenuItem3 must close and dispose the form.
        _immobili.MenuItem3.PerformClick()
        Assert.True(_immobili.IsDisposed)
    End Sub
End Class

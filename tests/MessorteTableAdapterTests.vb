' DataDirectory and My.Settings are process-wide.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MessorteTableAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random folder and tests
    ''' don't share rows.
    ''' </summary>
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _adapter As MessorteTableAdapter

    ''' <summary>
    ''' The file must exist before the adapter opens it, and DataDirectory must point at this
    ''' folder, because the adapter's connection string names
    ''' |DataDirectory|\Resources\Database\VM2X.sdf.
    ''' </summary>
    Public Sub New()
        CreateDatabase(Path.Combine(_folder, "Resources", "Database", "VM2X.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", _folder)
        _adapter = New MessorteTableAdapter()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        ' Pooled connections can keep the file open, so they are cleared before the folder is
        ' deleted.
        SqliteConnection.ClearAllPools()
        Directory.Delete(_folder, True)
    End Sub

    ' Makes a database file from the shipped schema.
    Friend Shared Sub CreateDatabase(file As String)
        ' SQLite creates a missing file but not a missing folder.
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                ' The schema is read from the build output, not from the test's folder.
                command.CommandText = IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Resources", "Database", "VM2X.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Inserts a row with only a name, project and demo flag, then reads its lfdNr back by name.
    ''' .Value throws if the name is not found, so tests use unique names where they need the
    ''' number.
    ''' </summary>
    Private Function Add(name As String, Optional projekt As Integer? = Nothing, Optional demo As Boolean? = Nothing) As Integer
        _adapter.Insert(name, Nothing, Nothing, Nothing, Nothing, Nothing, projekt, Nothing, Nothing, Nothing, Nothing, Nothing, demo)
        Return _adapter.GetMessortNrByBezeichnung(name).Value
    End Function

    Private Function Names(Optional table As DataTable = Nothing) As String()
        ' Sorting keeps assertions independent of the order in which the database returns rows;
        ' without an argument, a fresh table is read.
        Return If(table, _adapter.GetData()).AsEnumerable().Select(Function(row) row.Field(Of String)("Bezeichnung")).OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub GetDataAndFillReadAllMessorte()
        Add("Pumpe")
        Add("Lüfter")
        Assert.Equal({"Lüfter", "Pumpe"}, Names())

        Dim table As New VM2XDataSet.MessorteDataTable()
        table.Rows.Add(Nothing, "nur lokal")
        ' ClearBeforeFill is on by default, so the local row is dropped and only the two stored
        ' rows remain; Fill returns how many rows it read.
        Assert.Equal(2, _adapter.Fill(table))
        Assert.Equal(2, table.Rows.Count)

        table.Rows.Add(Nothing, "nur lokal")
        _adapter.ClearBeforeFill = False
        ' Now the local row stays, and the two stored rows merge into their earlier copies by
        ' primary key: 2 + 1 = 3 rows.
        _adapter.Fill(table)
        Assert.Equal(3, table.Rows.Count)
    End Sub

    <Fact>
    Public Sub GetMessorteByProjektIDReadsOneProject()
        Add("A", projekt:=1)
        Add("B", projekt:=2)
        Add("C", projekt:=1)
        Dim table As VM2XDataSet.MessorteDataTable = _adapter.GetMessorteByProjektID(1)
        Assert.Equal({"A", "C"}, Names(table))
    End Sub

    <Fact>
    Public Sub InsertStoresAllValues()
        Assert.Equal(1, _adapter.Insert("Pumpe", "Bemerkung", "Funktion", "Kennzeichnung", 1500, 75, 3, True, False, 4, 5, 6, True))
        Dim row As DataRow = _adapter.GetData().Rows.Cast(Of DataRow)().Single()
        ' Skip(1) leaves out lfdNr; the rest must come back in the order they were passed.
        Assert.Equal(New Object() {"Pumpe", "Bemerkung", "Funktion", "Kennzeichnung", 1500, 75, 3, True, False, 4, 5, 6, True}, row.ItemArray.Skip(1).ToArray())
        ' Every other argument may be Nothing, as Add shows, but a missing Bezeichnung throws.
        Assert.Throws(Of ArgumentNullException)(Function() _adapter.Insert(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub UpdateWithValuesChangesTheRowOfP14()
        Add("Pumpe")
        Dim lfdNr As Integer = Add("Lüfter")
        ' The last argument picks the row by lfdNr, the other thirteen replace its values, and the
        ' return value is the number of rows changed.
        Assert.Equal(1, _adapter.Update("Gebläse", "neu", Nothing, Nothing, 900, Nothing, 2, Nothing, True, Nothing, Nothing, Nothing, False, lfdNr))
        Assert.Equal({"Gebläse", "Pumpe"}, Names())
        Dim row As DataRow = _adapter.GetData().Rows.Find(lfdNr)
        ' Values are compared as text, so the boxed Integer and Boolean types need not match
        ' exactly.
        Assert.Equal({"neu", "900", "2", "True"}, {row("Bemerkung"), row("Nenndrehzahl"), row("ProjektNr"), row("Wellenkupplung")}.Select(Function(v) v.ToString()).ToArray())
        Assert.Throws(Of ArgumentNullException)(Function() _adapter.Update(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, lfdNr))
    End Sub

    <Fact>
    Public Sub DeleteRemovesOneMessort()
        Add("Pumpe")
        Assert.Equal(1, _adapter.Delete(Add("Lüfter")))
        Assert.Equal({"Pumpe"}, Names())
    End Sub

    <Fact>
    Public Sub UpdateSavesEditedTablesSetsAndRows()
        Add("Pumpe")
        Add("Lüfter")
        Dim table As VM2XDataSet.MessorteDataTable = _adapter.GetData()
        table.Rows.Add(Nothing, "Getriebe")
        table.Select("Bezeichnung = 'Pumpe'")(0)("Bezeichnung") = "Pumpe 2"
        table.Select("Bezeichnung = 'Lüfter'")(0).Delete()
        ' One added, one modified and one deleted row make three changed rows.
        Assert.Equal(3, _adapter.Update(table))
        Assert.Equal({"Getriebe", "Pumpe 2"}, Names())

        Dim dataSet As New VM2XDataSet()
        _adapter.Fill(CType(dataSet.Tables("Messorte"), VM2XDataSet.MessorteDataTable))
        dataSet.Tables("Messorte").Rows.Add(Nothing, "Motor")
        ' Only the newly added row is saved, because rows just filled are unchanged.
        Assert.Equal(1, _adapter.Update(dataSet))
        Assert.Equal({"Getriebe", "Motor", "Pumpe 2"}, Names())

        table = _adapter.GetData()
        Dim rows As DataRow() = table.Select("Bezeichnung <> 'Motor'")
        rows(0)("Bemerkung") = "geändert"
        ' Update(row) saves just that row and accepts its change, so the later Delete is a plain
        ' deletion.
        Assert.Equal(1, _adapter.Update(rows(0)))
        Assert.Equal("geändert", CStr(_adapter.GetData().Rows.Find(rows(0)("lfdNr"))("Bemerkung")))
        Array.ForEach(rows, Sub(row) row.Delete())
        Assert.Equal(2, _adapter.Update(rows))
        Assert.Equal({"Motor"}, Names())
    End Sub

    <Fact>
    Public Sub DeleteDemoMessorteRemovesOnlyDemoRows()
        Add("Demo 1", demo:=True)
        Add("Pumpe", demo:=False)
        Add("Lüfter")
        Add("Demo 2", demo:=True)
        ' Rows whose DemoOrt is False or left null, like Lüfter, stay.
        Assert.Equal(2, _adapter.DeleteDemoMessorte())
        Assert.Equal({"Lüfter", "Pumpe"}, Names())
    End Sub

    <Fact>
    Public Sub GetAnzahlByBezeichnungCountsOneName()
        Add("Pumpe")
        Add("Pumpe")
        Add("Lüfter")
        ' The count comes back as Object, hence CInt; a name with no rows counts 0.
        Assert.Equal(2, CInt(_adapter.GetAnzahlByBezeichnung("Pumpe")))
        Assert.Equal(0, CInt(_adapter.GetAnzahlByBezeichnung("Motor")))
    End Sub

    <Fact>
    Public Sub GetDemoMessortIDFindsOnlyDemoRows()
        Dim lfdNr As Integer = Add("Demo", demo:=True)
        Add("Pumpe", demo:=False)
        Assert.Equal(lfdNr, _adapter.GetDemoMessortID("Demo"))
        ' A row that exists but is not marked as demo gives Nothing.
        Assert.Null(_adapter.GetDemoMessortID("Pumpe"))
        Assert.Throws(Of ArgumentNullException)(Function() _adapter.GetDemoMessortID(Nothing))
    End Sub

    <Fact>
    Public Sub GetMessortNrByBezeichnungFindsTheNumber()
        Add("Pumpe")
        Dim lfdNr As Integer = Add("Lüfter")
        Assert.Equal(lfdNr, _adapter.GetMessortNrByBezeichnung("Lüfter"))
        ' An unknown name gives Nothing rather than throwing.
        Assert.Null(_adapter.GetMessortNrByBezeichnung("Motor"))
    End Sub
End Class

Public Class MySettingsTests
    ''' <summary>
    ''' Every test in the class works on the same settings object, so each test restores what it
    ''' changes.
    ''' </summary>
    Private ReadOnly _settings As MySettings = MySettings.Default

    <Fact>
    Public Sub DefaultsAreGivenAndSavedValuesSurviveReload()
        Assert.StartsWith("Data Source=|DataDirectory|\Resources\Database\VM2X.sdf;", _settings.VM2XConnectionString)
        Assert.True(_settings.RMS)
        Assert.Equal("", _settings.Firma)
        Try
            _settings.Firma = "Messtechnik GmbH"
            ' Save writes Firma to the user's settings; Reload then drops the unsaved value and
            ' brings back the saved one.
            _settings.Save()
            _settings.Firma = "nicht gespeichert"
            _settings.Reload()
            Assert.Equal("Messtechnik GmbH", _settings.Firma)
        Finally
            ' Reset returns Firma to its default of an empty string, also in the saved settings,
            ' so later runs start from the default.
            _settings.Reset()
        End Try
        Assert.Equal("", _settings.Firma)
    End Sub

    <Fact>
    Public Sub TheAdapterOpensVM2XConnectionString()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim file As String = Path.Combine(folder, "other.sdf")
        Dim previous As String = _settings.VM2XConnectionString
        MessorteTableAdapterTests.CreateDatabase(file)
        Try
            ' A path without |DataDirectory| is opened as given, and a new adapter picks up the
            ' changed string.
            _settings.VM2XConnectionString = "Data Source=" & file
            Call New MessorteTableAdapter().Insert("Pumpe", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            Using connection As New SqliteConnection("Data Source=" & file)
                connection.Open()
                ' SQLite returns COUNT(*) as a 64-bit integer, hence 1L.
                Assert.Equal(1L, New SqliteCommand("SELECT COUNT(*) FROM Messorte", connection).ExecuteScalar())
            End Using
        Finally
            ' The string is restored before the folder is deleted, so later tests use the default
            ' string again.
            _settings.VM2XConnectionString = previous
            SqliteConnection.ClearAllPools()
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class

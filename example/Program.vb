''' <summary>
''' Makes sure the database file exists, then stores three Messorte through MessorteTableAdapter,
''' prints every row read back, and deletes the rows marked as demo. The file is made first because
''' the adapter opens it for reading and writing and does not create it.
''' </summary>
Module Program
    Sub Main()
        ' The default connection string names |DataDirectory|\Resources\Database\VM2X.sdf: here the program's folder.
        Dim folder As String = Path.Combine(AppContext.BaseDirectory, "Resources", "Database")
        Dim file As String = Path.Combine(folder, "VM2X.sdf")
        ' The schema runs only on the first start, and later runs reuse the file, so the two
        ' non-demo rows pile up: the first run prints three rows, and a second run prints five.
        If Not IO.File.Exists(file) Then
            Using connection As New SqliteConnection("Data Source=" & file)
                connection.Open()
                Using command As SqliteCommand = connection.CreateCommand()
                    command.CommandText = IO.File.ReadAllText(Path.Combine(folder, "VM2X.sql"))
                    command.ExecuteNonQuery()
                End Using
            End Using
            Console.WriteLine("Made " & file)
        End If

        Dim adapter As New MessorteTableAdapter()
        adapter.Insert("Pumpe P1", "Kühlwasser", "Förderung", "P-01", 2900, 15, 1, True, False, Nothing, Nothing, Nothing, False)
        adapter.Insert("Lüfter L1", Nothing, "Abluft", "L-01", 1450, 4, 1, False, True, Nothing, Nothing, Nothing, False)
        adapter.Insert("Demo-Getriebe", "Beispiel", Nothing, Nothing, 1000, 30, 2, True, True, Nothing, Nothing, Nothing, True)

        For Each row As DataRow In adapter.GetData().Rows
            Console.WriteLine("{0,4}  {1,-15} Projekt {2}  {3} 1/min  {4} kW  Demo: {5}",
                              row("lfdNr"), row("Bezeichnung"), row("ProjektNr"), row("Nenndrehzahl"), row("Nennleistung"), row("DemoOrt"))
        Next
        Console.WriteLine("Removed demo Messorte: " & adapter.DeleteDemoMessorte())
    End Sub
End Module

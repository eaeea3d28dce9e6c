''' <summary>
''' Typed DataSet with one table, Messorte, whose columns follow the database table in the order
''' Insert takes its values, so Rows.Add(Nothing, name) fills lfdNr and Bezeichnung by position. The
''' primary key on lfdNr lets Rows.Find look rows up and lets a Fill merge database rows into rows
''' already held.
''' </summary>
Public Class VM2XDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("VM2XDataSet")
        Me.Tables.Add(New MessorteDataTable())
    End Sub

    Public Class MessorteDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Messorte")
            Dim lfdNr As Global.System.Data.DataColumn = Me.Columns.Add("lfdNr", GetType(Integer))
            lfdNr.AutoIncrement = True
            ' Rows added locally count down from -1 (-1, -2, …) until the database gives them
            ' their number.
            lfdNr.AutoIncrementSeed = -1
            lfdNr.AutoIncrementStep = -1
            Me.PrimaryKey = New Global.System.Data.DataColumn() {lfdNr}
            For Each name As String In New String() {"Bezeichnung", "Bemerkung", "Funktion", "Kennzeichnung"}
                Me.Columns.Add(name, GetType(String))
            Next
            For Each name As String In New String() {"Nenndrehzahl", "Nennleistung", "ProjektNr"}
                Me.Columns.Add(name, GetType(Integer))
            Next
            For Each name As String In New String() {"Aufstellung", "Wellenkupplung"}
                Me.Columns.Add(name, GetType(Boolean))
            Next
            For Each name As String In New String() {"AntriebsartID", "AntriebskonfigurationID", "MaschinenartID"}
                Me.Columns.Add(name, GetType(Integer))
            Next
            Me.Columns.Add("DemoOrt", GetType(Boolean))
        End Sub
    End Class
End Class

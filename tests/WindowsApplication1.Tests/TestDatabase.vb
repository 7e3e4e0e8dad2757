Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit

' The DataDirectory is one for the whole process, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A fresh CaldaFen.db for each test: made from CaldaFen.sql in a new temporary folder, which
' becomes the DataDirectory that My.Settings.CaldaFenConnectionString points into.
Friend Module TestDatabase

    Private connectionString As String

    Friend Sub Create()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        connectionString = "Data Source=" & Path.Combine(folder, "CaldaFen.db")
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CaldaFen.sql")))
    End Sub

    ' Invoices 1, 2 and 3, with two lines for invoice 1, one for 2 and two for 3.
    Friend Sub CreateWithInvoices()
        Create()
        For Each invoice As Object() In New Object()() {New Object() {1, "Rossi", "X-100"}, New Object() {2, "Bianchi", "X-200"}, New Object() {3, "Verdi", "X-300"}}
            Execute("INSERT INTO Fatture (ID, Nominativo, NumeroXAB) VALUES (@p0, @p1, @p2)", invoice)
        Next
        For Each line As Object() In New Object()() {New Object() {10, 1, "Camicia"}, New Object() {11, 1, "Giacca"}, New Object() {20, 2, "Pantalone"}, New Object() {30, 3, "Cappotto"}, New Object() {31, 3, "Gonna"}}
            Execute("INSERT INTO FatturaDettaglio (id, IdFattura, Articolo) VALUES (@p0, @p1, @p2)", line)
        Next
    End Sub

    Friend Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Scalar(sql, values)
    End Sub

    Friend Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection(connectionString)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module

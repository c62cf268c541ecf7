<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The jobs of the window "Sök - uppdatera", each run through Form2 as the program builds it,
' over a Vett.mdb made from src/Vett.sql in a fresh working folder.
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' Captured when xUnit builds the instance, before Open moves the working folder, so Vett.sql
    ''' is read from the starting folder and Dispose can return to it.
    ''' </summary>
    Private ReadOnly _startFolder As String = Environment.CurrentDirectory
    Private ReadOnly _schema As String = IO.Path.Combine(_startFolder, "Vett.sql")
    ' Three rows in two competitions: (Efternamn, Tävling, Score, Bana1).
    Private Shared ReadOnly ThreeRows()() As String = {New String() {"Andersson", "Vår", "72", "4"}, New String() {"Berg", "Höst", "80", "3"}, New String() {"Bergström", "Vår", "68", "5"}}
    Private _folder As String
    Private _form As Form2

    ' Makes Vett.mdb with one row per (Efternamn, Tävling, Score, Bana1) and opens Form2 over it.
    Private Function Open(ParamArray rows()() As String) As Form2
        ' A new random folder under the temp path gives each test its own Vett.mdb.
        _folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        ' Execute, Stored and the stub connection behind Form2 all open Vett.mdb by a relative
        ' name, so they all reach this folder. The working folder is shared by the whole process,
        ' hence the parallelization setting.
        Environment.CurrentDirectory = _folder
        ' Execute's connection creates the file when it is absent, which the stub's FailIfMissing
        ' connection needs before Form2 opens it.
        Execute(IO.File.ReadAllText(_schema))
        For Each row As String() In rows
            Execute("INSERT INTO Score (Efternamn, Tävling, Score, Bana1) VALUES (?, ?, ?, ?)", row)
        Next
        _form = New Form2()
        _form.Show()
        Return _form
    End Function

    ''' <summary>
    ''' Opens a new connection per call, binds values to the ? marks in order and returns the
    ''' affected row count.
    ''' </summary>
    Private Shared Function Execute(ByVal sql As String, ParamArray values() As String) As Integer
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=Vett.mdb")
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                For Each value As String In values
                    command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
                Next
                Return command.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ' Every row of the database as "Efternamn Tävling Score Bana1", in key order.
    Private Shared Function Stored() As String()
        Dim rows As New Collections.Generic.List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=Vett.mdb")
            connection.Open()
            ' Reads the file itself rather than the form's table, so it shows what was really
            ' written. The keys here are single digits, so text and numeric order agree.
            Using command As New Mono.Data.Sqlite.SqliteCommand("SELECT Efternamn, Tävling, Score, Bana1 FROM Score ORDER BY Bana1", connection)
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        rows.Add(String.Join(" ", reader(0), reader(1), reader(2), reader(3)))
                    End While
                End Using
            End Using
        End Using
        Return rows.ToArray()
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal text As String)
        form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
    End Sub

    Private Shared Function Grid(ByVal form As Form) As DataTable
        ' The cast holds only while the grid's DataSource is a DataTable itself, as Form5 sets it.
        Return CType(form.Controls.OfType(Of DataGrid)().Single().DataSource, DataTable)
    End Function

    Private Shared Function Shown(ByVal table As DataTable) As String()
        ' Reads the bound table, not the drawn grid. A deleted row would throw here, so call this
        ' only before any delete.
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("Efternamn"), r("Tävling"), r("Score"), r("Bana1"))).ToArray()
    End Function

    ' Clicks the button while a timer closes the modal message box that follows it; returns that box's text.
    Private Shared Function ClickAndCloseMessage(ByVal form As Form, ByVal text As String) As String
        Dim message As String = Nothing
        ' A WinForms timer ticks on the UI thread, which keeps pumping inside the modal box, so
        ' Tick runs while Click is still blocked.
        Using timer As New Timer() With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' ToArray copies the list first because closing a box
                                       ' removes it from OpenForms mid-loop.
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                           If box.GetType().Name = "MessageBoxForm" Then
                                               ' The box is found by its type name, and its text is
                                               ' read by reflection from the private msgbox_text
                                               ' field. Without these, message stays Nothing.
                                               message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                               box.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            Click(form, text)
        End Using
        Return message
    End Function

    <Fact>
    Public Sub Start_OpensTheSearchWindow()
        Dim form As Form2 = Open()
        Assert.True(form.Visible)
        Assert.Equal("Sök - uppdatera", form.Text)
    End Sub

    <Fact>
    Public Sub Hamta_ShowsEveryRowOnce()
        Dim form As Form2 = Open(ThreeRows)
        Click(form, "Hämta")
        ' Expected in the order the rows were inserted (keys 4, 3, 5), not in key order.
        Assert.Equal({"Andersson Vår 72 4", "Berg Höst 80 3", "Bergström Vår 68 5"}, Shown(Grid(form)))
        ' A second fetch must still leave three rows, not six.
        Click(form, "Hämta")
        Assert.Equal(3, Grid(form).Rows.Count)
    End Sub

    <Fact>
    Public Sub Sok_ShowsOnlyTheMatchingRows()
        Dim form As Form2 = Open(ThreeRows)
        Click(form, "Hämta")
        Dim box As TextBox = form.Controls.OfType(Of TextBox)().Single()
        box.Text = "Berg"
        ' With no wildcard, "Berg" matches Berg alone and not Bergström.
        Click(form, "Sök")
        Assert.Equal({"Berg Höst 80 3"}, Shown(Grid(form)))
        box.Text = "Berg%"
        Click(form, "Sök")
        Assert.Equal({"Berg Höst 80 3", "Bergström Vår 68 5"}, Shown(Grid(form)))
        ' Ö and ö lie outside A-Z, so this match needs the case folding of the stub's JetLike, not
        ' SQLite's built-in LIKE.
        box.Text = "BERGSTRÖM"
        Click(form, "Sök")
        Assert.Equal({"Bergström Vår 68 5"}, Shown(Grid(form)))
        box.Text = "Nilsson"
        Click(form, "Sök")
        Assert.Empty(Shown(Grid(form)))
    End Sub

    <Fact>
    Public Sub Spara_WritesAddedChangedAndDeletedRows()
        Dim form As Form2 = Open(ThreeRows)
        Click(form, "Hämta")
        Dim table As DataTable = Grid(form)
        table.Rows.Find("4")("Score") = "70"
        ' Covers each pending state the save must write: key 4 becomes 70, key 3 goes and key 6 is
        ' new.
        table.Rows.Find("3").Delete()
        Dim added As DataRow = table.NewRow()
        added("Efternamn") = "Nilsson"
        added("Tävling") = "Höst"
        added("Score") = "75"
        added("Bana1") = "6"
        table.Rows.Add(added)
        Assert.Equal("Databasen är uppdaterad", ClickAndCloseMessage(form, "Spara"))
        Assert.Equal({"Andersson Vår 70 4", "Bergström Vår 68 5", "Nilsson Höst 75 6"}, Stored())
    End Sub

    <Fact>
    Public Sub Spara_RowChangedBehindTheWindow_ThrowsAndKeepsThatChange()
        Dim form As Form2 = Open({"Andersson", "Vår", "72", "4"})
        Click(form, "Hämta")
        ' Once the file holds 71, an update that checks the fetched 72 matches no row.
        ' DbDataAdapter.Update reports that as DBConcurrencyException.
        Execute("UPDATE Score SET Score = ? WHERE Bana1 = ?", "71", "4")
        Grid(form).Rows.Find("4")("Score") = "70"
        Assert.Throws(Of DBConcurrencyException)(Sub() Click(form, "Spara"))
        Assert.Equal({"Andersson Vår 71 4"}, Stored())
    End Sub

    <Fact>
    Public Sub Rapporter_OpensTheResultsInCompetitionAndScoreOrder()
        Dim form As Form2 = Open(ThreeRows)
        Click(form, "Rapporter")
        Dim report As Form5 = Application.OpenForms.OfType(Of Form5)().Single()
        Try
            Assert.True(report.Visible)
            Assert.Equal("Rapporter", report.Text)
            ' Höst sorts before Vår, and within Vår 68 comes before 72, giving keys 3, 5, 4.
            Assert.Equal({"Berg Höst 80 3", "Bergström Vår 68 5", "Andersson Vår 72 4"}, Shown(Grid(report)))
        Finally
            ' Closed here because Dispose closes only the form that Open made.
            report.Close()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _form IsNot Nothing Then _form.Close()
        ' Restored before the delete, so the folder being removed is no longer the process's
        ' working folder.
        Environment.CurrentDirectory = _startFolder
        If _folder IsNot Nothing Then IO.Directory.Delete(_folder, True)
    End Sub
End Class

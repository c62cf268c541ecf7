''' <summary>
''' Builds a DataSet holding one table, Score, with 28 string columns keyed on Bana1 alone. The
''' primary key makes Bana1 unique and non-null, so rows that share a Bana1 are refused. Rows.Find
''' looks rows up by that key, as the tests do with "4".
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Dim table As New System.Data.DataTable("Score")
        For Each name As String In New String() {"Efternamn", "Förnamn", "Hk", "Klubb", "Medlnr", "Score", "Tävling", "Datum", _
                "Bana1", "Bana2", "Bana3", "Bana4", "Bana5", "Bana6", "Bana7", "Bana8", "Bana9", "Bana10", "Bana11", "Bana12", _
                "Bana13", "Bana14", "Bana15", "Bana16", "Bana17", "Bana18", "Banhk", "Bana"}
            table.Columns.Add(name, GetType(String))
        Next
        table.PrimaryKey = New System.Data.DataColumn() {table.Columns("Bana1")}
        Me.Tables.Add(table)
    End Sub

    Public ReadOnly Property Score() As System.Data.DataTable
        Get
            Return Me.Tables("Score")
        End Get
    End Property
End Class

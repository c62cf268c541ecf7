Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbDataAdapter1.Fill(DataSet11)
        ' Bound after the fill: a read-only grid bound while empty keeps no rows for it under Mono.
        DataGrid1.DataSource = DataSet11.Score
    End Sub
End Class

''' <summary>
''' Searches records by surname, loads and saves a dataset, and opens a report form. Button2 fills
''' DataSet11 through one adapter, while Button1 and Button3 fill it and write it back through
''' another.
''' </summary>
Public Class Form2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Set before Fill, since the query reads the value when it runs.
        OleDbDataAdapter1.SelectCommand.Parameters("Efternamn").Value = TextBox1.Text
        ' Clearing first keeps earlier results from mixing with the new search.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter3.Fill(DataSet11)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter3.Update(DataSet11)
        MessageBox.Show("Databasen är uppdaterad")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim reports As New Form5
        reports.Show()
        reports = Nothing
        OleDbConnection1.Close()
    End Sub
End Class

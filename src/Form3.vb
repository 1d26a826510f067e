Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "map.html"))
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        allMark()
        labelWrite()
    End Sub

    ''' <summary>
    ''' Puts one marker on the map for each station that Form1.csvFilter kept.
    ''' </summary>
    Public Sub allMark()
        For Each station In Form1.filterData
            WebBrowser1.Document.InvokeScript("addMarker", New Object() {station(1), station(2), station(0), station(3)})
        Next
    End Sub

    Public Sub labelWrite()
        Label1.Text = "表示中の測定局：" & Form1.filterData.Count & "局"
    End Sub

    ''' <summary>
    ''' Opens the instrument filter beside the map, and shows itself highlighted until Form5 closes.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form5.Show()
        Button5.BackColor = Color.Tomato
        Button5.ForeColor = Color.White
    End Sub
End Class

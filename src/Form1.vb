Public Class Form1

    ''' <summary>
    ''' The six legend slots that Form5.kisyuCount fills: the model's picture, its name, and a second
    ''' label that is shown and hidden with them.
    ''' </summary>
    Public pic2(5) As PictureBox
    Public lab1(5) As Label
    Public lab2(5) As Label
    ''' <summary>
    ''' How many models are ticked in Form5, so how many legend slots kisyuCount fills. All six boxes
    ''' start ticked.
    ''' </summary>
    Public kisyuCnt As Integer = 6
    ''' <summary>
    ''' Every station of stations.csv: name, latitude, longitude, and the model as its 1 to 6
    ''' position in Form5's check boxes.
    ''' </summary>
    Public csvData As New List(Of String())
    ''' <summary>
    ''' The stations of the ticked models, kept by csvFilter for Form3.allMark to mark.
    ''' </summary>
    Public filterData As New List(Of String())

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pic2 = {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6}
        lab1 = {Label1, Label2, Label3, Label4, Label5, Label6}
        lab2 = {Label7, Label8, Label9, Label10, Label11, Label12}

        ' The first line names the columns.
        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stations.csv"))
        For i = 1 To lines.Length - 1
            csvData.Add(lines(i).Split(","c))
        Next
        csvFilter()
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Keeps the stations whose model is ticked in Form5.kisyuCode, and sets kisyuCnt to the number
    ''' of ticked models.
    ''' </summary>
    Public Sub csvFilter()
        Dim kisyuCode As String = Form5.kisyuCode
        filterData.Clear()
        For Each station In csvData
            If Mid(kisyuCode, CInt(station(3)), 1) = "1" Then
                filterData.Add(station)
            End If
        Next
        kisyuCnt = kisyuCode.Length - kisyuCode.Replace("1", "").Length
    End Sub
End Class

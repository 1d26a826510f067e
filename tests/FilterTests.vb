Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test starts the program as My.Application does, by showing Form1, which loads the stations
''' and shows Form3; the map's scripts are what the stand-in browser engine prints.
''' </summary>
Public Class FilterTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the My.Forms default instances that Form1 and Form3 reach by class name, so the tests
    ''' see the same forms the program does.
    ''' </summary>
    Private ReadOnly forms As 見え見えくん.My.MyProject.MyForms = 見え見えくん.My.MyProject.Forms
    Private ReadOnly console As TextWriter = System.Console.Out
    Private ReadOnly printed As New StringWriter()
    ''' <summary>
    ''' The marker call for each station of stations.csv in its order; the first is the FPM-377 station.
    ''' </summary>
    Private Shared ReadOnly everyStation As String() = {"eval ('addMarker(""43.08"",""141.34"",""札幌北"",""1"")');",
        "eval ('addMarker(""38.26"",""140.88"",""仙台中央"",""2"")');",
        "eval ('addMarker(""35.69"",""139.70"",""新宿"",""3"")');",
        "eval ('addMarker(""35.09"",""136.88"",""名古屋港"",""4"")');",
        "eval ('addMarker(""34.69"",""135.50"",""大阪中央"",""5"")');",
        "eval ('addMarker(""34.39"",""132.45"",""広島西"",""6"")');",
        "eval ('addMarker(""33.61"",""130.42"",""福岡東"",""2"")');",
        "eval ('addMarker(""26.21"",""127.68"",""那覇"",""5"")');"}

    Public Sub New()
        System.Console.SetOut(printed)
        forms.Form1.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting each default instance to Nothing drops it, so the next test's access creates
        ' fresh forms with every box ticked and the CSV read again.
        forms.Form5 = Nothing
        forms.Form3 = Nothing
        forms.Form1 = Nothing
        System.Console.SetOut(console)
    End Sub

    ''' <summary>
    ''' Ticks or unticks a box as a user's click does: the box toggles, raises its change events, then Click.
    ''' </summary>
    Private Shared Sub UserClick(box As CheckBox)
        ' OnClick toggles Checked when AutoCheck is on, then raises Click; setting Checked
        ' directly, as below, raises the change events without Click.
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Each legend slot's model name, or "" where the slot's picture and both labels are hidden.
    ''' </summary>
    Private Function Legend() As String()
        Dim form1 = forms.Form1
        ' A slot with only some of its three controls visible yields "partly shown", so a
        ' half-hidden slot fails the comparison visibly.
        Return Enumerable.Range(0, 6).Select(Function(i) If(form1.pic2(i).Visible And form1.lab1(i).Visible And form1.lab2(i).Visible, form1.lab1(i).Text,
            If(form1.pic2(i).Visible Or form1.lab1(i).Visible Or form1.lab2(i).Visible, "partly shown", ""))).ToArray()
    End Function

    ''' <summary>
    ''' The scripts that the map was handed since the last call.
    ''' </summary>
    Private Function Scripts() As String()
        ' RemoveEmptyEntries drops the empty piece after the final newline; clearing the builder
        ' makes the next call return only newer scripts.
        Dim lines = printed.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        printed.GetStringBuilder().Clear()
        Return lines
    End Function

    <Fact>
    Public Sub StartMarksEveryStationAndShowsSixModels()
        Assert.True(forms.Form1.Visible)
        Assert.True(forms.Form3.Visible)
        Assert.Equal(everyStation, Scripts())
        Assert.Equal("表示中の測定局：8局", forms.Form3.Label1.Text)
        Assert.Equal("111111", forms.Form5.kisyuCode)
        Assert.Equal({"FPM-377", "PM-712", "FH62C14", "APDA-3750A", "SHARP 5030", "FRM準拠"}, Legend())
    End Sub

    <Fact>
    Public Sub Button5OpensTheFilterAndShowsItselfHighlighted()
        forms.Form3.Button5.PerformClick()

        Assert.True(forms.Form5.Visible)
        Assert.Equal(Color.Tomato, forms.Form3.Button5.BackColor)
        Assert.Equal(Color.White, forms.Form3.Button5.ForeColor)
    End Sub

    <Fact>
    Public Sub UntickingOneBoxClearsTheMapAndMarksTheOtherFiveModels()
        forms.Form3.Button5.PerformClick()
        ' Discards the start-up markers so only the refiltering output is compared.
        Scripts()

        ' Model 1 is 札幌北's model; with code "011111", Mid at position 1 is "0", so the map is
        ' cleared and the other seven stations are marked in CSV order.
        UserClick(forms.Form5.CheckBox1)

        Assert.Equal(Color.MintCream, forms.Form5.CheckBox1.BackColor)
        Assert.Equal("011111", forms.Form5.kisyuCode)
        Assert.Equal({"PM-712", "FH62C14", "APDA-3750A", "SHARP 5030", "FRM準拠", ""}, Legend())
        Assert.Equal({"eval ('clearMarker()');"}.Concat(everyStation.Skip(1)), Scripts())
        Assert.Equal("表示中の測定局：7局", forms.Form3.Label1.Text)

        ' Changing Checked without a click still reaches the legend.
        forms.Form5.CheckBox2.Checked = False

        Assert.Equal({"FH62C14", "APDA-3750A", "SHARP 5030", "FRM準拠", "", ""}, Legend())
    End Sub

    <Fact>
    Public Sub TheLegendAndTheKeptStationsFollowTheTickedModelsDownToNone()
        forms.Form3.Button5.PerformClick()
        Dim filter = forms.Form5
        ' Unticking boxes 1, 2, 3, 4 and 6 leaves "000010"; ticking box 2 again gives "010010".
        For Each box In {filter.CheckBox1, filter.CheckBox2, filter.CheckBox3, filter.CheckBox4, filter.CheckBox6}
            UserClick(box)
        Next
        UserClick(filter.CheckBox2)

        Assert.Equal(Color.LightGoldenrodYellow, filter.CheckBox2.BackColor)
        Assert.Equal("010010", filter.kisyuCode)
        ' kisyuCnt is 6 minus the length of "0000", the code with its ones removed, which is 2.
        Assert.Equal(2, forms.Form1.kisyuCnt)
        Assert.Equal({"PM-712", "SHARP 5030", "", "", "", ""}, Legend())
        ' Models 2 and 5 keep 仙台中央, 大阪中央, 福岡東 and 那覇, in CSV order.
        Assert.Equal({"仙台中央", "大阪中央", "福岡東", "那覇"}, forms.Form1.filterData.Select(Function(station) station(0)))
        Assert.Equal("表示中の測定局：4局", forms.Form3.Label1.Text)

        UserClick(filter.CheckBox2)
        ' Both remaining boxes unticked gives "000000", so no legend slot, no station and a count
        ' of 0.
        UserClick(filter.CheckBox5)

        Assert.Equal(0, forms.Form1.kisyuCnt)
        Assert.Equal({"", "", "", "", "", ""}, Legend())
        Assert.Empty(forms.Form1.filterData)
        Assert.Equal("表示中の測定局：0局", forms.Form3.Label1.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheFilterPutsButton5Back()
        forms.Form3.Button5.PerformClick()

        forms.Form5.Close()

        ' Closing Form5 gives Button5 the inverse of its highlighted colours.
        Assert.Equal(Color.White, forms.Form3.Button5.BackColor)
        Assert.Equal(Color.Tomato, forms.Form3.Button5.ForeColor)
    End Sub
End Class

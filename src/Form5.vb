''' <summary>
''' Lets the user tick any of six models and keeps Form1's picture and label slots and Form3's map
''' in step with that choice. Toggling a box recolors it and stores its state in kisyuFlag. Clicking
''' a box clears Form3's map markers, then reruns Form1's filter and Form3's marking and labels.
''' Each path ends in kisyuCount, which rebuilds kisyuCode and fills Form1's display slots from the
''' flags. Closing the form resets the colors of Form3.Button5.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Ticked state of the six boxes: index 0 is CheckBox1 and index 5 is CheckBox6. The upper
    ''' bound 5 gives six elements, all False at start.
    ''' </summary>
    Private kisyuFlag(5) As Boolean
    ''' <summary>
    ''' Six-character string rebuilt on each kisyuCount call, with one "1" or "0" per flag in box
    ''' order. With only boxes 1 and 3 ticked it is "101000".
    ''' </summary>
    Public kisyuCode As String

    ''' <summary>
    ''' Restores Form3.Button5 to white with tomato text whenever this form closes.
    ''' </summary>
    Private Sub Form5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Form3.Button5.BackColor = Color.White
        Form3.Button5.ForeColor = Color.Tomato
    End Sub

    ''' <summary>
    ''' Shows the state by back color and stores it in kisyuFlag(0) before recounting. The other
    ''' five CheckedChanged handlers do the same for their own index.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            CheckBox1.BackColor = Color.LightGoldenrodYellow
            kisyuFlag(0) = True
        Else
            CheckBox1.BackColor = Color.MintCream
            kisyuFlag(0) = False
        End If
        kisyuCount()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            CheckBox2.BackColor = Color.LightGoldenrodYellow
            kisyuFlag(1) = True
        Else
            CheckBox2.BackColor = Color.MintCream
            kisyuFlag(1) = False
        End If
        kisyuCount()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            CheckBox3.BackColor = Color.LightGoldenrodYellow
            kisyuFlag(2) = True
        Else
            CheckBox3.BackColor = Color.MintCream
            kisyuFlag(2) = False
        End If
        kisyuCount()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            CheckBox4.BackColor = Color.LightGoldenrodYellow
            kisyuFlag(3) = True
        Else
            CheckBox4.BackColor = Color.MintCream
            kisyuFlag(3) = False
        End If
        kisyuCount()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            CheckBox5.BackColor = Color.LightGoldenrodYellow
            kisyuFlag(4) = True
        Else
            CheckBox5.BackColor = Color.MintCream
            kisyuFlag(4) = False
        End If
        kisyuCount()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            CheckBox6.BackColor = Color.LightGoldenrodYellow
            kisyuFlag(5) = True
        Else
            CheckBox6.BackColor = Color.MintCream
            kisyuFlag(5) = False
        End If
        kisyuCount()
    End Sub
    ''' <summary>
    ''' WinForms raises CheckedChanged before Click when a box is toggled, so kisyuFlag already
    ''' holds the new state here. The page's markers are cleared by script first, so
    ''' Form1.csvFilter, Form3.allMark and Form3.labelWrite run on an empty map.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        Form3.WebBrowser1.Document.InvokeScript("clearMarker")

        Form1.csvFilter()
        Form3.allMark()
        Form3.labelWrite()
        kisyuCount()
    End Sub

    ''' <summary>
    ''' Runs the same sequence as CheckBox1_Click; the four handlers below repeat it for their own
    ''' boxes.
    ''' </summary>
    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        Form3.WebBrowser1.Document.InvokeScript("clearMarker")
        Form1.csvFilter()
        Form3.allMark()
        Form3.labelWrite()
        kisyuCount()
    End Sub

    Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click
        Form3.WebBrowser1.Document.InvokeScript("clearMarker")
        Form1.csvFilter()
        Form3.allMark()
        Form3.labelWrite()
        kisyuCount()
    End Sub

    Private Sub CheckBox4_Click(sender As Object, e As EventArgs) Handles CheckBox4.Click
        Form3.WebBrowser1.Document.InvokeScript("clearMarker")
        Form1.csvFilter()
        Form3.allMark()
        Form3.labelWrite()
        kisyuCount()
    End Sub

    Private Sub CheckBox5_Click(sender As Object, e As EventArgs) Handles CheckBox5.Click
        Form3.WebBrowser1.Document.InvokeScript("clearMarker")
        Form1.csvFilter()
        Form3.allMark()
        Form3.labelWrite()
        kisyuCount()
    End Sub

    Private Sub CheckBox6_Click(sender As Object, e As EventArgs) Handles CheckBox6.Click
        Form3.WebBrowser1.Document.InvokeScript("clearMarker")
        Form1.csvFilter()
        Form3.allMark()
        Form3.labelWrite()
        kisyuCount()
    End Sub

    ''' <summary>
    ''' Rebuilds kisyuCode from the flags, then fills Form1's pic2, lab1 and lab2 slots in box
    ''' order, one slot per ticked model, and hides the slots left over.
    ''' </summary>
    Public Sub kisyuCount()
        ' Index of the next free display slot, which is also the number of slots filled so far.
        Dim dspCnt As Integer = 0
        kisyuCode = ""

        ' Appends one digit per flag, so kisyuCode is always six characters long.
        For i = 0 To 5 Step 1
            If kisyuFlag(i) Then
                kisyuCode = kisyuCode & "1"
            Else
                kisyuCode = kisyuCode & "0"
            End If
        Next

        ' A block fills slot dspCnt only when its box is ticked and dspCnt is still below
        ' Form1.kisyuCnt, so ticked models pack to the left with no gaps. With boxes 2 and 5
        ' ticked, slot 0 gets the second model, slot 1 gets the fifth, and dspCnt ends at 2.
        If dspCnt < Form1.kisyuCnt And kisyuFlag(0) Then
            Form1.pic2(dspCnt).Image = My.Resources.imageK15
            Form1.lab1(dspCnt).Text = "FPM-377"
            Form1.pic2(dspCnt).Visible = True
            Form1.lab1(dspCnt).Visible = True
            Form1.lab2(dspCnt).Visible = True
            dspCnt = dspCnt + 1
        End If

        ' Same pattern for the second box; after the first block, dspCnt is 1 if box 1 was ticked
        ' and 0 if it was not.
        If dspCnt < Form1.kisyuCnt And kisyuFlag(1) Then
            Form1.pic2(dspCnt).Image = My.Resources.imageK22
            Form1.lab1(dspCnt).Text = "PM-712"
            Form1.pic2(dspCnt).Visible = True
            Form1.lab1(dspCnt).Visible = True
            Form1.lab2(dspCnt).Visible = True
            dspCnt = dspCnt + 1
        End If

        If dspCnt < Form1.kisyuCnt And kisyuFlag(2) Then
            Form1.pic2(dspCnt).Image = My.Resources.imageK33
            Form1.lab1(dspCnt).Text = "FH62C14"
            Form1.pic2(dspCnt).Visible = True
            Form1.lab1(dspCnt).Visible = True
            Form1.lab2(dspCnt).Visible = True
            dspCnt = dspCnt + 1
        End If

        If dspCnt < Form1.kisyuCnt And kisyuFlag(3) Then
            Form1.pic2(dspCnt).Image = My.Resources.imageK44
            Form1.lab1(dspCnt).Text = "APDA-3750A"
            Form1.pic2(dspCnt).Visible = True
            Form1.lab1(dspCnt).Visible = True
            Form1.lab2(dspCnt).Visible = True
            dspCnt = dspCnt + 1
        End If

        If dspCnt < Form1.kisyuCnt And kisyuFlag(4) Then
            Form1.pic2(dspCnt).Image = My.Resources.imageK51
            Form1.lab1(dspCnt).Text = "SHARP 5030"
            Form1.pic2(dspCnt).Visible = True
            Form1.lab1(dspCnt).Visible = True
            Form1.lab2(dspCnt).Visible = True
            dspCnt = dspCnt + 1
        End If

        ' Last block, for the sixth box. With all six boxes ticked and kisyuCnt at least 6, dspCnt
        ' reaches 6 here.
        If dspCnt < Form1.kisyuCnt And kisyuFlag(5) Then
            Form1.pic2(dspCnt).Image = My.Resources.imageK66
            Form1.lab1(dspCnt).Text = "FRM準拠"
            Form1.pic2(dspCnt).Visible = True
            Form1.lab1(dspCnt).Visible = True
            Form1.lab2(dspCnt).Visible = True
            dspCnt = dspCnt + 1
        End If

        ' Counts down from 5 and hides slots dspCnt through 5, the ones that no ticked model filled.
        ' With 4 filled it hides 5 and 4; with all 6 filled it hides nothing.
        For i = 5 To dspCnt Step -1
            Form1.pic2(i).Visible = False
            Form1.lab1(i).Visible = False
            Form1.lab2(i).Visible = False
        Next


    End Sub
End Class

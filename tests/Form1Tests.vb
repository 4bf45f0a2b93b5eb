' Drives Form1 as the program creates it: shown, a word put in txtWord, and Start pressed.
' Tests run one at a time, as the board is one window on one display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Shows a new board, puts the word in txtWord and presses Start.
    Private Function Started(ByVal word As String) As Form1
        Dim f As New Form1
        f.Show()
        f.txtWord.Text = word
        f.btnStart.PerformClick()
        Return f
    End Function

    ' The cell in the given row and column, both counted from 1: row 4, column 1 is lbl31.
    Private Function Cell(ByVal f As Form1, ByVal row As Integer, ByVal column As Integer) As Label
        Return f.gbxWords.Controls("lbl" & Format((row - 1) * 10 + column, "00"))
    End Function

    <Fact>
    Public Sub StartBuildsOneRowPerLetter()
        ' Small letters are put in as capitals.
        Dim f As Form1 = Started("cat")
        Assert.Equal("CAT", f.txtWord.Text)
        For row As Integer = 1 To 10
            If row <= 3 Then
                Assert.Equal(Mid("CAT", row, 1), Cell(f, row, 1).Text)
                Assert.NotEqual("", Cell(f, row, 2).Text)
                Assert.Equal(Color.Red, Cell(f, row, 1).BackColor)
            Else
                Assert.Equal("", Cell(f, row, 1).Text)
                Assert.Equal(Color.Black, Cell(f, row, 1).BackColor)
                Assert.Equal(BorderStyle.None, Cell(f, row, 1).BorderStyle)
            End If
            ' Cells past the row's word lose their border; the others keep it.
            For column As Integer = 2 To 10
                Assert.Equal(If(Cell(f, row, column).Text = "", BorderStyle.None, BorderStyle.Fixed3D), Cell(f, row, column).BorderStyle)
            Next
        Next
        Assert.False(f.btnStart.Enabled)
        f.Close()
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("ABCDEFGHIJK")>
    <InlineData("CAT 2")>
    Public Sub StartRefusesAnEmptyLongOrNonLetterEntry(ByVal word As String)
        Dim f As New Form1
        f.Show()
        f.txtWord.Text = word
        ' MsgBox waits for the teacher: close the box as soon as it shows, and keep its caption.
        ' Under Mono the box paints its message itself, so the caption names the box.
        Dim shown As String = ""
        Dim t As New Timer
        t.Interval = 200
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms
                                   If box IsNot f Then
                                       shown = box.Text
                                       box.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        f.btnStart.PerformClick()
        t.Stop()
        Assert.Equal("Invalid text entry", shown)
        Assert.Equal("", f.txtWord.Text)
        Assert.Equal("", Cell(f, 1, 1).Text)
        Assert.Equal("", Cell(f, 1, 2).Text)
        Assert.True(f.btnStart.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub EveryLetterFillsItsRow()
        For Each word As String In New String() {"ABCDEFGHIJ", "KLMNOPQRST", "UVWXYZ"}
            Dim f As Form1 = Started(word)
            For row As Integer = 1 To Len(word)
                Assert.Equal(Mid(word, row, 1), Cell(f, row, 1).Text)
                Assert.NotEqual("", Cell(f, row, 2).Text)
            Next
            f.Close()
        Next
    End Sub

    ' Checks the text colour of every row: the first column, the second, and the third to tenth.
    Private Sub AssertColours(ByVal f As Form1, ByVal first As Color, ByVal second As Color, ByVal others As Color)
        For row As Integer = 1 To 10
            Assert.Equal(first, Cell(f, row, 1).ForeColor)
            Assert.Equal(second, Cell(f, row, 2).ForeColor)
            For column As Integer = 3 To 10
                Assert.Equal(others, Cell(f, row, column).ForeColor)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ShowSecondRevealsTheSecondColumn()
        Dim f As Form1 = Started("CAT")
        f.btnSecond.PerformClick()
        AssertColours(f, Color.Red, Color.Yellow, Color.Black)
        f.Close()
    End Sub

    <Fact>
    Public Sub ShowCluesRevealsColumnsTwoToTen()
        Dim f As Form1 = Started("CAT")
        f.btnClues.PerformClick()
        AssertColours(f, Color.Red, Color.Yellow, Color.Yellow)
        f.Close()
    End Sub

    <Fact>
    Public Sub ShowAnswerRevealsTheFirstColumn()
        Dim f As Form1 = Started("CAT")
        f.btnAnswers.PerformClick()
        AssertColours(f, Color.Yellow, Color.Black, Color.Black)
        f.Close()
    End Sub

    <Fact>
    Public Sub EndClosesTheForm()
        Dim f As Form1 = Started("CAT")
        f.btnEnd.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class

' Builds a word puzzle on a ten-by-ten grid of labels. The player types a hidden word of up to ten
' letters, and each letter goes into the first cell of its own row. Each row is then filled out
' with the rest of a stored word, drawn at random, that begins with that letter. The cells run in
' row order, ten per row: row 1 is lbl01 to lbl10, row 2 is lbl11 to lbl20, and so on, so a row's
' letter sits in the cell whose number ends in 1. btnStart_Click does all the building and
' disables itself, drawing with Rnd as seeded by Form1_Load. The three reveal handlers only change
' label colours and read nothing back.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' The stored words, in capitals. Entries 1 to 169 are drawn; index 0 is never picked, so it
    ' holds an empty string. Every letter from A to Z starts at least one word.
    Dim words() As String = {"", _
        "ACTOR", "ANCHOR", "ANIMAL", "ANSWER", "APPLE", "ARROW", "AUTUMN", "BANANA", "BASKET", "BIRD", _
        "BOTTLE", "BREAD", "BRIDGE", "BUTTER", "CANDLE", "CARPET", "CARROT", "CASTLE", "CHEESE", "CIRCLE", _
        "CLOUD", "COFFEE", "DANCE", "DESERT", "DINNER", "DOCTOR", "DOLPHIN", "DRAGON", "DREAM", "DUCK", _
        "EAGLE", "EARTH", "ELEPHANT", "EMERALD", "ENERGY", "ENGINE", "EVENING", "FAMILY", "FARMER", "FEATHER", _
        "FINGER", "FLOWER", "FOREST", "FRIEND", "GARAGE", "GARDEN", "GHOST", "GIANT", "GOLDEN", "GRAPE", _
        "GUITAR", "HAMMER", "HARBOUR", "HEART", "HELMET", "HOLIDAY", "HONEY", "HORSE", "HOUSE", "IGLOO", _
        "INK", "INSECT", "INVENTOR", "IRON", "ISLAND", "JACKET", "JELLY", "JEWEL", "JOURNEY", "JUICE", _
        "JUNGLE", "KETTLE", "KEY", "KING", "KITCHEN", "KITTEN", "KNIGHT", "LADDER", "LANTERN", "LEMON", _
        "LETTER", "LIBRARY", "LION", "LIZARD", "MAGNET", "MARKET", "MEADOW", "MIRROR", "MONKEY", "MORNING", _
        "MOUNTAIN", "MUSIC", "NAPKIN", "NATURE", "NEEDLE", "NEST", "NIGHT", "NUMBER", "OCEAN", "OFFICE", _
        "ONION", "ORANGE", "OWL", "OYSTER", "PARROT", "PENCIL", "PEPPER", "PICTURE", "PILLOW", "PLANET", _
        "POCKET", "PUZZLE", "QUARTER", "QUEEN", "QUESTION", "QUIET", "QUILT", "RABBIT", "RAINBOW", "RIBBON", _
        "RIVER", "ROBOT", "ROCKET", "ROOSTER", "SANDWICH", "SCHOOL", "SHADOW", "SILVER", "SPIDER", "SPOON", _
        "STAR", "SUMMER", "SUNSHINE", "TABLE", "TEACHER", "THUNDER", "TIGER", "TOMATO", "TRAIN", "TURTLE", _
        "UMBRELLA", "UNCLE", "UNICORN", "UNIFORM", "UNIVERSE", "VALLEY", "VEGETABLE", "VELVET", "VILLAGE", "VIOLIN", _
        "VOLCANO", "WAGON", "WALNUT", "WATER", "WHISTLE", "WINDOW", "WINTER", "WIZARD", "XRAY", "XYLOPHONE", _
        "YACHT", "YEAR", "YELLOW", "YOGURT", "YOUTH", "ZEBRA", "ZERO", "ZIPPER", "ZOO"}
    ' The index of the word last drawn by btnStart_Click.
    Dim wordIndex As Integer

    ' Seeds Rnd, so that each run draws a different board for the same word.
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Called with no argument, Randomize takes its seed from the system timer. It has to run
        ' before the first Rnd call in btnStart_Click, or every start would give the same sequence
        ' of draws.
        Randomize()
    End Sub

    ''' <summary>
    ''' Builds the board in four stages: it checks the entry, writes its letters down the first
    ''' column, fills each row from a stored word, and then strips the border from every cell left
    ''' without text. Filling a row means drawing random indexes into words until one starts with
    ''' that row's letter, then copying that word's remaining letters across. The draws repeat until
    ''' they succeed, so the time taken depends on how many stored words share each letter. A has
    ''' seven, about 169 / 7 or 24 draws on average, while X has only XRAY and XYLOPHONE, about 85.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Rejects an empty entry and anything over ten characters, because there are only ten
        ' rows, and anything but the letters A to Z, as only they start a stored word. Small
        ' letters are turned into capitals first.
        txtWord.Text = UCase(txtWord.Text)
        ' Like with the pattern *[!A-Z]* is true when any single character lies outside A to Z.
        ' HELLO passes, but HI THERE (because of its space) and R2D2 are both rejected. Or
        ' evaluates all three tests, and the same message appears whichever one failed.
        If txtWord.Text = "" Or Len(txtWord.Text) > 10 Or txtWord.Text Like "*[!A-Z]*" Then
            ' With the button argument left out, MsgBox shows only an OK button, and the third
            ' argument becomes the title.
            MsgBox("Please enter a word of 10 letters or less", , "Invalid text entry")
            ' Clearing the box and moving focus back lets the player type again at once. btnStart
            ' stays enabled on this path, so it can be pressed again.
            txtWord.Text = ""
            txtWord.Focus()
        Else
            ' None of the handlers here enables btnStart again, so the board is built once per
            ' run. The row loops below depend on this, because they take an empty second cell to
            ' mean the row has not been filled yet. That only holds while no earlier build has
            ' written to the cells.
            btnStart.Enabled = False
            '--Assign letters to labels--
            lbl01.Text = Mid(txtWord.Text, 1, 1)
            ' Mid gives an empty string when the start position is past the end of the text. For
            ' the entry CAT, lbl41 to lbl91 get no text, and the row stages below skip those rows.
            lbl11.Text = Mid(txtWord.Text, 2, 1)
            lbl21.Text = Mid(txtWord.Text, 3, 1)
            lbl31.Text = Mid(txtWord.Text, 4, 1)
            lbl41.Text = Mid(txtWord.Text, 5, 1)
            lbl51.Text = Mid(txtWord.Text, 6, 1)
            lbl61.Text = Mid(txtWord.Text, 7, 1)
            lbl71.Text = Mid(txtWord.Text, 8, 1)
            lbl81.Text = Mid(txtWord.Text, 9, 1)
            lbl91.Text = Mid(txtWord.Text, 10, 1)
            ' The loop opened here serves row 1 and also row 5 further down. Every Continue Do at
            ' that level sends control back to this point, and only the Exit Do after row 5 leaves
            ' the loop.
            Do
                ' The entry has passed validation, so it has at least one letter and this test is
                ' always true. Rows 2 to 10 use the same test to skip rows past the end of the
                ' entry.
                If Mid(txtWord.Text, 1, 1) <> "" Then
                    ' Rnd returns a value from 0 up to but not including 1, so wordIndex runs from
                    ' 1 to 169 inclusive. For example, 0.5 gives Int(85.5) = 85. Index 0 of words
                    ' is never picked, and words must hold entries 1 to 169.
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    ' Both sides are single capitals, because the entry went through UCase and
                    ' every stored word is in capitals. With Rnd at 0.12, wordIndex is Int(20.28 +
                    ' 1) = 21, which is CLOUD. For an entry starting with C this test is then
                    ' true, and the row reads C L O U D.
                    If Mid(lbl01.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        ' All nine cells are written, even past the end of the stored word where
                        ' Mid gives an empty string, so CLOUD leaves lbl06 to lbl10 empty. This
                        ' lets a later match replace an earlier one completely, which happens when
                        ' a miss in row 5 brings control back here. No stored word has more than
                        ' nine letters, so none loses letters past the tenth cell.
                        lbl02.Text = Mid(words(wordIndex), 2, 1)
                        lbl03.Text = Mid(words(wordIndex), 3, 1)
                        lbl04.Text = Mid(words(wordIndex), 4, 1)
                        lbl05.Text = Mid(words(wordIndex), 5, 1)
                        lbl06.Text = Mid(words(wordIndex), 6, 1)
                        lbl07.Text = Mid(words(wordIndex), 7, 1)
                        lbl08.Text = Mid(words(wordIndex), 8, 1)
                        lbl09.Text = Mid(words(wordIndex), 9, 1)
                        lbl10.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    ' An empty second cell means no matching word has landed in row 1 yet, so the
                    ' outer loop starts over with a fresh draw. The loop ends only when a draw
                    ' hits a stored word that starts with this row's letter and has at least two
                    ' letters. The check at the top lets through only letters that have such a word.
                    If lbl02.Text = "" Then Continue Do
                End If
                ' Row 2 has a loop of its own, so its Continue Do repeats only row 2's draw. Exit
                ' Do is reached once lbl12 has text, or straight away when the entry has no second
                ' letter. Rows 3, 4 and 6 to 10 follow the same pattern, each with its own cells.
                Do
                    ' For a one-letter entry such as A, Mid gives an empty string here, so row 2
                    ' is skipped and lbl11 to lbl20 stay empty.
                    If Mid(txtWord.Text, 2, 1) <> "" Then
                        ' Int floors the Double, and CInt only converts the whole number that
                        ' results, so nothing is rounded. Rnd at 0.999 gives 169.831, which floors
                        ' to 169, the last entry ZOO.
                        wordIndex = CInt(Int((169 * Rnd()) + 1))
                        ' The row's letter is read back from lbl11, which was set from the entry's
                        ' second character above.
                        If Mid(lbl11.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                            lbl12.Text = Mid(words(wordIndex), 2, 1)
                            lbl13.Text = Mid(words(wordIndex), 3, 1)
                            lbl14.Text = Mid(words(wordIndex), 4, 1)
                            lbl15.Text = Mid(words(wordIndex), 5, 1)
                            lbl16.Text = Mid(words(wordIndex), 6, 1)
                            lbl17.Text = Mid(words(wordIndex), 7, 1)
                            lbl18.Text = Mid(words(wordIndex), 8, 1)
                            lbl19.Text = Mid(words(wordIndex), 9, 1)
                            lbl20.Text = Mid(words(wordIndex), 10, 1)
                        End If
                        ' Every stored word has at least three letters, so lbl12 gets text on any
                        ' match. A miss leaves it empty and sends control back to this row's Do.
                        If lbl12.Text = "" Then Continue Do
                    End If
                    ' This leaves only row 2's loop, and control goes on to row 3.
                    Exit Do
                Loop
                ' Row 3 reads lbl21 and fills lbl22 to lbl30. For the entry CAT it takes a stored
                ' word starting with T, such as TABLE, TIGER or TRAIN.
                Do
                    If Mid(txtWord.Text, 3, 1) <> "" Then
                        wordIndex = CInt(Int((169 * Rnd()) + 1))
                        If Mid(lbl21.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                            lbl22.Text = Mid(words(wordIndex), 2, 1)
                            lbl23.Text = Mid(words(wordIndex), 3, 1)
                            lbl24.Text = Mid(words(wordIndex), 4, 1)
                            lbl25.Text = Mid(words(wordIndex), 5, 1)
                            lbl26.Text = Mid(words(wordIndex), 6, 1)
                            lbl27.Text = Mid(words(wordIndex), 7, 1)
                            lbl28.Text = Mid(words(wordIndex), 8, 1)
                            lbl29.Text = Mid(words(wordIndex), 9, 1)
                            lbl30.Text = Mid(words(wordIndex), 10, 1)
                        End If
                        If lbl22.Text = "" Then Continue Do
                    End If
                    Exit Do
                Loop
                ' Row 4 reads lbl31 and fills lbl32 to lbl40. With a three-letter entry the test
                ' below is false, the row is skipped, and all ten of its cells lose their borders
                ' later.
                Do
                    If Mid(txtWord.Text, 4, 1) <> "" Then
                        wordIndex = CInt(Int((169 * Rnd()) + 1))
                        If Mid(lbl31.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                            lbl32.Text = Mid(words(wordIndex), 2, 1)
                            lbl33.Text = Mid(words(wordIndex), 3, 1)
                            lbl34.Text = Mid(words(wordIndex), 4, 1)
                            lbl35.Text = Mid(words(wordIndex), 5, 1)
                            lbl36.Text = Mid(words(wordIndex), 6, 1)
                            lbl37.Text = Mid(words(wordIndex), 7, 1)
                            lbl38.Text = Mid(words(wordIndex), 8, 1)
                            lbl39.Text = Mid(words(wordIndex), 9, 1)
                            lbl40.Text = Mid(words(wordIndex), 10, 1)
                        End If
                        If lbl32.Text = "" Then Continue Do
                    End If
                    Exit Do
                Loop
                ' Row 5 reads lbl41 and fills lbl42 to lbl50. Unlike the other rows it has no Do
                ' of its own: it sits inside the loop opened for row 1, so its Continue Do and
                ' Exit Do act on that loop.
                If Mid(txtWord.Text, 5, 1) <> "" Then
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    If Mid(lbl41.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        lbl42.Text = Mid(words(wordIndex), 2, 1)
                        lbl43.Text = Mid(words(wordIndex), 3, 1)
                        lbl44.Text = Mid(words(wordIndex), 4, 1)
                        lbl45.Text = Mid(words(wordIndex), 5, 1)
                        lbl46.Text = Mid(words(wordIndex), 6, 1)
                        lbl47.Text = Mid(words(wordIndex), 7, 1)
                        lbl48.Text = Mid(words(wordIndex), 8, 1)
                        lbl49.Text = Mid(words(wordIndex), 9, 1)
                        lbl50.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    ' A miss here goes back to the Do that opened row 1. On that pass lbl02,
                    ' lbl12, lbl22 and lbl32 already hold text, so rows 1 to 4 each make one more
                    ' draw. Each keeps its word unless that draw matches its letter, in which case
                    ' the row is rewritten; then row 5 draws again.
                    If lbl42.Text = "" Then Continue Do
                End If
                ' Reached once row 5 has a word, or at once when the entry is shorter than five
                ' letters. This is the only way out of the loop opened for row 1.
                Exit Do
            Loop
            ' Row 6 reads lbl51 and fills lbl52 to lbl60. For the entry ELEPHANT its letter is A,
            ' which seven stored words share, so it needs about 24 draws on average.
            Do
                If Mid(txtWord.Text, 6, 1) <> "" Then
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    If Mid(lbl51.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        lbl52.Text = Mid(words(wordIndex), 2, 1)
                        lbl53.Text = Mid(words(wordIndex), 3, 1)
                        lbl54.Text = Mid(words(wordIndex), 4, 1)
                        lbl55.Text = Mid(words(wordIndex), 5, 1)
                        lbl56.Text = Mid(words(wordIndex), 6, 1)
                        lbl57.Text = Mid(words(wordIndex), 7, 1)
                        lbl58.Text = Mid(words(wordIndex), 8, 1)
                        lbl59.Text = Mid(words(wordIndex), 9, 1)
                        lbl60.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    If lbl52.Text = "" Then Continue Do
                End If
                Exit Do
            Loop
            ' Row 7 reads lbl61 and fills lbl62 to lbl70. The row stages run strictly in order, so
            ' it starts only after rows 1 to 6 are settled.
            Do
                If Mid(txtWord.Text, 7, 1) <> "" Then
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    If Mid(lbl61.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        lbl62.Text = Mid(words(wordIndex), 2, 1)
                        lbl63.Text = Mid(words(wordIndex), 3, 1)
                        lbl64.Text = Mid(words(wordIndex), 4, 1)
                        lbl65.Text = Mid(words(wordIndex), 5, 1)
                        lbl66.Text = Mid(words(wordIndex), 6, 1)
                        lbl67.Text = Mid(words(wordIndex), 7, 1)
                        lbl68.Text = Mid(words(wordIndex), 8, 1)
                        lbl69.Text = Mid(words(wordIndex), 9, 1)
                        lbl70.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    If lbl62.Text = "" Then Continue Do
                End If
                Exit Do
            Loop
            ' Row 8 reads lbl71 and fills lbl72 to lbl80. An eight-letter entry such as ELEPHANT
            ' ends here, leaving rows 9 and 10 blank.
            Do
                If Mid(txtWord.Text, 8, 1) <> "" Then
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    If Mid(lbl71.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        lbl72.Text = Mid(words(wordIndex), 2, 1)
                        lbl73.Text = Mid(words(wordIndex), 3, 1)
                        lbl74.Text = Mid(words(wordIndex), 4, 1)
                        lbl75.Text = Mid(words(wordIndex), 5, 1)
                        lbl76.Text = Mid(words(wordIndex), 6, 1)
                        lbl77.Text = Mid(words(wordIndex), 7, 1)
                        lbl78.Text = Mid(words(wordIndex), 8, 1)
                        lbl79.Text = Mid(words(wordIndex), 9, 1)
                        lbl80.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    If lbl72.Text = "" Then Continue Do
                End If
                Exit Do
            Loop
            ' Row 9 reads lbl81 and fills lbl82 to lbl90. It is filled only for entries of nine or
            ' ten letters.
            Do
                If Mid(txtWord.Text, 9, 1) <> "" Then
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    If Mid(lbl81.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        lbl82.Text = Mid(words(wordIndex), 2, 1)
                        lbl83.Text = Mid(words(wordIndex), 3, 1)
                        lbl84.Text = Mid(words(wordIndex), 4, 1)
                        lbl85.Text = Mid(words(wordIndex), 5, 1)
                        lbl86.Text = Mid(words(wordIndex), 6, 1)
                        lbl87.Text = Mid(words(wordIndex), 7, 1)
                        lbl88.Text = Mid(words(wordIndex), 8, 1)
                        lbl89.Text = Mid(words(wordIndex), 9, 1)
                        lbl90.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    If lbl82.Text = "" Then Continue Do
                End If
                Exit Do
            Loop
            ' Row 10 reads lbl91 and fills lbl92 to lbl100. It is filled only for a ten-letter
            ' entry, the longest the check at the top allows.
            Do
                If Mid(txtWord.Text, 10, 1) <> "" Then
                    wordIndex = CInt(Int((169 * Rnd()) + 1))
                    If Mid(lbl91.Text, 1, 1) = Mid(words(wordIndex), 1, 1) Then
                        lbl92.Text = Mid(words(wordIndex), 2, 1)
                        lbl93.Text = Mid(words(wordIndex), 3, 1)
                        lbl94.Text = Mid(words(wordIndex), 4, 1)
                        lbl95.Text = Mid(words(wordIndex), 5, 1)
                        lbl96.Text = Mid(words(wordIndex), 6, 1)
                        lbl97.Text = Mid(words(wordIndex), 7, 1)
                        lbl98.Text = Mid(words(wordIndex), 8, 1)
                        lbl99.Text = Mid(words(wordIndex), 9, 1)
                        lbl100.Text = Mid(words(wordIndex), 10, 1)
                    End If
                    If lbl92.Text = "" Then Continue Do
                End If
                Exit Do
            Loop
            'Remove borders and background color from labels with no letters--
            If lbl01.Text = "" Then
                ' Row 1's first cell always holds the entry's first letter, so this branch does
                ' not run for it. In any other row, the first cell is empty only when the entry is
                ' shorter than the row number, and then all ten cells of that row are empty. Only
                ' these first-column cells are also painted black; other empty cells just lose
                ' their border.
                lbl01.BorderStyle = BorderStyle.None
                lbl01.BackColor = Color.Black
            End If
            ' The loop for row 1 ends only after a match, so lbl02 is always filled here. The
            ' cells after it are empty where the stored word is shorter, such as lbl06 to lbl10
            ' for CLOUD.
            If lbl02.Text = "" Then
                lbl02.BorderStyle = BorderStyle.None
            End If
            If lbl03.Text = "" Then
                lbl03.BorderStyle = BorderStyle.None
            End If
            If lbl04.Text = "" Then
                lbl04.BorderStyle = BorderStyle.None
            End If
            If lbl05.Text = "" Then
                lbl05.BorderStyle = BorderStyle.None
            End If
            If lbl06.Text = "" Then
                lbl06.BorderStyle = BorderStyle.None
            End If
            If lbl07.Text = "" Then
                lbl07.BorderStyle = BorderStyle.None
            End If
            If lbl08.Text = "" Then
                lbl08.BorderStyle = BorderStyle.None
            End If
            If lbl09.Text = "" Then
                lbl09.BorderStyle = BorderStyle.None
            End If
            If lbl10.Text = "" Then
                lbl10.BorderStyle = BorderStyle.None
            End If


            ' For a one-letter entry all of row 2 is empty, so lbl11 turns black and every cell in
            ' the row loses its border.
            If lbl11.Text = "" Then
                lbl11.BorderStyle = BorderStyle.None
                lbl11.BackColor = Color.Black
            End If
            If lbl12.Text = "" Then
                lbl12.BorderStyle = BorderStyle.None
            End If
            If lbl13.Text = "" Then
                lbl13.BorderStyle = BorderStyle.None
            End If
            If lbl14.Text = "" Then
                lbl14.BorderStyle = BorderStyle.None
            End If
            If lbl15.Text = "" Then
                lbl15.BorderStyle = BorderStyle.None
            End If
            If lbl16.Text = "" Then
                lbl16.BorderStyle = BorderStyle.None
            End If
            If lbl17.Text = "" Then
                lbl17.BorderStyle = BorderStyle.None
            End If
            If lbl18.Text = "" Then
                lbl18.BorderStyle = BorderStyle.None
            End If
            If lbl19.Text = "" Then
                lbl19.BorderStyle = BorderStyle.None
            End If
            If lbl20.Text = "" Then
                lbl20.BorderStyle = BorderStyle.None
            End If


            ' Row 3 is blank for entries of one or two letters.
            If lbl21.Text = "" Then
                lbl21.BorderStyle = BorderStyle.None
                lbl21.BackColor = Color.Black
            End If
            If lbl22.Text = "" Then
                lbl22.BorderStyle = BorderStyle.None
            End If
            If lbl23.Text = "" Then
                lbl23.BorderStyle = BorderStyle.None
            End If
            If lbl24.Text = "" Then
                lbl24.BorderStyle = BorderStyle.None
            End If
            If lbl25.Text = "" Then
                lbl25.BorderStyle = BorderStyle.None
            End If
            If lbl26.Text = "" Then
                lbl26.BorderStyle = BorderStyle.None
            End If
            If lbl27.Text = "" Then
                lbl27.BorderStyle = BorderStyle.None
            End If
            If lbl28.Text = "" Then
                lbl28.BorderStyle = BorderStyle.None
            End If
            If lbl29.Text = "" Then
                lbl29.BorderStyle = BorderStyle.None
            End If
            If lbl30.Text = "" Then
                lbl30.BorderStyle = BorderStyle.None
            End If


            If lbl31.Text = "" Then
                lbl31.BorderStyle = BorderStyle.None
                lbl31.BackColor = Color.Black
            End If
            If lbl32.Text = "" Then
                lbl32.BorderStyle = BorderStyle.None
            End If
            If lbl33.Text = "" Then
                lbl33.BorderStyle = BorderStyle.None
            End If
            If lbl34.Text = "" Then
                lbl34.BorderStyle = BorderStyle.None
            End If
            If lbl35.Text = "" Then
                lbl35.BorderStyle = BorderStyle.None
            End If
            If lbl36.Text = "" Then
                lbl36.BorderStyle = BorderStyle.None
            End If
            If lbl37.Text = "" Then
                lbl37.BorderStyle = BorderStyle.None
            End If
            If lbl38.Text = "" Then
                lbl38.BorderStyle = BorderStyle.None
            End If
            If lbl39.Text = "" Then
                lbl39.BorderStyle = BorderStyle.None
            End If
            If lbl40.Text = "" Then
                lbl40.BorderStyle = BorderStyle.None
            End If


            ' Row 5 is blank for entries of four letters or fewer. When the entry is longer, lbl42
            ' always has text by this point.
            If lbl41.Text = "" Then
                lbl41.BorderStyle = BorderStyle.None
                lbl41.BackColor = Color.Black
            End If
            If lbl42.Text = "" Then
                lbl42.BorderStyle = BorderStyle.None
            End If
            If lbl43.Text = "" Then
                lbl43.BorderStyle = BorderStyle.None
            End If
            If lbl44.Text = "" Then
                lbl44.BorderStyle = BorderStyle.None
            End If
            If lbl45.Text = "" Then
                lbl45.BorderStyle = BorderStyle.None
            End If
            If lbl46.Text = "" Then
                lbl46.BorderStyle = BorderStyle.None
            End If
            If lbl47.Text = "" Then
                lbl47.BorderStyle = BorderStyle.None
            End If
            If lbl48.Text = "" Then
                lbl48.BorderStyle = BorderStyle.None
            End If
            If lbl49.Text = "" Then
                lbl49.BorderStyle = BorderStyle.None
            End If
            If lbl50.Text = "" Then
                lbl50.BorderStyle = BorderStyle.None
            End If


            If lbl51.Text = "" Then
                lbl51.BorderStyle = BorderStyle.None
                lbl51.BackColor = Color.Black
            End If
            If lbl52.Text = "" Then
                lbl52.BorderStyle = BorderStyle.None
            End If
            If lbl53.Text = "" Then
                lbl53.BorderStyle = BorderStyle.None
            End If
            If lbl54.Text = "" Then
                lbl54.BorderStyle = BorderStyle.None
            End If
            If lbl55.Text = "" Then
                lbl55.BorderStyle = BorderStyle.None
            End If
            If lbl56.Text = "" Then
                lbl56.BorderStyle = BorderStyle.None
            End If
            If lbl57.Text = "" Then
                lbl57.BorderStyle = BorderStyle.None
            End If
            If lbl58.Text = "" Then
                lbl58.BorderStyle = BorderStyle.None
            End If
            If lbl59.Text = "" Then
                lbl59.BorderStyle = BorderStyle.None
            End If
            If lbl60.Text = "" Then
                lbl60.BorderStyle = BorderStyle.None
            End If


            If lbl61.Text = "" Then
                lbl61.BorderStyle = BorderStyle.None
                lbl61.BackColor = Color.Black
            End If
            If lbl62.Text = "" Then
                lbl62.BorderStyle = BorderStyle.None
            End If
            If lbl63.Text = "" Then
                lbl63.BorderStyle = BorderStyle.None
            End If
            If lbl64.Text = "" Then
                lbl64.BorderStyle = BorderStyle.None
            End If
            If lbl65.Text = "" Then
                lbl65.BorderStyle = BorderStyle.None
            End If
            If lbl66.Text = "" Then
                lbl66.BorderStyle = BorderStyle.None
            End If
            If lbl67.Text = "" Then
                lbl67.BorderStyle = BorderStyle.None
            End If
            If lbl68.Text = "" Then
                lbl68.BorderStyle = BorderStyle.None
            End If
            If lbl69.Text = "" Then
                lbl69.BorderStyle = BorderStyle.None
            End If
            If lbl70.Text = "" Then
                lbl70.BorderStyle = BorderStyle.None
            End If


            If lbl71.Text = "" Then
                lbl71.BorderStyle = BorderStyle.None
                lbl71.BackColor = Color.Black
            End If
            If lbl72.Text = "" Then
                lbl72.BorderStyle = BorderStyle.None
            End If
            If lbl73.Text = "" Then
                lbl73.BorderStyle = BorderStyle.None
            End If
            If lbl74.Text = "" Then
                lbl74.BorderStyle = BorderStyle.None
            End If
            If lbl75.Text = "" Then
                lbl75.BorderStyle = BorderStyle.None
            End If
            If lbl76.Text = "" Then
                lbl76.BorderStyle = BorderStyle.None
            End If
            If lbl77.Text = "" Then
                lbl77.BorderStyle = BorderStyle.None
            End If
            If lbl78.Text = "" Then
                lbl78.BorderStyle = BorderStyle.None
            End If
            If lbl79.Text = "" Then
                lbl79.BorderStyle = BorderStyle.None
            End If
            If lbl80.Text = "" Then
                lbl80.BorderStyle = BorderStyle.None
            End If


            If lbl81.Text = "" Then
                lbl81.BorderStyle = BorderStyle.None
                lbl81.BackColor = Color.Black
            End If
            If lbl82.Text = "" Then
                lbl82.BorderStyle = BorderStyle.None
            End If
            If lbl83.Text = "" Then
                lbl83.BorderStyle = BorderStyle.None
            End If
            If lbl84.Text = "" Then
                lbl84.BorderStyle = BorderStyle.None
            End If
            If lbl85.Text = "" Then
                lbl85.BorderStyle = BorderStyle.None
            End If
            If lbl86.Text = "" Then
                lbl86.BorderStyle = BorderStyle.None
            End If
            If lbl87.Text = "" Then
                lbl87.BorderStyle = BorderStyle.None
            End If
            If lbl88.Text = "" Then
                lbl88.BorderStyle = BorderStyle.None
            End If
            If lbl89.Text = "" Then
                lbl89.BorderStyle = BorderStyle.None
            End If
            If lbl90.Text = "" Then
                lbl90.BorderStyle = BorderStyle.None
            End If


            ' Row 10 is blank unless the entry has all ten letters.
            If lbl91.Text = "" Then
                lbl91.BorderStyle = BorderStyle.None
                lbl91.BackColor = Color.Black
            End If
            If lbl92.Text = "" Then
                lbl92.BorderStyle = BorderStyle.None
            End If
            If lbl93.Text = "" Then
                lbl93.BorderStyle = BorderStyle.None
            End If
            If lbl94.Text = "" Then
                lbl94.BorderStyle = BorderStyle.None
            End If
            If lbl95.Text = "" Then
                lbl95.BorderStyle = BorderStyle.None
            End If
            If lbl96.Text = "" Then
                lbl96.BorderStyle = BorderStyle.None
            End If
            If lbl97.Text = "" Then
                lbl97.BorderStyle = BorderStyle.None
            End If
            If lbl98.Text = "" Then
                lbl98.BorderStyle = BorderStyle.None
            End If
            If lbl99.Text = "" Then
                lbl99.BorderStyle = BorderStyle.None
            End If
            If lbl100.Text = "" Then
                lbl100.BorderStyle = BorderStyle.None
            End If
        End If
    End Sub

    ' Reveals the second letter of every row. Empty cells hold no text and stay invisible.
    Private Sub btnSecond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSecond.Click
        ' Only ForeColor changes, and nothing in this class sets it back, so once shown these
        ' letters stay shown. The handler can also run before btnStart_Click, in which case it
        ' colours cells that have not been written yet.
        lbl02.ForeColor = Color.Yellow
        lbl12.ForeColor = Color.Yellow
        lbl22.ForeColor = Color.Yellow
        lbl32.ForeColor = Color.Yellow
        lbl42.ForeColor = Color.Yellow
        lbl52.ForeColor = Color.Yellow
        lbl62.ForeColor = Color.Yellow
        lbl72.ForeColor = Color.Yellow
        lbl82.ForeColor = Color.Yellow
        lbl92.ForeColor = Color.Yellow
    End Sub

    ' Reveals the clue words, letters 2 to 10 of every row.
    Private Sub btnClues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClues.Click
        ' This covers lbl02, lbl12 and the other second cells too, so btnSecond has nothing more
        ' to show afterwards. Empty cells past the end of a clue word, and every cell in a blank
        ' row, also take the colour but have no text to display.
        lbl02.ForeColor = Color.Yellow
        lbl03.ForeColor = Color.Yellow
        lbl04.ForeColor = Color.Yellow
        lbl05.ForeColor = Color.Yellow
        lbl06.ForeColor = Color.Yellow
        lbl07.ForeColor = Color.Yellow
        lbl08.ForeColor = Color.Yellow
        lbl09.ForeColor = Color.Yellow
        lbl10.ForeColor = Color.Yellow
        lbl12.ForeColor = Color.Yellow
        lbl13.ForeColor = Color.Yellow
        lbl14.ForeColor = Color.Yellow
        lbl15.ForeColor = Color.Yellow
        lbl16.ForeColor = Color.Yellow
        lbl17.ForeColor = Color.Yellow
        lbl18.ForeColor = Color.Yellow
        lbl19.ForeColor = Color.Yellow
        lbl20.ForeColor = Color.Yellow
        lbl22.ForeColor = Color.Yellow
        lbl23.ForeColor = Color.Yellow
        lbl24.ForeColor = Color.Yellow
        lbl25.ForeColor = Color.Yellow
        lbl26.ForeColor = Color.Yellow
        lbl27.ForeColor = Color.Yellow
        lbl28.ForeColor = Color.Yellow
        lbl29.ForeColor = Color.Yellow
        lbl30.ForeColor = Color.Yellow
        lbl32.ForeColor = Color.Yellow
        lbl33.ForeColor = Color.Yellow
        lbl34.ForeColor = Color.Yellow
        lbl35.ForeColor = Color.Yellow
        lbl36.ForeColor = Color.Yellow
        lbl37.ForeColor = Color.Yellow
        lbl38.ForeColor = Color.Yellow
        lbl39.ForeColor = Color.Yellow
        lbl40.ForeColor = Color.Yellow
        lbl42.ForeColor = Color.Yellow
        lbl43.ForeColor = Color.Yellow
        lbl44.ForeColor = Color.Yellow
        lbl45.ForeColor = Color.Yellow
        lbl46.ForeColor = Color.Yellow
        lbl47.ForeColor = Color.Yellow
        lbl48.ForeColor = Color.Yellow
        lbl49.ForeColor = Color.Yellow
        lbl50.ForeColor = Color.Yellow
        lbl52.ForeColor = Color.Yellow
        lbl53.ForeColor = Color.Yellow
        lbl54.ForeColor = Color.Yellow
        lbl55.ForeColor = Color.Yellow
        lbl56.ForeColor = Color.Yellow
        lbl57.ForeColor = Color.Yellow
        lbl58.ForeColor = Color.Yellow
        lbl59.ForeColor = Color.Yellow
        lbl60.ForeColor = Color.Yellow
        lbl62.ForeColor = Color.Yellow
        lbl63.ForeColor = Color.Yellow
        lbl64.ForeColor = Color.Yellow
        lbl65.ForeColor = Color.Yellow
        lbl66.ForeColor = Color.Yellow
        lbl67.ForeColor = Color.Yellow
        lbl68.ForeColor = Color.Yellow
        lbl69.ForeColor = Color.Yellow
        lbl70.ForeColor = Color.Yellow
        lbl72.ForeColor = Color.Yellow
        lbl73.ForeColor = Color.Yellow
        lbl74.ForeColor = Color.Yellow
        lbl75.ForeColor = Color.Yellow
        lbl76.ForeColor = Color.Yellow
        lbl77.ForeColor = Color.Yellow
        lbl78.ForeColor = Color.Yellow
        lbl79.ForeColor = Color.Yellow
        lbl80.ForeColor = Color.Yellow
        lbl82.ForeColor = Color.Yellow
        lbl83.ForeColor = Color.Yellow
        lbl84.ForeColor = Color.Yellow
        lbl85.ForeColor = Color.Yellow
        lbl86.ForeColor = Color.Yellow
        lbl87.ForeColor = Color.Yellow
        lbl88.ForeColor = Color.Yellow
        lbl89.ForeColor = Color.Yellow
        lbl90.ForeColor = Color.Yellow
        lbl92.ForeColor = Color.Yellow
        lbl93.ForeColor = Color.Yellow
        lbl94.ForeColor = Color.Yellow
        lbl95.ForeColor = Color.Yellow
        lbl96.ForeColor = Color.Yellow
        lbl97.ForeColor = Color.Yellow
        lbl98.ForeColor = Color.Yellow
        lbl99.ForeColor = Color.Yellow
        lbl100.ForeColor = Color.Yellow
    End Sub

    ' Reveals the hidden word down the first column.
    Private Sub btnAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnswers.Click
        ' These ten cells hold the entry itself. In rows past its end the cell has no text and was
        ' painted black by btnStart_Click, so nothing appears there.
        lbl01.ForeColor = Color.Yellow
        lbl11.ForeColor = Color.Yellow
        lbl21.ForeColor = Color.Yellow
        lbl31.ForeColor = Color.Yellow
        lbl41.ForeColor = Color.Yellow
        lbl51.ForeColor = Color.Yellow
        lbl61.ForeColor = Color.Yellow
        lbl71.ForeColor = Color.Yellow
        lbl81.ForeColor = Color.Yellow
        lbl91.ForeColor = Color.Yellow
    End Sub

    ' Closing the form ends the program.
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Drives each solving pass on stored puzzles or on small hand-typed boards and checks both the
''' digits left in cells and the background colour each pass paints on cells it changed. A cell
''' holds one digit or a string of candidate digits, so Type's space-separated form is used wherever
''' a cell needs several candidates. ClickUntilNoChange repeats the given passes until a whole round
''' leaves the board unchanged, and AssertSolved then relies on the Check Solution message.
''' </summary>
Public Class SolveTests
    Inherits ProgramTest

    ''' <summary>
    ''' Judges by the message Check Solution writes rather than by comparing cells to a known
    ''' answer.
    ''' </summary>
    Private Sub AssertSolved()
        frm.btnCheckSolution.PerformClick()
        StringAssert.Contains("The Puzzle Solution is Correct !!!", frm.txtMessage.Text)
    End Sub

    <Test> Public Sub Button1SolvesVeryEasyInYellow()
        frm.btnLoadPuzzle.PerformClick()
        ClickUntilNoChange(frm.btnFirstPass)
        Assert.That(Cell(0, 0).Text, [Is].EqualTo("3"))
        Assert.That(Cell(0, 0).BackColor, [Is].EqualTo(Color.Yellow))
        ' (0, 1) is asserted to keep the white background, while the filled (0, 0) turns yellow.
        Assert.That(Cell(0, 1).BackColor, [Is].EqualTo(Color.White))
        AssertSolved()
    End Sub

    <Test> Public Sub Button2SolvesVeryEasy()
        frm.btnLoadPuzzle.PerformClick()
        ClickUntilNoChange(frm.btnSecondPass)
        Assert.That(Cell(0, 0).BackColor, [Is].EqualTo(Color.Goldenrod))
        AssertSolved()
    End Sub

    <Test> Public Sub Button3WritesAllPossibleDigitsAndButton6TakesOutSingles()
        frm.btnLoadPuzzle.PerformClick()
        frm.btnThirdPass.PerformClick()
        'row 0 holds 1 3 4 5 7 9, column 7 holds 1 2 7, box C holds 3 4 7
        Assert.That(Cell(0, 7).Text, [Is].EqualTo("68"))
        Assert.That(Cell(0, 7).BackColor, [Is].EqualTo(Color.Aquamarine))
        Assert.That(Cell(0, 8).Text, [Is].EqualTo("28"))
        Assert.That(Cell(3, 2).Text, [Is].EqualTo("3456"))
        ' The fifth pass strikes candidates already standing as single digits in the same row,
        ' column or box: the 2 at (7, 8) shares column 8 with (0, 8), leaving 8, and the 4 at (4,
        ' 2) shares column 2 and box D with (3, 2), leaving 356.
        frm.btnFifthPass.PerformClick()
        'button 3 made (7, 8) a 2 and (4, 2) a 4
        Assert.That(Cell(0, 8).Text, [Is].EqualTo("8"))
        Assert.That(Cell(0, 8).BackColor, [Is].EqualTo(Color.Orange))
        Assert.That(Cell(3, 2).Text, [Is].EqualTo("356"))
        StringAssert.Contains("20 cells changed", frm.txtMessage.Text)
    End Sub

    <Test> Public Sub Button4TakesBoxLineDigitOutOfTheRowOutsideTheBox()
        ' In box A digit 1 appears only in row 0's cells 12 and 13, since (1, 0) holds 23, so the
        ' ninth pass strips 1 from the rest of row 0: 14 becomes 4 and 15 becomes 5, while the
        ' cells in the box keep it.
        Type("12 13 . . 14 . . . 15 23 " & String.Join(" ", Enumerable.Repeat(".", 71)))
        frm.btnNinthPass.PerformClick()
        Assert.That({Cell(0, 0).Text, Cell(0, 1).Text, Cell(0, 4).Text, Cell(0, 8).Text}, [Is].EqualTo({"12", "13", "4", "5"}))
        Assert.That(Cell(0, 4).BackColor, [Is].EqualTo(Color.Tomato))
    End Sub

    <Test> Public Sub Button5SolvesModerateAndTakesOutTwins()
        frm.btnLoadModeratePuzzle.PerformClick()
        ' Each round clicks the passes in this order.
        ClickUntilNoChange(frm.btnFirstPass, frm.btnSecondPass, frm.btnThirdPass, frm.btnFifthPass, frm.btnFourthPass)
        AssertSolved()
        frm.btnClearPuzzle.PerformClick()
        ' (0, 0) and (0, 1) both hold only 1 and 2, so those digits belong to them; the fourth
        ' pass removes them from 123 at (0, 5), leaving 3.
        Type("12 12 . . . 123 . . . " & String.Join(" ", Enumerable.Repeat(".", 72)))
        frm.btnFourthPass.PerformClick()
        Assert.That(Cell(0, 5).Text, [Is].EqualTo("3"))
        Assert.That(Cell(0, 5).BackColor, [Is].EqualTo(Color.Violet))
    End Sub

    <Test> Public Sub Button7TakesOutTriplets()
        ' (0, 0), (0, 4) and (0, 8) hold only 1, 2 and 3, so the sixth pass strips those from 1245
        ' at (0, 2), leaving 45.
        Type("123 . 1245 . 123 . . . 123 " & String.Join(" ", Enumerable.Repeat(".", 72)))
        frm.btnSixthPass.PerformClick()
        Assert.That(Cell(0, 2).Text, [Is].EqualTo("45"))
        Assert.That(Cell(0, 2).BackColor, [Is].EqualTo(Color.SkyBlue))
    End Sub

    <Test> Public Sub Button10SolvesHard()
        frm.btnHard.PerformClick()
        ClickUntilNoChange(frm.btnThirdPass, frm.btnFifthPass, frm.btnTenthPass)
        AssertSolved()
    End Sub

    <Test> Public Sub Button8TakesXWingDigitOutOfItsColumns()
        Dim strCells = Enumerable.Repeat(".", 81).ToArray()
        ' Index is row * 9 + column: 1 is (0, 1), 7 is (0, 7), 37 is (4, 1), 43 is (4, 7), 19 is
        ' (2, 1), 70 is (7, 7). In rows 0 and 4 digit 1 sits only in columns 1 and 7, so the
        ' eighth pass removes 1 elsewhere in those columns: 16 becomes 6 and 17 becomes 7.
        strCells(1) = "12" : strCells(7) = "13" : strCells(37) = "14" : strCells(43) = "15"
        strCells(19) = "16" : strCells(70) = "17"
        Type(String.Join(" ", strCells))
        frm.btnEighthPass.PerformClick()
        Assert.That({Cell(2, 1).Text, Cell(7, 7).Text, Cell(0, 1).Text, Cell(4, 7).Text}, [Is].EqualTo({"6", "7", "12", "15"}))
        Assert.That(Cell(2, 1).BackColor, [Is].EqualTo(Color.DeepPink))
        Assert.That({Cell(0, 1), Cell(0, 7), Cell(4, 1), Cell(4, 7)}.All(Function(c) c.BackColor = Color.CadetBlue))
    End Sub

    <Test> Public Sub Button9WritesWhatBothDigitsForce()
        ' Board is (0, 0)=12, (0, 1)=13, (1, 0)=23, (1, 1)=34: if (0, 0) is 1 then (0, 1) is 3 and
        ' (1, 1) is 4; if it is 2 then (1, 0) is 3 and (1, 1) is again 4.
        Type("12 13 . . . . . . . 23 34 " & String.Join(" ", Enumerable.Repeat(".", 70)))
        Dim strBefore = Board()
        frm.btnForcedChains.PerformClick()
        Assert.That(Cell(1, 1).Text, [Is].EqualTo("4"))
        Assert.That(Cell(1, 1).BackColor, [Is].EqualTo(Color.Pink))
        Assert.That(Board(), [Is].EqualTo(strBefore.Replace("23 34", "23 4")))
    End Sub

    <Test> Public Sub Button11GuessesToSolveEasy()
        frm.btnLoadEasyPuzzle.PerformClick()
        ClickUntilNoChange(frm.btnFirstPass)
        frm.btnThirdPass.PerformClick()
        ' Remembers the first cell left with exactly two candidates; that is the cell expected to
        ' end up lime.
        Dim intGuess = Enumerable.Range(0, 81).First(Function(i) Cell(i \ 9, i Mod 9).Text.Length = 2)
        ClickUntilNoChange(frm.btnSeventhPass, frm.btnFifthPass)
        AssertSolved()
        Assert.That(Cell(intGuess \ 9, intGuess Mod 9).BackColor, [Is].EqualTo(Color.Lime))
    End Sub

    <Test> Public Sub TrainShowsEachButtonsWindowAndLeavesTheBoard()
        frm.btnHard.PerformClick()
        Dim strBefore = Board()
        frm.radTrain.Checked = True
        Dialogs.Clear()
        ' In Train mode each button opens its own window and leaves the grid alone; the harness
        ' records and closes each window in click order.
        For Each btn In {frm.btnFirstPass, frm.btnSecondPass, frm.btnThirdPass, frm.btnNinthPass, frm.btnFourthPass, frm.btnFifthPass, frm.btnSixthPass, frm.btnEighthPass, frm.btnForcedChains, frm.btnTenthPass, frm.btnSeventhPass}
            btn.PerformClick()
        Next
        Assert.That(Dialogs.Select(Function(d) d.Split(":"c)(0)), [Is].EqualTo({"frm1stPass", "frm2ndPass", "frm3rdPass", "frm9thPass", "frm4thPass", "frm5thPass", "frm6thPass", "frm8thSecret", "frm4thSecret", "frm10thPass", "frm7thPass"}))
        Assert.That(Board(), [Is].EqualTo(strBefore))
    End Sub
End Class

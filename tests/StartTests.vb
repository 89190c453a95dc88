''' <summary>
''' Checks the start-up state, loading under the Create and Play options, clearing, and the verdicts
''' of Check Solution on typed boards.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    ''' <summary>
    ''' Within each band every row is the one above shifted left by three, and each band's first row
    ''' is the previous band's first row shifted by one, giving a valid completed grid.
    ''' </summary>
    Private Const Solution As String = "123456789456789123789123456234567891567891234891234567345678912678912345912345678"

    <Test> Public Sub ProgramStartsWithNoticeThenEmptyGrid()
        ' At start the notice is the only dialog the harness has recorded.
        Assert.That(Dialogs, Has.Count.EqualTo(1))
        StringAssert.StartsWith("frmFeatureOff", Dialogs(0))
        Assert.That(frm.Visible)
        Assert.That(Board(), [Is].EqualTo(String.Join(" ", Enumerable.Repeat(".", 81))))
    End Sub

    <Test> Public Sub LoadButtonShowsGivensUnlessCreateIsSelected()
        ' With Create selected the load button shows only the notice and leaves the grid empty;
        ' Play loads the givens.
        frm.radCreate.Checked = True
        frm.btnHard.PerformClick()
        StringAssert.StartsWith("frmFeatureOff", Dialogs.Last())
        Assert.That(Board(), [Is].EqualTo(String.Join(" ", Enumerable.Repeat(".", 81))))
        frm.radPlay.Checked = True
        frm.btnHard.PerformClick()
        Assert.That(Board().Replace(" ", ""), [Is].EqualTo("1.......7.572.618..9.....2...6.2.5.....1.3.....3.7.4...7.....4..216.487.8.......1"))
    End Sub

    <Test> Public Sub CheckSolutionJudgesTypedDigits()
        Type(Solution)
        frm.btnCheckSolution.PerformClick()
        StringAssert.Contains("The Puzzle Solution is Correct !!!", frm.txtMessage.Text)
        Cell(4, 4).Text = "1"
        frm.btnCheckSolution.PerformClick()
        StringAssert.Contains("Sorry, the Puzzle Solution is Wrong !!!", frm.txtMessage.Text)
        Assert.That(Cell(4, 4).BackColor, [Is].EqualTo(Color.Red))
        Assert.That(Cell(0, 0).BackColor, [Is].Not.EqualTo(Color.Red))
        ' Index 40 is row 4, column 4, restoring the digit that 1 replaced.
        Cell(4, 4).Text = Solution(40)
        frm.btnCheckSolution.PerformClick()
        StringAssert.Contains("The Puzzle Solution is Correct !!!", frm.txtMessage.Text)
        frm.btnSavePuzzle.PerformClick()
        ' Read from the temporary directory; after the correct check no saved line may be just R.
        Assert.That(File.ReadAllLines("SavePuzzle.txt"), Has.No.Member("R"))
        Type(New String("5"c, 81))  'every row, column and box totals 45
        ' All 5s gives equal sums everywhere, so this shows the check looks beyond totals.
        frm.btnCheckSolution.PerformClick()
        StringAssert.Contains("Sorry, the Puzzle Solution is Wrong !!!", frm.txtMessage.Text)
    End Sub

    <Test> Public Sub ClearPuzzleEmptiesEveryCell()
        frm.btnHard.PerformClick()
        ' The third pass leaves coloured candidate cells, so the clear must reset text and colour
        ' alike.
        frm.btnThirdPass.PerformClick()
        frm.btnClearPuzzle.PerformClick()
        Assert.That(Board(), [Is].EqualTo(String.Join(" ", Enumerable.Repeat(".", 81))))
        Assert.That(Enumerable.Range(0, 81).All(Function(i) Cell(i \ 9, i Mod 9).BackColor = Color.White))
    End Sub
End Class

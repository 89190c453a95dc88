''' <summary>
''' Exercises the form's file, print and window buttons through the ProgramTest harness, which
''' starts a fresh frmSudoku in a new random temporary directory before each test, so files written
''' by one test are not seen by another. Tests read the grid with Board and Colours, and read
''' dialogs from the Dialogs list that the harness timer fills, whose last entry is the most recent
''' modal window. Some tests reach members by reflection: the protected OnClick of a text box and
''' the shared Main entry point.
''' </summary>
Public Class ScreenTests
    Inherits ProgramTest

    ''' <summary>
    ''' Reads backgrounds in the same row-major order as Board: index i is row i \ 9, column i Mod
    ''' 9, so index 10 is row 1, column 1.
    ''' </summary>
    Private Function Colours() As Color()
        Return Enumerable.Range(0, 81).Select(Function(i) Cell(i \ 9, i Mod 9).BackColor).ToArray()
    End Function

    <Test> Public Sub SaveScreenThenRetrieveScreenRestoresNumbersAndColours()
        frm.btnLoadPuzzle.PerformClick()
        Dim strGivens = Board()
        frm.btnSavePuzzle.PerformClick()
        ' Filling every empty cell with 5 makes the board differ from the saved givens, so the
        ' equality below shows that Retrieve Screen restored them.
        Type(strGivens.Replace(".", "5"))
        frm.btnRetrieveScreen.PerformClick()
        Assert.That(Board(), [Is].EqualTo(strGivens))
        ' The first and third passes paint yellow and aquamarine cells, giving the next save a mix
        ' of colours to round-trip.
        frm.btnFirstPass.PerformClick()
        frm.btnThirdPass.PerformClick()
        Dim strBoard = Board(), objColours = Colours()
        Assert.That(objColours, Does.Contain(Color.Yellow).And.Contain(Color.Aquamarine))
        frm.btnSavePuzzle.PerformClick()
        frm.btnClearPuzzle.PerformClick()
        ' After the clear, retrieval must bring back both the digits and each cell's background
        ' exactly.
        frm.btnRetrieveScreen.PerformClick()
        Assert.That(Board(), [Is].EqualTo(strBoard))
        Assert.That(Colours(), [Is].EqualTo(objColours))
    End Sub

    <Test> Public Sub RetrieveScreenWithoutSavedScreenSaysSo()
        ' The temporary directory is new, so no screen has been saved yet.
        frm.btnRetrieveScreen.PerformClick()
        StringAssert.Contains("File was not saved or is corrupted", Dialogs.Last())
    End Sub

    <Test> Public Sub SaveNewPuzzleIsListedAndRetrieved()
        frm.btnHard.PerformClick()
        Dim strBoard = Board()
        ' Focus moves into the name box and then to Save, as a user's typing and tabbing would,
        ' before the name is used.
        frm.txtNewPuzzle.Focus()
        frm.txtNewPuzzle.Text = "Mine"
        frm.btnSave.Focus()
        ' No file named Mine exists yet, so retrieving it reports that it can't be found.
        frm.btnRetrievePuzzle.PerformClick()
        StringAssert.Contains("Puzzle can't be found", Dialogs.Last())
        frm.btnSave.PerformClick()
        ' The name becomes the file name with .txt added, in the current temporary directory.
        Assert.That(File.Exists("Mine.txt"))
        frm.btnClearPuzzle.PerformClick()
        Type(New String("5"c, 81))
        frm.cboPuzzleNames.DroppedDown = True
        ' The combo items are FileInfo objects; the index of Mine.txt is selected, so IndexOf
        ' returning -1 would mean the saved puzzle was not listed.
        frm.cboPuzzleNames.SelectedIndex = frm.cboPuzzleNames.Items.Cast(Of FileInfo).Select(Function(f) f.Name).ToList().IndexOf("Mine.txt")
        frm.btnRetrievePuzzle.PerformClick()
        Assert.That(Board(), [Is].EqualTo(strBoard))
    End Sub

    <Test> Public Sub SaveNewPuzzleWithoutNameWarnsAndWritesNothing()
        frm.btnHard.PerformClick()
        frm.btnSave.PerformClick()
        StringAssert.Contains("Enter a puzzle name", Dialogs.Last())
        Assert.That(Directory.GetFiles(".", "*.txt"), [Is].Empty)
    End Sub

    <Test> Public Sub PrintPuzzleSendsOnePageToThePrinter()
        'the printer stand-in (stubs/printer.sh) writes each page as a PDF file in ~/PDF
        Dim objPdf As New DirectoryInfo(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF"))
        ' The window starts one second back so a file stamped in the same second still counts, and
        ' ends after 30 seconds to bound the wait.
        Dim datStart = Now.AddSeconds(-1), datEnd = Now.AddSeconds(30)
        frm.btnHard.PerformClick()
        frm.btnPrint.PerformClick()
        Assert.That(frm.txtMessage.Text, Does.Not.Contain("failed"))
        Do Until Now > datEnd OrElse (objPdf.Exists AndAlso objPdf.GetFiles().Any(Function(f) f.LastWriteTime > datStart))
            Threading.Thread.Sleep(250)
            objPdf.Refresh()
        Loop
        ' The extra half second lets the file finish being written; Single fails unless exactly
        ' one new PDF appeared.
        Threading.Thread.Sleep(500)
        StringAssert.Contains("/Count 1", File.ReadAllText(objPdf.GetFiles().Single(Function(f) f.LastWriteTime > datStart).FullName))
    End Sub

    <Test> Public Sub LetterBoxShowsNoticeAndLeavesTheGrid()
        frm.btnHard.PerformClick()
        Dim strBoard = Board()
        Dialogs.Clear()
        ' OnClick is protected on Control, so reflection raises txtLetter's Click; Dialogs was
        ' just cleared so Single sees only what this click opens.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.txtLetter, {EventArgs.Empty})
        StringAssert.StartsWith("frmFeatureOff", Dialogs.Single())
        Assert.That(Board(), [Is].EqualTo(strBoard))
    End Sub

    <Test> Public Sub ExitTrainerEndsTheProgram()
        Dim tmrExit As New Timer With {.Interval = 200}
        ' Main creates its own frmSudoku; the tick finds the visible one that is not the test's
        ' frm and clicks its Exit, and the null-conditional makes earlier ticks do nothing.
        AddHandler tmrExit.Tick, Sub() Application.OpenForms.OfType(Of frmSudoku).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)?.btnExit.PerformClick()
        tmrExit.Start()
        GetType(frmSudoku).GetMethod("Main", Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(Nothing, Nothing)
        tmrExit.Stop()
        ' The call above returns only when Main does, so this checks that no second window is left
        ' open.
        Assert.That(Application.OpenForms.OfType(Of frmSudoku).Where(Function(f) f IsNot frm), [Is].Empty)
    End Sub

    <Test> Public Sub TrialOverScreenShowsPictureAndReturnCloses()
        Dim frmTrial As New frmTrialOver()
        frmTrial.Show()
        Assert.That(frmTrial.PictureBox1.Image, [Is].Not.Null)
        ' A form opened with Show is disposed when closed, so IsDisposed shows Button1 closed it.
        frmTrial.Button1.PerformClick()
        Assert.That(frmTrial.IsDisposed)
    End Sub
End Class

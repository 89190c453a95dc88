' Fills the 9x9 Sudoku grid held in intJ and shown on the form. It does this either from fixed
' clue sets or by shuffling the current grid and emptying random cells. Every path goes through
' shared form fields: a value is staged in intTestNumbers, a colour in objNewColor and
' strColorCode, and UpdateScreen then draws a cell numbered 1 to 81, counted across each row in
' turn. The fixed puzzles pass each clue to CellInputs with its box entry (intA to intI) and its
' grid entry before drawing it. The load buttons and the letter box show FeatureOffForm when the
' create option is selected or the letter text changes.
Imports System.Drawing.Color

Partial Public Class frmSudoku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the current intJ grid into a new puzzle in four steps: three random digit-pair swaps,
    ''' one row swap inside each band of three rows, one column swap inside each stack of three
    ''' columns, and then intNumBlanks cells are emptied. If the starting grid is a solved Sudoku,
    ''' each of these swaps keeps rows, columns and 3x3 boxes free of repeats.
    ''' </summary>
    Private Sub CreatePuzzle(ByVal intNumBlanks)
        Dim intBlankCol, intBlankRow As Integer
        Randomize()
        ' Holds one row or one column while two of them are exchanged, with indices 0 to 8.
        Dim intTempArray(8) As Integer
        ' intCntrnd counts digit-swap passes, so the Do loop ends after the third pass.
        intCntrnd = 0
        Do
            intCntrnd += 1
            intCellLocation = 0
            ' Next(1, 10) excludes its upper bound, so both digits fall in 1 to 9.
            intRandom1 = rnd.Next(1, 10)
            intRandom2 = rnd.Next(1, 10)
            ' A single redraw lowers the chance of a matching pair. If the two digits match again,
            ' each matching cell is drawn with its own digit and the pass changes nothing.
            If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(1, 10)
            For intRow = 0 To 8
                For intCol = 0 To 8
                    intCellLocation += 1
                    ' A cell holding either chosen digit is drawn with the other one. For example,
                    ' with 3 and 7, a 3 is shown as 7 and a 7 as 3. Cells holding neither digit
                    ' are not redrawn in this pass.
                    If intRandom1 = intJ(intRow, intCol) Then
                        intNumberMatch = 1
                        intTestNumbers = intRandom2
                    ElseIf intRandom2 = intJ(intRow, intCol) Then
                        intNumberMatch = 1
                        intTestNumbers = intRandom1
                    End If
                    ' The flag is cleared right after use, so the next cell is drawn only if it
                    ' matches too. This relies on intNumberMatch being 0 when the method starts.
                    If intNumberMatch = 1 Then
                        intNumberMatch = 0
                        objNewColor = White
                        strColorCode = "W"
                        UpdateScreen(intCellLocation)
                    End If

                Next
            Next
        Loop Until intCntrnd = 3
        ' Rows 0 to 2 form the top band. Swapping two of them moves digits only between rows of
        ' the same three boxes, so no box gains or loses a digit. An equal second draw swaps a row
        ' with itself and leaves it unchanged.
        intRandom1 = rnd.Next(0, 3)
        intRandom2 = rnd.Next(0, 3)
        If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(0, 3)
        For intCol = 0 To 8
            ' Row intRandom1 is saved before it is overwritten by row intRandom2, and the saved
            ' values are then copied into row intRandom2.
            intTempArray(intCol) = intJ(intRandom1, intCol)
            intJ(intRandom1, intCol) = intJ(intRandom2, intCol)
            intJ(intRandom2, intCol) = intTempArray(intCol)
        Next
        ' Same swap for the middle band, rows 3 to 5.
        intRandom1 = rnd.Next(3, 6)
        intRandom2 = rnd.Next(3, 6)
        If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(3, 6)
        For intCol = 0 To 8
            intTempArray(intCol) = intJ(intRandom1, intCol)
            intJ(intRandom1, intCol) = intJ(intRandom2, intCol)
            intJ(intRandom2, intCol) = intTempArray(intCol)
        Next
        ' Same swap for the bottom band, rows 6 to 8.
        intRandom1 = rnd.Next(6, 9)
        intRandom2 = rnd.Next(6, 9)
        If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(6, 9)
        For intCol = 0 To 8
            intTempArray(intCol) = intJ(intRandom1, intCol)
            intJ(intRandom1, intCol) = intJ(intRandom2, intCol)
            intJ(intRandom2, intCol) = intTempArray(intCol)
        Next

        ' Redraws all 81 cells from intJ after the row swaps, so the screen matches the shuffled
        ' grid.
        intCellLocation = 0
        For intRow = 0 To 8
            For intCol = 0 To 8
                ' The cell number has to advance in step with both loops, because UpdateScreen
                ' receives only the number and not the row and column.
                intCellLocation += 1
                intTestNumbers = intJ(intRow, intCol)
                objNewColor = White
                strColorCode = "W"
                UpdateScreen(intCellLocation)
            Next
        Next

        ' The column swaps mirror the row swaps: one pair inside each stack (columns 0 to 2, 3 to
        ' 5 and 6 to 8), with intTempArray indexed by row.
        intRandom1 = rnd.Next(0, 3)
        intRandom2 = rnd.Next(0, 3)
        If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(0, 3)
        For intRow = 0 To 8
            intTempArray(intRow) = intJ(intRow, intRandom1)
            intJ(intRow, intRandom1) = intJ(intRow, intRandom2)
            intJ(intRow, intRandom2) = intTempArray(intRow)
        Next
        intRandom1 = rnd.Next(3, 6)
        intRandom2 = rnd.Next(3, 6)
        If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(3, 6)
        For intRow = 0 To 8
            intTempArray(intRow) = intJ(intRow, intRandom1)
            intJ(intRow, intRandom1) = intJ(intRow, intRandom2)
            intJ(intRow, intRandom2) = intTempArray(intRow)
        Next
        intRandom1 = rnd.Next(6, 9)
        intRandom2 = rnd.Next(6, 9)
        If intRandom1 = intRandom2 Then intRandom2 = rnd.Next(6, 9)
        For intRow = 0 To 8
            intTempArray(intRow) = intJ(intRow, intRandom1)
            intJ(intRow, intRandom1) = intJ(intRow, intRandom2)
            intJ(intRow, intRandom2) = intTempArray(intRow)
        Next

        ' Second full redraw, so the screen shows the grid after the column swaps.
        intCellLocation = 0
        For intRow = 0 To 8
            For intCol = 0 To 8
                intCellLocation += 1
                intTestNumbers = intJ(intRow, intCol)
                objNewColor = White
                strColorCode = "W"
                UpdateScreen(intCellLocation)
            Next
        Next

        ' intCnt is a shared form field that counts the cells emptied so far. An intNumBlanks of 0
        ' empties nothing.
        intCnt = 0
        Do Until intCnt = intNumBlanks
            ' Draws positions until one whose intJ value is not 0.
            Do
                intBlankCol = rnd.Next(0, 9)
                intBlankRow = rnd.Next(0, 9)
            Loop While intJ(intBlankRow, intBlankCol) = 0
            ' Converts the zero-based row and column to the 1-to-81 cell number. For example, row
            ' 2 and column 4 give 2 * 9 + 5 = 23, the same number the load buttons use for intJ(2,
            ' 4).
            intCellLocation = intBlankRow * 9 + (intBlankCol + 1)
            objNewColor = White
            strColorCode = "W"
            ' Zero is staged as the cell's value for UpdateScreen, and the cell's text is then
            ' cleared through UpdateCellProperties.
            intTestNumbers = 0
            UpdateScreen(intCellLocation)
            UpdateCellProperties(intCellLocation, "Text", "")
            intCnt += 1
        Loop
    End Sub

    Private Sub BlankScreen()
        txtA0.Text = ""
        txtA1.Text = ""
        txtA2.Text = ""
        txtA3.Text = ""
        txtA4.Text = ""
        txtA5.Text = ""
        txtA6.Text = ""
        txtA7.Text = ""
        txtA8.Text = ""
        txtB0.Text = ""
        txtB1.Text = ""
        txtB2.Text = ""
        txtB3.Text = ""
        txtB4.Text = ""
        txtB5.Text = ""
        txtB6.Text = ""
        txtB7.Text = ""
        txtB8.Text = ""
        txtC0.Text = ""
        txtC1.Text = ""
        txtC2.Text = ""
        txtC3.Text = ""
        txtC4.Text = ""
        txtC5.Text = ""
        txtC6.Text = ""
        txtC7.Text = ""
        txtC8.Text = ""
        txtD0.Text = ""
        txtD1.Text = ""
        txtD2.Text = ""
        txtD3.Text = ""
        txtD4.Text = ""
        txtD5.Text = ""
        txtD6.Text = ""
        txtD7.Text = ""
        txtD8.Text = ""
        txtE0.Text = ""
        txtE1.Text = ""
        txtE2.Text = ""
        txtE3.Text = ""
        txtE4.Text = ""
        txtE5.Text = ""
        txtE6.Text = ""
        txtE7.Text = ""
        txtE8.Text = ""
        txtF0.Text = ""
        txtF1.Text = ""
        txtF2.Text = ""
        txtF3.Text = ""
        txtF4.Text = ""
        txtF5.Text = ""
        txtF6.Text = ""
        txtF7.Text = ""
        txtF8.Text = ""
        txtG0.Text = ""
        txtG1.Text = ""
        txtG2.Text = ""
        txtG3.Text = ""
        txtG4.Text = ""
        txtG5.Text = ""
        txtG6.Text = ""
        txtG7.Text = ""
        txtG8.Text = ""
        txtH0.Text = ""
        txtH1.Text = ""
        txtH2.Text = ""
        txtH3.Text = ""
        txtH4.Text = ""
        txtH5.Text = ""
        txtH6.Text = ""
        txtH7.Text = ""
        txtH8.Text = ""
        txtI0.Text = ""
        txtI1.Text = ""
        txtI2.Text = ""
        txtI3.Text = ""
        txtI4.Text = ""
        txtI5.Text = ""
        txtI6.Text = ""
        txtI7.Text = ""
        txtI8.Text = ""

    End Sub
#Region "Create Puzzles"


    ''' <summary>
    ''' Loads one fixed set of clues. When radCreate is checked, the FeatureOffForm dialog is shown
    ''' modally instead and nothing is loaded. Only the listed cells are written, so any other cell
    ''' keeps whatever it showed before.
    ''' </summary>
    Private Sub btnLoadPuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadPuzzle.Click
        If radCreate.Checked Then
            FeatureOffForm.ShowDialog()
            Exit Sub
        End If
        ' The colour and code are set once and are shared by every UpdateScreen call below.
        objNewColor = White
        strColorCode = "W"
        CellInputs("1", intA(1), intJ(0, 1))
        UpdateScreen(2)
        CellInputs("8", intA(5), intJ(1, 2))
        UpdateScreen(12)
        CellInputs("9", intA(8), intJ(2, 2))
        UpdateScreen(21)
        CellInputs("7", intB(0), intJ(0, 3))
        UpdateScreen(4)
        CellInputs("9", intB(1), intJ(0, 4))
        UpdateScreen(5)
        CellInputs("5", intB(2), intJ(0, 5))
        UpdateScreen(6)
        CellInputs("6", intB(5), intJ(1, 5))
        UpdateScreen(15)
        CellInputs("3", intB(6), intJ(2, 3))
        UpdateScreen(22)
        CellInputs("4", intB(7), intJ(2, 4))
        UpdateScreen(23)
        CellInputs("4", intC(0), intJ(0, 6))
        UpdateScreen(7)
        CellInputs("7", intC(4), intJ(1, 7))
        UpdateScreen(17)
        CellInputs("3", intC(5), intJ(1, 8))
        UpdateScreen(18)
        CellInputs("8", intD(0), intJ(3, 0))
        UpdateScreen(28)
        CellInputs("1", intD(3), intJ(4, 0))
        UpdateScreen(37)
        CellInputs("9", intD(7), intJ(5, 1))
        UpdateScreen(47)
        CellInputs("2", intD(6), intJ(5, 0))
        UpdateScreen(46)
        CellInputs("1", intE(0), intJ(3, 3))
        UpdateScreen(31)
        CellInputs("3", intE(4), intJ(4, 4))
        UpdateScreen(41)
        CellInputs("7", intE(8), intJ(5, 5))
        UpdateScreen(51)
        CellInputs("9", intF(2), intJ(3, 8))
        UpdateScreen(36)
        CellInputs("2", intF(4), intJ(4, 7))
        UpdateScreen(44)
        CellInputs("6", intF(5), intJ(4, 8))
        UpdateScreen(45)
        CellInputs("5", intF(8), intJ(5, 8))
        UpdateScreen(54)
        CellInputs("6", intG(3), intJ(7, 0))
        UpdateScreen(64)
        CellInputs("3", intG(4), intJ(7, 1))
        UpdateScreen(65)
        CellInputs("7", intG(8), intJ(8, 2))
        UpdateScreen(75)
        CellInputs("8", intH(1), intJ(6, 4))
        UpdateScreen(59)
        CellInputs("4", intH(2), intJ(6, 5))
        UpdateScreen(60)
        CellInputs("5", intH(3), intJ(7, 3))
        UpdateScreen(67)
        CellInputs("9", intH(6), intJ(8, 3))
        UpdateScreen(76)
        CellInputs("2", intH(7), intJ(8, 4))
        UpdateScreen(77)
        CellInputs("3", intH(8), intJ(8, 5))
        UpdateScreen(78)
        CellInputs("5", intI(0), intJ(6, 6))
        UpdateScreen(61)
        CellInputs("8", intI(3), intJ(7, 6))
        UpdateScreen(70)
        CellInputs("1", intI(7), intJ(8, 7))
        UpdateScreen(80)

    End Sub

    ''' <summary>
    ''' Easy clue set, loaded with the same radCreate check, colour setup and clue-then-draw pattern
    ''' as btnLoadPuzzle_Click.
    ''' </summary>
    Private Sub btnLoadEasyPuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadEasyPuzzle.Click
        If radCreate.Checked Then
            FeatureOffForm.ShowDialog()
            Exit Sub
        End If
        objNewColor = White
        strColorCode = "W"
        CellInputs("8", intA(0), intJ(0, 0))
        UpdateScreen(1)
        CellInputs("7", intA(2), intJ(0, 2))
        UpdateScreen(3)
        CellInputs("5", intA(4), intJ(1, 1))
        UpdateScreen(11)
        CellInputs("5", intB(2), intJ(0, 5))
        UpdateScreen(6)
        CellInputs("6", intB(3), intJ(1, 3))
        UpdateScreen(13)
        CellInputs("3", intB(5), intJ(1, 5))
        UpdateScreen(15)
        CellInputs("8", intB(6), intJ(2, 3))
        UpdateScreen(22)
        CellInputs("4", intB(7), intJ(2, 4))
        UpdateScreen(23)
        CellInputs("9", intC(3), intJ(1, 6))
        UpdateScreen(16)
        CellInputs("7", intC(8), intJ(2, 8))
        UpdateScreen(27)
        CellInputs("1", intD(1), intJ(3, 1))
        UpdateScreen(29)
        CellInputs("4", intD(4), intJ(4, 1))
        UpdateScreen(38)
        CellInputs("9", intD(7), intJ(5, 1))
        UpdateScreen(47)
        CellInputs("5", intE(3), intJ(4, 3))
        UpdateScreen(40)
        CellInputs("7", intE(5), intJ(4, 5))
        UpdateScreen(42)
        CellInputs("3", intF(1), intJ(3, 7))
        UpdateScreen(35)
        CellInputs("6", intF(3), intJ(4, 6))
        UpdateScreen(43)
        CellInputs("5", intF(7), intJ(5, 7))
        UpdateScreen(53)
        CellInputs("5", intG(0), intJ(6, 0))
        UpdateScreen(55)
        CellInputs("7", intG(4), intJ(7, 1))
        UpdateScreen(65)
        CellInputs("3", intG(5), intJ(7, 2))
        UpdateScreen(66)
        CellInputs("1", intH(1), intJ(6, 4))
        UpdateScreen(59)
        CellInputs("4", intH(2), intJ(6, 5))
        UpdateScreen(60)
        CellInputs("2", intH(3), intJ(7, 3))
        UpdateScreen(67)
        CellInputs("8", intH(5), intJ(7, 5))
        UpdateScreen(69)
        CellInputs("3", intH(6), intJ(8, 3))
        UpdateScreen(76)
        CellInputs("4", intI(3), intJ(7, 6))
        UpdateScreen(70)
        CellInputs("2", intI(6), intJ(8, 6))
        UpdateScreen(79)
        CellInputs("9", intI(8), intJ(8, 8))
        UpdateScreen(81)

    End Sub

    ''' <summary>
    ''' Moderate clue set, loaded the same way as the other clue sets.
    ''' </summary>
    Private Sub btnLoadModeratePuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModeratePuzzle.Click
        If radCreate.Checked Then
            FeatureOffForm.ShowDialog()
            Exit Sub
        End If
        objNewColor = White
        strColorCode = "W"
        CellInputs("5", intA(1), intJ(0, 1))
        UpdateScreen(2)
        CellInputs("1", intA(5), intJ(1, 2))
        UpdateScreen(12)
        CellInputs("6", intA(8), intJ(2, 2))
        UpdateScreen(21)
        CellInputs("3", intB(0), intJ(0, 3))
        UpdateScreen(4)
        CellInputs("6", intB(2), intJ(0, 5))
        UpdateScreen(6)
        CellInputs("9", intB(6), intJ(2, 3))
        UpdateScreen(22)
        CellInputs("2", intB(8), intJ(2, 5))
        UpdateScreen(24)
        CellInputs("8", intC(1), intJ(0, 7))
        UpdateScreen(8)
        CellInputs("2", intC(3), intJ(1, 6))
        UpdateScreen(16)
        CellInputs("4", intC(6), intJ(2, 6))
        UpdateScreen(25)
        CellInputs("6", intD(1), intJ(3, 1))
        UpdateScreen(29)
        CellInputs("7", intD(7), intJ(5, 1))
        UpdateScreen(47)
        CellInputs("4", intE(0), intJ(3, 3))
        UpdateScreen(31)
        CellInputs("8", intE(2), intJ(3, 5))
        UpdateScreen(33)
        CellInputs("6", intE(6), intJ(5, 3))
        UpdateScreen(49)
        CellInputs("3", intE(8), intJ(5, 5))
        UpdateScreen(51)
        CellInputs("7", intF(1), intJ(3, 7))
        UpdateScreen(35)
        CellInputs("2", intF(7), intJ(5, 7))
        UpdateScreen(53)
        CellInputs("2", intG(2), intJ(6, 2))
        UpdateScreen(57)
        CellInputs("5", intG(5), intJ(7, 2))
        UpdateScreen(66)
        CellInputs("1", intG(7), intJ(8, 1))
        UpdateScreen(74)
        CellInputs("1", intH(0), intJ(6, 3))
        UpdateScreen(58)
        CellInputs("9", intH(2), intJ(6, 5))
        UpdateScreen(60)
        CellInputs("5", intH(6), intJ(8, 3))
        UpdateScreen(76)
        CellInputs("7", intH(8), intJ(8, 5))
        UpdateScreen(78)
        CellInputs("7", intI(0), intJ(6, 6))
        UpdateScreen(61)
        CellInputs("6", intI(3), intJ(7, 6))
        UpdateScreen(70)
        CellInputs("4", intI(7), intJ(8, 7))
        UpdateScreen(80)

    End Sub

    ''' <summary>
    ''' Hard clue set, loaded the same way as the other clue sets.
    ''' </summary>
    Private Sub btnHard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHard.Click
        If radCreate.Checked Then
            FeatureOffForm.ShowDialog()
            Exit Sub
        End If
        objNewColor = White
        strColorCode = "W"
        CellInputs("1", intA(0), intJ(0, 0))
        UpdateScreen(1)
        CellInputs("5", intA(4), intJ(1, 1))
        UpdateScreen(11)
        CellInputs("7", intA(5), intJ(1, 2))
        UpdateScreen(12)
        CellInputs("9", intA(7), intJ(2, 1))
        UpdateScreen(20)
        CellInputs("2", intB(3), intJ(1, 3))
        UpdateScreen(13)
        CellInputs("6", intB(5), intJ(1, 5))
        UpdateScreen(15)
        CellInputs("7", intC(2), intJ(0, 8))
        UpdateScreen(9)
        CellInputs("1", intC(3), intJ(1, 6))
        UpdateScreen(16)
        CellInputs("8", intC(4), intJ(1, 7))
        UpdateScreen(17)
        CellInputs("2", intC(7), intJ(2, 7))
        UpdateScreen(26)
        CellInputs("6", intD(2), intJ(3, 2))
        UpdateScreen(30)
        CellInputs("3", intD(8), intJ(5, 2))
        UpdateScreen(48)
        CellInputs("2", intE(1), intJ(3, 4))
        UpdateScreen(32)
        CellInputs("1", intE(3), intJ(4, 3))
        UpdateScreen(40)
        CellInputs("3", intE(5), intJ(4, 5))
        UpdateScreen(42)
        CellInputs("7", intE(7), intJ(5, 4))
        UpdateScreen(50)
        CellInputs("5", intF(0), intJ(3, 6))
        UpdateScreen(34)
        CellInputs("4", intF(6), intJ(5, 6))
        UpdateScreen(52)
        CellInputs("7", intG(1), intJ(6, 1))
        UpdateScreen(56)
        CellInputs("2", intG(4), intJ(7, 1))
        UpdateScreen(65)
        CellInputs("1", intG(5), intJ(7, 2))
        UpdateScreen(66)
        ' Box G covers rows 6 to 8 and columns 0 to 2, so position 6 is its third row, first
        ' column. That is intJ(8, 0) and cell 8 * 9 + 1 = 73.
        CellInputs("8", intG(6), intJ(8, 0))
        UpdateScreen(73)
        CellInputs("6", intH(3), intJ(7, 3))
        UpdateScreen(67)
        CellInputs("4", intH(5), intJ(7, 5))
        UpdateScreen(69)
        CellInputs("4", intI(1), intJ(6, 7))
        UpdateScreen(62)
        CellInputs("8", intI(3), intJ(7, 6))
        UpdateScreen(70)
        CellInputs("7", intI(4), intJ(7, 7))
        UpdateScreen(71)
        CellInputs("1", intI(8), intJ(8, 8))
        UpdateScreen(81)

    End Sub

#End Region

    ''' <summary>
    ''' Copies pairs from a two-row array into intLetter for indices 0 through intDataAmt inclusive.
    ''' intDataAmt is therefore the last index rather than a count: 4 copies five pairs, and both
    ''' arrays need at least intDataAmt + 1 columns. The loop counter is the shared intCnt field,
    ''' which is left at intDataAmt + 1 afterwards.
    ''' </summary>
    Private Sub LoadArray(ByVal IncomingArray(,) As Integer, ByVal intDataAmt As Integer)
        For intCnt = 0 To intDataAmt
            intLetter(0, intCnt) = IncomingArray(0, intCnt)
            intLetter(1, intCnt) = IncomingArray(1, intCnt)
        Next
    End Sub

    ''' <summary>
    ''' Writes a complete grid of all 81 digits, box by box from A to I. Each digit is paired with
    ''' its grid entry and drawn at its cell number, so no cell is left empty.
    ''' </summary>
    Private Sub CreateVeryEasy()
        objNewColor = White
        strColorCode = "W"
        Call CellInputs("5", intA(0), intJ(0, 0))
        Call UpdateScreen(1)
        Call CellInputs("7", intA(1), intJ(0, 1))
        Call UpdateScreen(2)
        Call CellInputs("4", intA(2), intJ(0, 2))
        Call UpdateScreen(3)
        Call CellInputs("3", intA(3), intJ(1, 0))
        Call UpdateScreen(10)
        Call CellInputs("6", intA(4), intJ(1, 1))
        Call UpdateScreen(11)
        Call CellInputs("8", intA(5), intJ(1, 2))
        Call UpdateScreen(12)
        Call CellInputs("2", intA(6), intJ(2, 0))
        Call UpdateScreen(19)
        Call CellInputs("9", intA(7), intJ(2, 1))
        Call UpdateScreen(20)
        Call CellInputs("1", intA(8), intJ(2, 2))
        Call UpdateScreen(21)
        Call CellInputs("3", intB(0), intJ(0, 3))
        Call UpdateScreen(4)
        Call CellInputs("1", intB(1), intJ(0, 4))
        Call UpdateScreen(5)
        Call CellInputs("9", intB(2), intJ(0, 5))
        Call UpdateScreen(6)
        Call CellInputs("5", intB(3), intJ(1, 3))
        Call UpdateScreen(13)
        Call CellInputs("2", intB(4), intJ(1, 4))
        Call UpdateScreen(14)
        Call CellInputs("7", intB(5), intJ(1, 5))
        Call UpdateScreen(15)
        Call CellInputs("8", intB(6), intJ(2, 3))
        Call UpdateScreen(22)
        Call CellInputs("6", intB(7), intJ(2, 4))
        Call UpdateScreen(23)
        Call CellInputs("4", intB(8), intJ(2, 5))
        Call UpdateScreen(24)
        Call CellInputs("8", intC(0), intJ(0, 6))
        Call UpdateScreen(7)
        Call CellInputs("2", intC(1), intJ(0, 7))
        Call UpdateScreen(8)
        Call CellInputs("6", intC(2), intJ(0, 8))
        Call UpdateScreen(9)
        Call CellInputs("4", intC(3), intJ(1, 6))
        Call UpdateScreen(16)
        Call CellInputs("9", intC(4), intJ(1, 7))
        Call UpdateScreen(17)
        Call CellInputs("1", intC(5), intJ(1, 8))
        Call UpdateScreen(18)
        Call CellInputs("7", intC(6), intJ(2, 6))
        Call UpdateScreen(25)
        Call CellInputs("5", intC(7), intJ(2, 7))
        Call UpdateScreen(26)
        Call CellInputs("3", intC(8), intJ(2, 8))
        Call UpdateScreen(27)
        Call CellInputs("1", intD(0), intJ(3, 0))
        Call UpdateScreen(28)
        Call CellInputs("8", intD(1), intJ(3, 1))
        Call UpdateScreen(29)
        Call CellInputs("7", intD(2), intJ(3, 2))
        Call UpdateScreen(30)
        Call CellInputs("4", intD(3), intJ(4, 0))
        Call UpdateScreen(37)
        Call CellInputs("5", intD(4), intJ(4, 1))
        Call UpdateScreen(38)
        Call CellInputs("6", intD(5), intJ(4, 2))
        Call UpdateScreen(39)
        Call CellInputs("9", intD(6), intJ(5, 0))
        Call UpdateScreen(46)
        Call CellInputs("2", intD(7), intJ(5, 1))
        Call UpdateScreen(47)
        Call CellInputs("3", intD(8), intJ(5, 2))
        Call UpdateScreen(48)
        Call CellInputs("4", intE(0), intJ(3, 3))
        Call UpdateScreen(31)
        Call CellInputs("5", intE(1), intJ(3, 4))
        Call UpdateScreen(32)
        Call CellInputs("2", intE(2), intJ(3, 5))
        Call UpdateScreen(33)
        Call CellInputs("1", intE(3), intJ(4, 3))
        Call UpdateScreen(40)
        Call CellInputs("9", intE(4), intJ(4, 4))
        Call UpdateScreen(41)
        Call CellInputs("3", intE(5), intJ(4, 5))
        Call UpdateScreen(42)
        Call CellInputs("6", intE(6), intJ(5, 3))
        Call UpdateScreen(49)
        Call CellInputs("7", intE(7), intJ(5, 4))
        Call UpdateScreen(50)
        Call CellInputs("8", intE(8), intJ(5, 5))
        Call UpdateScreen(51)
        Call CellInputs("3", intF(0), intJ(3, 6))
        Call UpdateScreen(34)
        Call CellInputs("6", intF(1), intJ(3, 7))
        Call UpdateScreen(35)
        Call CellInputs("9", intF(2), intJ(3, 8))
        Call UpdateScreen(36)
        Call CellInputs("2", intF(3), intJ(4, 6))
        Call UpdateScreen(43)
        Call CellInputs("8", intF(4), intJ(4, 7))
        Call UpdateScreen(44)
        Call CellInputs("7", intF(5), intJ(4, 8))
        Call UpdateScreen(45)
        Call CellInputs("1", intF(6), intJ(5, 6))
        Call UpdateScreen(52)
        Call CellInputs("4", intF(7), intJ(5, 7))
        Call UpdateScreen(53)
        Call CellInputs("5", intF(8), intJ(5, 8))
        Call UpdateScreen(54)
        Call CellInputs("7", intG(0), intJ(6, 0))
        Call UpdateScreen(55)
        Call CellInputs("3", intG(1), intJ(6, 1))
        Call UpdateScreen(56)
        Call CellInputs("9", intG(2), intJ(6, 2))
        Call UpdateScreen(57)
        Call CellInputs("6", intG(3), intJ(7, 0))
        Call UpdateScreen(64)
        Call CellInputs("1", intG(4), intJ(7, 1))
        Call UpdateScreen(65)
        Call CellInputs("2", intG(5), intJ(7, 2))
        Call UpdateScreen(66)
        Call CellInputs("8", intG(6), intJ(8, 0))
        Call UpdateScreen(73)
        Call CellInputs("4", intG(7), intJ(8, 1))
        Call UpdateScreen(74)
        Call CellInputs("5", intG(8), intJ(8, 2))
        Call UpdateScreen(75)
        Call CellInputs("2", intH(0), intJ(6, 3))
        Call UpdateScreen(58)
        Call CellInputs("8", intH(1), intJ(6, 4))
        Call UpdateScreen(59)
        Call CellInputs("6", intH(2), intJ(6, 5))
        Call UpdateScreen(60)
        Call CellInputs("7", intH(3), intJ(7, 3))
        Call UpdateScreen(67)
        Call CellInputs("4", intH(4), intJ(7, 4))
        Call UpdateScreen(68)
        Call CellInputs("5", intH(5), intJ(7, 5))
        Call UpdateScreen(69)
        Call CellInputs("9", intH(6), intJ(8, 3))
        Call UpdateScreen(76)
        Call CellInputs("3", intH(7), intJ(8, 4))
        Call UpdateScreen(77)
        Call CellInputs("1", intH(8), intJ(8, 5))
        Call UpdateScreen(78)
        Call CellInputs("5", intI(0), intJ(6, 6))
        Call UpdateScreen(61)
        Call CellInputs("1", intI(1), intJ(6, 7))
        Call UpdateScreen(62)
        Call CellInputs("4", intI(2), intJ(6, 8))
        Call UpdateScreen(63)
        Call CellInputs("9", intI(3), intJ(7, 6))
        Call UpdateScreen(70)
        Call CellInputs("3", intI(4), intJ(7, 7))
        Call UpdateScreen(71)
        Call CellInputs("8", intI(5), intJ(7, 8))
        Call UpdateScreen(72)
        Call CellInputs("6", intI(6), intJ(8, 6))
        Call UpdateScreen(79)
        Call CellInputs("7", intI(7), intJ(8, 7))
        Call UpdateScreen(80)
        Call CellInputs("2", intI(8), intJ(8, 8))
        Call UpdateScreen(81)
    End Sub

    ''' <summary>
    ''' Clicking the letter box empties it. If the box held text, that change raises TextChanged and
    ''' so opens FeatureOffForm.
    ''' </summary>
    Private Sub txtLetter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLetter.Click
        txtLetter.Text = ""
    End Sub

    ''' <summary>
    ''' Any change to the letter box text, including the clear made on click, shows FeatureOffForm
    ''' modally.
    ''' </summary>
    Private Sub txtLetter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLetter.TextChanged
        FeatureOffForm.ShowDialog()
    End Sub


End Class

' Writes one number into one of 81 cells of a 9x9 grid and keeps every copy of that cell in step.
' A cell position from 1 to 81, counted row by row from the top left, selects one text box, one
' slot in one of the block arrays intA through intI, and one row and column slot in the two 9x9
' arrays intJ and objBackColorArray. The value and the colours are not parameters. They are form
' fields (intTestNumbers, objForeColor, objNewColor, strColorCode), and the caller must set them
' before the call. Each branch makes the same six assignments, so afterwards the block array, the
' row and column grid, the recorded colour code and the on-screen box all agree for that cell.
Partial Public Class frmSudoku
    Inherits System.Windows.Forms.Form

#Region "Methods"

#Region "Other Methods"
    Private Sub UpdateScreen(ByVal intCellLocation As Integer)
        ' There is no Case Else. A position of 0, a negative number or anything above 81 matches
        ' no branch, and the method returns without changing any array, text box or colour.
        Select Case intCellLocation
            ' Position 1 is row 0, column 0. It is the top-left cell of the top-left block, so it
            ' maps to slot 0 of intA and to cell (0, 0) of both grid arrays.
            Case 1
                ' Each block array holds nine slots for one 3x3 block, filled left to right and
                ' then top to bottom within that block.
                intA(0) = intTestNumbers
                ' Assigning the number to Text relies on implicit conversion to its string form,
                ' so a value of 7 shows as "7" in the box.
                txtA0.Text = intTestNumbers
                ' Both colours come from form fields. Two calls for different positions therefore
                ' paint both cells the same way unless the caller changes those fields in between.
                txtA0.ForeColor = objForeColor
                ' The visible BackColor comes from objNewColor, while the recorded entry two lines
                ' below comes from strColorCode. Nothing here ties the two together, so the caller
                ' has to keep them consistent.
                txtA0.BackColor = objNewColor
                ' Stores the caller-supplied colour code at the cell's row and column. Other code
                ' can then read a cell's colour state by grid position without touching the text
                ' box.
                objBackColorArray(0, 0) = strColorCode
                ' intJ mirrors the value in plain row and column order, so the same digit can be
                ' reached by block (intA to intI) and by row and column (intJ). The two stores are
                ' written together here, and writing only one of them elsewhere would let them
                ' drift apart.
                intJ(0, 0) = intTestNumbers
            ' Position 2 gives (2 - 1) \ 9 = 0 and (2 - 1) Mod 9 = 1. That is row 0, column 1,
            ' still inside block A at slot 1.
            Case 2
                intA(1) = intTestNumbers
                txtA1.Text = intTestNumbers
                txtA1.ForeColor = objForeColor
                txtA1.BackColor = objNewColor
                objBackColorArray(0, 1) = strColorCode
                intJ(0, 1) = intTestNumbers
            Case 3
                intA(2) = intTestNumbers
                txtA2.Text = intTestNumbers
                txtA2.ForeColor = objForeColor
                txtA2.BackColor = objNewColor
                objBackColorArray(0, 2) = strColorCode
                intJ(0, 2) = intTestNumbers
            ' Position 4 is the first cell of the second block across. Column 3 gives 3 \ 3 = 1,
            ' so block B, and the slot is (0 Mod 3) * 3 + 3 Mod 3 = 0.
            Case 4
                intB(0) = intTestNumbers
                txtB0.Text = intTestNumbers
                txtB0.ForeColor = objForeColor
                txtB0.BackColor = objNewColor
                objBackColorArray(0, 3) = strColorCode
                intJ(0, 3) = intTestNumbers
            Case 5
                intB(1) = intTestNumbers
                txtB1.Text = intTestNumbers
                txtB1.ForeColor = objForeColor
                txtB1.BackColor = objNewColor
                objBackColorArray(0, 4) = strColorCode
                intJ(0, 4) = intTestNumbers
            Case 6
                intB(2) = intTestNumbers
                txtB2.Text = intTestNumbers
                txtB2.ForeColor = objForeColor
                txtB2.BackColor = objNewColor
                objBackColorArray(0, 5) = strColorCode
                intJ(0, 5) = intTestNumbers
            ' Position 7 starts block C at column 6, where 6 \ 3 = 2 selects the third block of
            ' the top band at slot 0.
            Case 7
                intC(0) = intTestNumbers
                txtC0.Text = intTestNumbers
                txtC0.ForeColor = objForeColor
                txtC0.BackColor = objNewColor
                objBackColorArray(0, 6) = strColorCode
                intJ(0, 6) = intTestNumbers
            Case 8
                intC(1) = intTestNumbers
                txtC1.Text = intTestNumbers
                txtC1.ForeColor = objForeColor
                txtC1.BackColor = objNewColor
                objBackColorArray(0, 7) = strColorCode
                intJ(0, 7) = intTestNumbers
            Case 9
                intC(2) = intTestNumbers
                txtC2.Text = intTestNumbers
                txtC2.ForeColor = objForeColor
                txtC2.BackColor = objNewColor
                objBackColorArray(0, 8) = strColorCode
                intJ(0, 8) = intTestNumbers
            ' Position 10 wraps to the second row: (10 - 1) \ 9 = 1 and (10 - 1) Mod 9 = 0. It
            ' returns to block A at slot 1 * 3 + 0 = 3, which is why intA continues from index 2
            ' to 3 while the grid moves to (1, 0).
            Case 10
                intA(3) = intTestNumbers
                txtA3.Text = intTestNumbers
                txtA3.ForeColor = objForeColor
                txtA3.BackColor = objNewColor
                objBackColorArray(1, 0) = strColorCode
                intJ(1, 0) = intTestNumbers
            Case 11
                intA(4) = intTestNumbers
                txtA4.Text = intTestNumbers
                txtA4.ForeColor = objForeColor
                txtA4.BackColor = objNewColor
                objBackColorArray(1, 1) = strColorCode
                intJ(1, 1) = intTestNumbers
            Case 12
                intA(5) = intTestNumbers
                txtA5.Text = intTestNumbers
                txtA5.ForeColor = objForeColor
                txtA5.BackColor = objNewColor
                objBackColorArray(1, 2) = strColorCode
                intJ(1, 2) = intTestNumbers
            ' Position 13 gives row 1, column 3, so block B at slot 1 * 3 + 0 = 3. In case order,
            ' intB(3) follows intA(5) even though they sit in different arrays.
            Case 13
                intB(3) = intTestNumbers
                txtB3.Text = intTestNumbers
                txtB3.ForeColor = objForeColor
                txtB3.BackColor = objNewColor
                objBackColorArray(1, 3) = strColorCode
                intJ(1, 3) = intTestNumbers
            Case 14
                intB(4) = intTestNumbers
                txtB4.Text = intTestNumbers
                txtB4.ForeColor = objForeColor
                txtB4.BackColor = objNewColor
                objBackColorArray(1, 4) = strColorCode
                intJ(1, 4) = intTestNumbers
            Case 15
                intB(5) = intTestNumbers
                txtB5.Text = intTestNumbers
                txtB5.ForeColor = objForeColor
                txtB5.BackColor = objNewColor
                objBackColorArray(1, 5) = strColorCode
                intJ(1, 5) = intTestNumbers
            Case 16
                intC(3) = intTestNumbers
                txtC3.Text = intTestNumbers
                txtC3.ForeColor = objForeColor
                txtC3.BackColor = objNewColor
                objBackColorArray(1, 6) = strColorCode
                intJ(1, 6) = intTestNumbers
            Case 17
                intC(4) = intTestNumbers
                txtC4.Text = intTestNumbers
                txtC4.ForeColor = objForeColor
                txtC4.BackColor = objNewColor
                objBackColorArray(1, 7) = strColorCode
                intJ(1, 7) = intTestNumbers
            Case 18
                intC(5) = intTestNumbers
                txtC5.Text = intTestNumbers
                txtC5.ForeColor = objForeColor
                txtC5.BackColor = objNewColor
                objBackColorArray(1, 8) = strColorCode
                intJ(1, 8) = intTestNumbers
            ' Position 19 is row 2, column 0, the last row of the top band, giving block A slot 2
            ' * 3 + 0 = 6. Cases 19 to 21 fill intA(6) to intA(8), which completes all nine slots
            ' of intA.
            Case 19
                intA(6) = intTestNumbers
                txtA6.Text = intTestNumbers
                txtA6.ForeColor = objForeColor
                txtA6.BackColor = objNewColor
                objBackColorArray(2, 0) = strColorCode
                intJ(2, 0) = intTestNumbers
            Case 20
                intA(7) = intTestNumbers
                txtA7.Text = intTestNumbers
                txtA7.ForeColor = objForeColor
                txtA7.BackColor = objNewColor
                objBackColorArray(2, 1) = strColorCode
                intJ(2, 1) = intTestNumbers
            Case 21
                intA(8) = intTestNumbers
                txtA8.Text = intTestNumbers
                txtA8.ForeColor = objForeColor
                txtA8.BackColor = objNewColor
                objBackColorArray(2, 2) = strColorCode
                intJ(2, 2) = intTestNumbers
            Case 22
                intB(6) = intTestNumbers
                txtB6.Text = intTestNumbers
                txtB6.ForeColor = objForeColor
                txtB6.BackColor = objNewColor
                objBackColorArray(2, 3) = strColorCode
                intJ(2, 3) = intTestNumbers
            Case 23
                intB(7) = intTestNumbers
                txtB7.Text = intTestNumbers
                txtB7.ForeColor = objForeColor
                txtB7.BackColor = objNewColor
                objBackColorArray(2, 4) = strColorCode
                intJ(2, 4) = intTestNumbers
            Case 24
                intB(8) = intTestNumbers
                txtB8.Text = intTestNumbers
                txtB8.ForeColor = objForeColor
                txtB8.BackColor = objNewColor
                objBackColorArray(2, 5) = strColorCode
                intJ(2, 5) = intTestNumbers
            Case 25
                intC(6) = intTestNumbers
                txtC6.Text = intTestNumbers
                txtC6.ForeColor = objForeColor
                txtC6.BackColor = objNewColor
                objBackColorArray(2, 6) = strColorCode
                intJ(2, 6) = intTestNumbers
            Case 26
                intC(7) = intTestNumbers
                txtC7.Text = intTestNumbers
                txtC7.ForeColor = objForeColor
                txtC7.BackColor = objNewColor
                objBackColorArray(2, 7) = strColorCode
                intJ(2, 7) = intTestNumbers
            Case 27
                intC(8) = intTestNumbers
                txtC8.Text = intTestNumbers
                txtC8.ForeColor = objForeColor
                txtC8.BackColor = objNewColor
                objBackColorArray(2, 8) = strColorCode
                intJ(2, 8) = intTestNumbers
            ' Position 28 gives row (28 - 1) \ 9 = 3, which crosses into the middle band of
            ' blocks. There 3 \ 3 = 1 picks D, E, F instead of A, B, C, and the slot restarts at
            ' (3 Mod 3) * 3 + 0 = 0.
            Case 28
                intD(0) = intTestNumbers
                txtD0.Text = intTestNumbers
                txtD0.ForeColor = objForeColor
                txtD0.BackColor = objNewColor
                objBackColorArray(3, 0) = strColorCode
                intJ(3, 0) = intTestNumbers
            Case 29
                intD(1) = intTestNumbers
                txtD1.Text = intTestNumbers
                txtD1.ForeColor = objForeColor
                txtD1.BackColor = objNewColor
                objBackColorArray(3, 1) = strColorCode
                intJ(3, 1) = intTestNumbers
            Case 30
                intD(2) = intTestNumbers
                txtD2.Text = intTestNumbers
                txtD2.ForeColor = objForeColor
                txtD2.BackColor = objNewColor
                objBackColorArray(3, 2) = strColorCode
                intJ(3, 2) = intTestNumbers
            ' Position 31 is row 3, column 3, the top-left cell of the centre block E at slot 0.
            Case 31
                intE(0) = intTestNumbers
                txtE0.Text = intTestNumbers
                txtE0.ForeColor = objForeColor
                txtE0.BackColor = objNewColor
                objBackColorArray(3, 3) = strColorCode
                intJ(3, 3) = intTestNumbers
            Case 32
                intE(1) = intTestNumbers
                txtE1.Text = intTestNumbers
                txtE1.ForeColor = objForeColor
                txtE1.BackColor = objNewColor
                objBackColorArray(3, 4) = strColorCode
                intJ(3, 4) = intTestNumbers
            Case 33
                intE(2) = intTestNumbers
                txtE2.Text = intTestNumbers
                txtE2.ForeColor = objForeColor
                txtE2.BackColor = objNewColor
                objBackColorArray(3, 5) = strColorCode
                intJ(3, 5) = intTestNumbers
            ' Position 34 is row 3, column 6, where 6 \ 3 = 2 selects F, the right block of the
            ' middle band, at slot 0.
            Case 34
                intF(0) = intTestNumbers
                txtF0.Text = intTestNumbers
                txtF0.ForeColor = objForeColor
                txtF0.BackColor = objNewColor
                objBackColorArray(3, 6) = strColorCode
                intJ(3, 6) = intTestNumbers
            Case 35
                intF(1) = intTestNumbers
                txtF1.Text = intTestNumbers
                txtF1.ForeColor = objForeColor
                txtF1.BackColor = objNewColor
                objBackColorArray(3, 7) = strColorCode
                intJ(3, 7) = intTestNumbers
            Case 36
                intF(2) = intTestNumbers
                txtF2.Text = intTestNumbers
                txtF2.ForeColor = objForeColor
                txtF2.BackColor = objNewColor
                objBackColorArray(3, 8) = strColorCode
                intJ(3, 8) = intTestNumbers
            Case 37
                intD(3) = intTestNumbers
                txtD3.Text = intTestNumbers
                txtD3.ForeColor = objForeColor
                txtD3.BackColor = objNewColor
                objBackColorArray(4, 0) = strColorCode
                intJ(4, 0) = intTestNumbers
            Case 38
                intD(4) = intTestNumbers
                txtD4.Text = intTestNumbers
                txtD4.ForeColor = objForeColor
                txtD4.BackColor = objNewColor
                objBackColorArray(4, 1) = strColorCode
                intJ(4, 1) = intTestNumbers
            Case 39
                intD(5) = intTestNumbers
                txtD5.Text = intTestNumbers
                txtD5.ForeColor = objForeColor
                txtD5.BackColor = objNewColor
                objBackColorArray(4, 2) = strColorCode
                intJ(4, 2) = intTestNumbers
            Case 40
                intE(3) = intTestNumbers
                txtE3.Text = intTestNumbers
                txtE3.ForeColor = objForeColor
                txtE3.BackColor = objNewColor
                objBackColorArray(4, 3) = strColorCode
                intJ(4, 3) = intTestNumbers
            ' Position 41 is the exact centre of the grid: (41 - 1) \ 9 = 4 and (41 - 1) Mod 9 =
            ' 4. That gives grid cell (4, 4) and block E slot (4 Mod 3) * 3 + 4 Mod 3 = 4, the
            ' middle of the middle block.
            Case 41
                intE(4) = intTestNumbers
                txtE4.Text = intTestNumbers
                txtE4.ForeColor = objForeColor
                txtE4.BackColor = objNewColor
                objBackColorArray(4, 4) = strColorCode
                intJ(4, 4) = intTestNumbers
            Case 42
                intE(5) = intTestNumbers
                txtE5.Text = intTestNumbers
                txtE5.ForeColor = objForeColor
                txtE5.BackColor = objNewColor
                objBackColorArray(4, 5) = strColorCode
                intJ(4, 5) = intTestNumbers
            Case 43
                intF(3) = intTestNumbers
                txtF3.Text = intTestNumbers
                txtF3.ForeColor = objForeColor
                txtF3.BackColor = objNewColor
                objBackColorArray(4, 6) = strColorCode
                intJ(4, 6) = intTestNumbers
            Case 44
                intF(4) = intTestNumbers
                txtF4.Text = intTestNumbers
                txtF4.ForeColor = objForeColor
                txtF4.BackColor = objNewColor
                objBackColorArray(4, 7) = strColorCode
                intJ(4, 7) = intTestNumbers
            Case 45
                intF(5) = intTestNumbers
                txtF5.Text = intTestNumbers
                txtF5.ForeColor = objForeColor
                txtF5.BackColor = objNewColor
                objBackColorArray(4, 8) = strColorCode
                intJ(4, 8) = intTestNumbers
            ' Position 46 gives (46 - 1) \ 9 = 5 and (46 - 1) Mod 9 = 0, the last row of the
            ' middle band. It maps to block D at slot (5 Mod 3) * 3 + 0 = 6.
            Case 46
                intD(6) = intTestNumbers
                txtD6.Text = intTestNumbers
                txtD6.ForeColor = objForeColor
                txtD6.BackColor = objNewColor
                objBackColorArray(5, 0) = strColorCode
                intJ(5, 0) = intTestNumbers
            Case 47
                intD(7) = intTestNumbers
                txtD7.Text = intTestNumbers
                txtD7.ForeColor = objForeColor
                txtD7.BackColor = objNewColor
                objBackColorArray(5, 1) = strColorCode
                intJ(5, 1) = intTestNumbers
            Case 48
                intD(8) = intTestNumbers
                txtD8.Text = intTestNumbers
                txtD8.ForeColor = objForeColor
                txtD8.BackColor = objNewColor
                objBackColorArray(5, 2) = strColorCode
                intJ(5, 2) = intTestNumbers
            Case 49
                intE(6) = intTestNumbers
                txtE6.Text = intTestNumbers
                txtE6.ForeColor = objForeColor
                txtE6.BackColor = objNewColor
                objBackColorArray(5, 3) = strColorCode
                intJ(5, 3) = intTestNumbers
            Case 50
                intE(7) = intTestNumbers
                txtE7.Text = intTestNumbers
                txtE7.ForeColor = objForeColor
                txtE7.BackColor = objNewColor
                objBackColorArray(5, 4) = strColorCode
                intJ(5, 4) = intTestNumbers
            Case 51
                intE(8) = intTestNumbers
                txtE8.Text = intTestNumbers
                txtE8.ForeColor = objForeColor
                txtE8.BackColor = objNewColor
                objBackColorArray(5, 5) = strColorCode
                intJ(5, 5) = intTestNumbers
            Case 52
                intF(6) = intTestNumbers
                txtF6.Text = intTestNumbers
                txtF6.ForeColor = objForeColor
                txtF6.BackColor = objNewColor
                objBackColorArray(5, 6) = strColorCode
                intJ(5, 6) = intTestNumbers
            Case 53
                intF(7) = intTestNumbers
                txtF7.Text = intTestNumbers
                txtF7.ForeColor = objForeColor
                txtF7.BackColor = objNewColor
                objBackColorArray(5, 7) = strColorCode
                intJ(5, 7) = intTestNumbers
            Case 54
                intF(8) = intTestNumbers
                txtF8.Text = intTestNumbers
                txtF8.ForeColor = objForeColor
                txtF8.BackColor = objNewColor
                objBackColorArray(5, 8) = strColorCode
                intJ(5, 8) = intTestNumbers
            ' Position 55 gives row 6 and starts the bottom band. There 6 \ 3 = 2 selects blocks
            ' G, H, I, and the slot restarts at 0.
            Case 55
                intG(0) = intTestNumbers
                txtG0.Text = intTestNumbers
                txtG0.ForeColor = objForeColor
                txtG0.BackColor = objNewColor
                objBackColorArray(6, 0) = strColorCode
                intJ(6, 0) = intTestNumbers
            Case 56
                intG(1) = intTestNumbers
                txtG1.Text = intTestNumbers
                txtG1.ForeColor = objForeColor
                txtG1.BackColor = objNewColor
                objBackColorArray(6, 1) = strColorCode
                intJ(6, 1) = intTestNumbers
            Case 57
                intG(2) = intTestNumbers
                txtG2.Text = intTestNumbers
                txtG2.ForeColor = objForeColor
                txtG2.BackColor = objNewColor
                objBackColorArray(6, 2) = strColorCode
                intJ(6, 2) = intTestNumbers
            ' Position 58 is row 6, column 3, the top-left cell of the bottom-middle block H at
            ' slot 0.
            Case 58
                intH(0) = intTestNumbers
                txtH0.Text = intTestNumbers
                txtH0.ForeColor = objForeColor
                txtH0.BackColor = objNewColor
                objBackColorArray(6, 3) = strColorCode
                intJ(6, 3) = intTestNumbers
            Case 59
                intH(1) = intTestNumbers
                txtH1.Text = intTestNumbers
                txtH1.ForeColor = objForeColor
                txtH1.BackColor = objNewColor
                objBackColorArray(6, 4) = strColorCode
                intJ(6, 4) = intTestNumbers
            Case 60
                intH(2) = intTestNumbers
                txtH2.Text = intTestNumbers
                txtH2.ForeColor = objForeColor
                txtH2.BackColor = objNewColor
                objBackColorArray(6, 5) = strColorCode
                intJ(6, 5) = intTestNumbers
            ' Position 61 is row 6, column 6, which selects I, the bottom-right block, at slot 0.
            Case 61
                intI(0) = intTestNumbers
                txtI0.Text = intTestNumbers
                txtI0.ForeColor = objForeColor
                txtI0.BackColor = objNewColor
                objBackColorArray(6, 6) = strColorCode
                intJ(6, 6) = intTestNumbers
            Case 62
                intI(1) = intTestNumbers
                txtI1.Text = intTestNumbers
                txtI1.ForeColor = objForeColor
                txtI1.BackColor = objNewColor
                objBackColorArray(6, 7) = strColorCode
                intJ(6, 7) = intTestNumbers
            Case 63
                intI(2) = intTestNumbers
                txtI2.Text = intTestNumbers
                txtI2.ForeColor = objForeColor
                txtI2.BackColor = objNewColor
                objBackColorArray(6, 8) = strColorCode
                intJ(6, 8) = intTestNumbers
            ' Position 64 is row 7, column 0, which maps to block G at slot (7 Mod 3) * 3 + 0 = 3.
            Case 64
                intG(3) = intTestNumbers
                txtG3.Text = intTestNumbers
                txtG3.ForeColor = objForeColor
                txtG3.BackColor = objNewColor
                objBackColorArray(7, 0) = strColorCode
                intJ(7, 0) = intTestNumbers
            Case 65
                intG(4) = intTestNumbers
                txtG4.Text = intTestNumbers
                txtG4.ForeColor = objForeColor
                txtG4.BackColor = objNewColor
                objBackColorArray(7, 1) = strColorCode
                intJ(7, 1) = intTestNumbers
            Case 66
                intG(5) = intTestNumbers
                txtG5.Text = intTestNumbers
                txtG5.ForeColor = objForeColor
                txtG5.BackColor = objNewColor
                objBackColorArray(7, 2) = strColorCode
                intJ(7, 2) = intTestNumbers
            Case 67
                intH(3) = intTestNumbers
                txtH3.Text = intTestNumbers
                txtH3.ForeColor = objForeColor
                txtH3.BackColor = objNewColor
                objBackColorArray(7, 3) = strColorCode
                intJ(7, 3) = intTestNumbers
            Case 68
                intH(4) = intTestNumbers
                txtH4.Text = intTestNumbers
                txtH4.ForeColor = objForeColor
                txtH4.BackColor = objNewColor
                objBackColorArray(7, 4) = strColorCode
                intJ(7, 4) = intTestNumbers
            Case 69
                intH(5) = intTestNumbers
                txtH5.Text = intTestNumbers
                txtH5.ForeColor = objForeColor
                txtH5.BackColor = objNewColor
                objBackColorArray(7, 5) = strColorCode
                intJ(7, 5) = intTestNumbers
            Case 70
                intI(3) = intTestNumbers
                txtI3.Text = intTestNumbers
                txtI3.ForeColor = objForeColor
                txtI3.BackColor = objNewColor
                objBackColorArray(7, 6) = strColorCode
                intJ(7, 6) = intTestNumbers
            Case 71
                intI(4) = intTestNumbers
                txtI4.Text = intTestNumbers
                txtI4.ForeColor = objForeColor
                txtI4.BackColor = objNewColor
                objBackColorArray(7, 7) = strColorCode
                intJ(7, 7) = intTestNumbers
            Case 72
                intI(5) = intTestNumbers
                txtI5.Text = intTestNumbers
                txtI5.ForeColor = objForeColor
                txtI5.BackColor = objNewColor
                objBackColorArray(7, 8) = strColorCode
                intJ(7, 8) = intTestNumbers
            ' Position 73 is row 8, column 0, on the last row. It maps to block G at slot (8 Mod
            ' 3) * 3 + 0 = 6.
            Case 73
                intG(6) = intTestNumbers
                txtG6.Text = intTestNumbers
                txtG6.ForeColor = objForeColor
                txtG6.BackColor = objNewColor
                objBackColorArray(8, 0) = strColorCode
                intJ(8, 0) = intTestNumbers
            Case 74
                intG(7) = intTestNumbers
                txtG7.Text = intTestNumbers
                txtG7.ForeColor = objForeColor
                txtG7.BackColor = objNewColor
                objBackColorArray(8, 1) = strColorCode
                intJ(8, 1) = intTestNumbers
            Case 75
                intG(8) = intTestNumbers
                txtG8.Text = intTestNumbers
                txtG8.ForeColor = objForeColor
                txtG8.BackColor = objNewColor
                objBackColorArray(8, 2) = strColorCode
                intJ(8, 2) = intTestNumbers
            Case 76
                intH(6) = intTestNumbers
                txtH6.Text = intTestNumbers
                txtH6.ForeColor = objForeColor
                txtH6.BackColor = objNewColor
                objBackColorArray(8, 3) = strColorCode
                intJ(8, 3) = intTestNumbers
            Case 77
                intH(7) = intTestNumbers
                txtH7.Text = intTestNumbers
                txtH7.ForeColor = objForeColor
                txtH7.BackColor = objNewColor
                objBackColorArray(8, 4) = strColorCode
                intJ(8, 4) = intTestNumbers
            Case 78
                intH(8) = intTestNumbers
                txtH8.Text = intTestNumbers
                txtH8.ForeColor = objForeColor
                txtH8.BackColor = objNewColor
                objBackColorArray(8, 5) = strColorCode
                intJ(8, 5) = intTestNumbers
            Case 79
                intI(6) = intTestNumbers
                txtI6.Text = intTestNumbers
                txtI6.ForeColor = objForeColor
                txtI6.BackColor = objNewColor
                objBackColorArray(8, 6) = strColorCode
                intJ(8, 6) = intTestNumbers
            Case 80
                intI(7) = intTestNumbers
                txtI7.Text = intTestNumbers
                txtI7.ForeColor = objForeColor
                txtI7.BackColor = objNewColor
                objBackColorArray(8, 7) = strColorCode
                intJ(8, 7) = intTestNumbers
            Case 81
                intI(8) = intTestNumbers
                txtI8.Text = intTestNumbers
                txtI8.ForeColor = objForeColor
                txtI8.BackColor = objNewColor
                objBackColorArray(8, 8) = strColorCode
                intJ(8, 8) = intTestNumbers
        End Select
    End Sub

#End Region

#End Region

End Class

' Wires each text box of the middle-right and bottom three 3x3 blocks of the Sudoku form to
' CellInputs, and handles the Clear Puzzle and Exit buttons. Every cell handler passes the box's
' current text together with two slots for the same cell: an element of the per-letter array,
' indexed by the cell's position inside its block, and the intJ entry at its row and column on the
' 9x9 grid. Clearing resets these arrays, the intK grid and intTestNumbers together. It then
' repaints all 81 cells white through UpdateScreen and finishes with BlankScreen.
Option Explicit On
Partial Public Class frmSudoku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Letter E covers grid rows 3 to 5 and columns 3 to 5. Digit n maps to row 3 + n \ 3 and
    ''' column 3 + n Mod 3, so E1 gives row 3, column 4, as passed below.
    ''' </summary>
    Private Sub txtE1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE1.TextChanged
        ' TextChanged fires on every edit, including changes made from code, so CellInputs runs on
        ' each keystroke and on each programmatic update of the box.
        CellInputs(txtE1.Text, intE(1), intJ(3, 4))
    End Sub
    Private Sub txtE2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE2.TextChanged
        CellInputs(txtE2.Text, intE(2), intJ(3, 5))
    End Sub
    Private Sub txtE3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE3.TextChanged
        CellInputs(txtE3.Text, intE(3), intJ(4, 3))
    End Sub
    Private Sub txtE4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE4.TextChanged
        CellInputs(txtE4.Text, intE(4), intJ(4, 4))
    End Sub
    Private Sub txtE5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE5.TextChanged
        CellInputs(txtE5.Text, intE(5), intJ(4, 5))
    End Sub
    Private Sub txtE6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE6.TextChanged
        CellInputs(txtE6.Text, intE(6), intJ(5, 3))
    End Sub
    Private Sub txtE7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE7.TextChanged
        CellInputs(txtE7.Text, intE(7), intJ(5, 4))
    End Sub
    Private Sub txtE8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE8.TextChanged
        CellInputs(txtE8.Text, intE(8), intJ(5, 5))
    End Sub
    ''' <summary>
    ''' Letter F covers rows 3 to 5 and columns 6 to 8 and follows the same digit rule: F5 gives row
    ''' 3 + 5 \ 3 = 4 and column 6 + 5 Mod 3 = 8.
    ''' </summary>
    Private Sub txtF0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF0.TextChanged
        CellInputs(txtF0.Text, intF(0), intJ(3, 6))
    End Sub
    Private Sub txtF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF1.TextChanged
        CellInputs(txtF1.Text, intF(1), intJ(3, 7))
    End Sub
    Private Sub txtF2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF2.TextChanged
        CellInputs(txtF2.Text, intF(2), intJ(3, 8))
    End Sub
    Private Sub txtF3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF3.TextChanged
        CellInputs(txtF3.Text, intF(3), intJ(4, 6))
    End Sub
    Private Sub txtF4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF4.TextChanged
        CellInputs(txtF4.Text, intF(4), intJ(4, 7))
    End Sub
    Private Sub txtF5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF5.TextChanged
        CellInputs(txtF5.Text, intF(5), intJ(4, 8))
    End Sub
    Private Sub txtF6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF6.TextChanged
        CellInputs(txtF6.Text, intF(6), intJ(5, 6))
    End Sub
    Private Sub txtF7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF7.TextChanged
        CellInputs(txtF7.Text, intF(7), intJ(5, 7))
    End Sub
    Private Sub txtF8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF8.TextChanged
        CellInputs(txtF8.Text, intF(8), intJ(5, 8))
    End Sub
    ''' <summary>
    ''' Letter G covers rows 6 to 8 and columns 0 to 2: G4 gives row 6 + 1 = 7 and column 0 + 1 = 1.
    ''' </summary>
    Private Sub txtG0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG0.TextChanged
        CellInputs(txtG0.Text, intG(0), intJ(6, 0))
    End Sub
    Private Sub txtG1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG1.TextChanged
        CellInputs(txtG1.Text, intG(1), intJ(6, 1))
    End Sub
    Private Sub txtG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG2.TextChanged
        CellInputs(txtG2.Text, intG(2), intJ(6, 2))
    End Sub
    Private Sub txtG3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG3.TextChanged
        CellInputs(txtG3.Text, intG(3), intJ(7, 0))
    End Sub
    Private Sub txtG4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG4.TextChanged
        CellInputs(txtG4.Text, intG(4), intJ(7, 1))
    End Sub
    Private Sub txtG5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG5.TextChanged
        CellInputs(txtG5.Text, intG(5), intJ(7, 2))
    End Sub
    Private Sub txtG6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG6.TextChanged
        CellInputs(txtG6.Text, intG(6), intJ(8, 0))
    End Sub
    Private Sub txtG7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG7.TextChanged
        CellInputs(txtG7.Text, intG(7), intJ(8, 1))
    End Sub
    Private Sub txtG8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG8.TextChanged
        CellInputs(txtG8.Text, intG(8), intJ(8, 2))
    End Sub
    ''' <summary>
    ''' Letter H covers rows 6 to 8 and columns 3 to 5: H7 gives row 6 + 2 = 8 and column 3 + 1 = 4.
    ''' </summary>
    Private Sub txtH0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH0.TextChanged
        CellInputs(txtH0.Text, intH(0), intJ(6, 3))
    End Sub
    Private Sub txtH1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH1.TextChanged
        CellInputs(txtH1.Text, intH(1), intJ(6, 4))
    End Sub
    Private Sub txtH2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH2.TextChanged
        CellInputs(txtH2.Text, intH(2), intJ(6, 5))
    End Sub
    Private Sub txtH3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH3.TextChanged
        CellInputs(txtH3.Text, intH(3), intJ(7, 3))
    End Sub
    Private Sub txtH4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH4.TextChanged
        CellInputs(txtH4.Text, intH(4), intJ(7, 4))
    End Sub
    Private Sub txtH5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH5.TextChanged
        CellInputs(txtH5.Text, intH(5), intJ(7, 5))
    End Sub
    Private Sub txtH6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH6.TextChanged
        CellInputs(txtH6.Text, intH(6), intJ(8, 3))
    End Sub
    Private Sub txtH7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH7.TextChanged
        CellInputs(txtH7.Text, intH(7), intJ(8, 4))
    End Sub
    Private Sub txtH8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH8.TextChanged
        CellInputs(txtH8.Text, intH(8), intJ(8, 5))
    End Sub
    Private Sub txtI0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI0.TextChanged
        CellInputs(txtI0.Text, intI(0), intJ(6, 6))
    End Sub
    Private Sub txtI1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI1.TextChanged
        CellInputs(txtI1.Text, intI(1), intJ(6, 7))
    End Sub
    Private Sub txtI2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI2.TextChanged
        CellInputs(txtI2.Text, intI(2), intJ(6, 8))
    End Sub
    Private Sub txtI3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI3.TextChanged
        CellInputs(txtI3.Text, intI(3), intJ(7, 6))
    End Sub
    Private Sub txtI4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI4.TextChanged
        CellInputs(txtI4.Text, intI(4), intJ(7, 7))
    End Sub
    Private Sub txtI5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI5.TextChanged
        CellInputs(txtI5.Text, intI(5), intJ(7, 8))
    End Sub
    Private Sub txtI6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI6.TextChanged
        CellInputs(txtI6.Text, intI(6), intJ(8, 6))
    End Sub
    Private Sub txtI7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI7.TextChanged
        CellInputs(txtI7.Text, intI(7), intJ(8, 7))
    End Sub
    Private Sub txtI8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtI8.TextChanged
        CellInputs(txtI8.Text, intI(8), intJ(8, 8))
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub frmSudoku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Sub btnClearPuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPuzzle.Click
        Dim intIndex As Integer
        ' Indices 0 to 8 match the nine cell positions that the per-letter handlers address inside
        ' each block.
        For intIndex = 0 To 8
            intA(intIndex) = 0          'zero out 1st column line formulas
            intB(intIndex) = 0          'zero out 2nd column line formulas
            intC(intIndex) = 0          'zero out 3rd column line formulas
            intD(intIndex) = 0          'zero out 4th column line formulas
            intE(intIndex) = 0          'zero out 5th column line formulas
            intF(intIndex) = 0          'zero out 6th column line formulas
            intG(intIndex) = 0          'zero out 7th column line formulas
            intH(intIndex) = 0          'zero out 8th column line formulas
            intI(intIndex) = 0          'zero out 9th column line formulas
            intArray(intIndex) = 0      'zero out intArray line formulas
        Next intIndex
        ' intRow and intCol are not declared in this method, so these loops write shared counters.
        ' When the loops end, both hold 9, one past the last grid index.
        For intRow = 0 To 8
            For intCol = 0 To 8
                intJ(intRow, intCol) = 0     'set puzzle number to 0
                intK(intRow, intCol) = 0     'set  puzzle test number to 0
            Next intCol
        Next intRow
        ' intTestNumbers is reset in the same step as the grids, so no value from the previous
        ' puzzle survives in it.
        intTestNumbers = 0

        ' UpdateScreen numbers cells from 1 to 81, unlike the 0-based grid indices. It takes only
        ' the index, so the colour reaches it through objNewColor and strColorCode, which are set
        ' before each call.
        For intIndex = 1 To 81
            objNewColor = System.Drawing.Color.White
            strColorCode = "W"
            UpdateScreen(intIndex)
        Next intIndex
        ' Setting the text raises txtMessage.TextChanged, whose handler below is empty, so no
        ' further work follows from this assignment.
        txtMessage.Text = "     Message Window            "
        ' BlankScreen runs only after every cell has been repainted white.
        BlankScreen()
    End Sub
    Private Sub btnExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Close raises the form's closing events first, and a handler for them may still cancel
        ' the close.
        Me.Close()      'leave program
    End Sub
    Private Sub txtMessage_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
    End Sub
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter
    End Sub
End Class

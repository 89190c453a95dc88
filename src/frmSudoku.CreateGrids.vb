Partial Public Class frmSudoku

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one complete, fixed solution into all 81 cells and leaves none blank. In these
    ''' routines, the only thing that separates easy, moderate and hard is which grid is written.
    ''' The grid is a valid solution: every row, every column and every region holds 1 to 9 exactly
    ''' once. Changing a single digit breaks that unless matching swaps are made in the same row,
    ''' column and region.
    ''' </summary>
    Private Sub CreateEasy()

        ' we are starting the grid
        objNewColor = Color.White
        ' Both colour fields are set before the first cell is written, so anything that reads them
        ' during the fill sees white rather than a colour left over from an earlier call. Keep
        ' these two lines ahead of the cell calls if the steps are reordered.
        strColorCode = "W"

        ' the values are entered by coordinates; cell ref (0,0) 
        ' is the top left corner of the grid
        CellInputs("5", intA(0), intJ(0, 0))
        ' Each UpdateScreen number is the 1-based reading-order position of the cell written just
        ' before it: row * 9 + column + 1. For example, (0, 0) gives 1 and (1, 0) gives 10. The
        ' pairs are typed out by hand rather than computed, so a number that disagrees with the
        ' intJ coordinates on the line above points at a different cell.
        UpdateScreen(1)     ' Position 1 contains a 5
        CellInputs("3", intA(1), intJ(0, 1))
        UpdateScreen(2)     ' Position 2 contains a 3
        CellInputs("6", intA(2), intJ(0, 2))
        UpdateScreen(3)     ' Position 3 contains a 6
        ' The region slot keeps counting across grid rows: intA(3) is row 1, column 0, so a
        ' region's second row starts at slot 3, not slot 0.
        CellInputs("1", intA(3), intJ(1, 0))
        UpdateScreen(10)     ' Position 10 contains a 1
        CellInputs("2", intA(4), intJ(1, 1))
        UpdateScreen(11)     ' Position 11 contains a 2
        CellInputs("8", intA(5), intJ(1, 2))
        UpdateScreen(12)     ' Position 12 contains an 8
        CellInputs("4", intA(6), intJ(2, 0))
        UpdateScreen(19)     ' Position 19 contains a 4
        CellInputs("9", intA(7), intJ(2, 1))
        UpdateScreen(20)     ' Position 20 contains a 9
        CellInputs("7", intA(8), intJ(2, 2))
        UpdateScreen(21)        ' position 21 contains a 7

        ' now the top center region:
        CellInputs("8", intB(0), intJ(0, 3))
        UpdateScreen(4)     ' position 4 contains an 8
        CellInputs("7", intB(1), intJ(0, 4))
        UpdateScreen(5)     ' position 5 contains a 7
        CellInputs("1", intB(2), intJ(0, 5))
        UpdateScreen(6)     ' position 6 contains a 1
        CellInputs("9", intB(3), intJ(1, 3))
        UpdateScreen(13)     ' Position 13 contains a 9
        CellInputs("6", intB(4), intJ(1, 4))
        UpdateScreen(14)     ' Position 14 contains a 6
        CellInputs("4", intB(5), intJ(1, 5))
        UpdateScreen(15)     ' Position 15 contains a 4
        CellInputs("2", intB(6), intJ(2, 3))
        UpdateScreen(22)     ' Position 22 contains a 2
        CellInputs("3", intB(7), intJ(2, 4))
        UpdateScreen(23)     ' Position 23 contains a 3
        CellInputs("5", intB(8), intJ(2, 5))
        UpdateScreen(24)        ' position 24 contains a 5

        ' Now the top right region:
        CellInputs("2", intC(0), intJ(0, 6))
        UpdateScreen(7)     ' position 7 contains a 2
        CellInputs("4", intC(1), intJ(0, 7))
        UpdateScreen(8)     ' position 8 contains a 4
        CellInputs("9", intC(2), intJ(0, 8))
        UpdateScreen(9)     ' position 9 contains a 9
        CellInputs("7", intC(3), intJ(1, 6))
        UpdateScreen(16)     ' Position 16 contains a 7
        CellInputs("5", intC(4), intJ(1, 7))
        UpdateScreen(17)     ' Position 17 contains a 5
        CellInputs("3", intC(5), intJ(1, 8))
        UpdateScreen(18)     ' Position 18 contains a 3
        CellInputs("8", intC(6), intJ(2, 6))
        UpdateScreen(25)     ' Position 25 contains an 8
        CellInputs("1", intC(7), intJ(2, 7))
        UpdateScreen(26)     ' Position 26 contains a 1
        CellInputs("6", intC(8), intJ(2, 8))
        UpdateScreen(27)     ' Position 27 contains a 6

        ' Second row, left region
        CellInputs("3", intD(0), intJ(3, 0))
        UpdateScreen(28)     ' position 28 contains a 3
        CellInputs("7", intD(1), intJ(3, 1))
        UpdateScreen(29)     ' position 29 contains a 7
        CellInputs("5", intD(2), intJ(3, 2))
        UpdateScreen(30)     ' position 30 contains a 5
        CellInputs("2", intD(3), intJ(4, 0))
        UpdateScreen(37)     ' Position 37 contains a 2
        CellInputs("1", intD(4), intJ(4, 1))
        UpdateScreen(38)     ' Position 38 contains an 1
        CellInputs("4", intD(5), intJ(4, 2))
        UpdateScreen(39)     ' Position 39 contains an 4
        CellInputs("8", intD(6), intJ(5, 0))
        UpdateScreen(46)     ' Position 46 contains an 8
        CellInputs("6", intD(7), intJ(5, 1))
        UpdateScreen(47)     ' Position 47 contains a 6
        CellInputs("9", intD(8), intJ(5, 2))
        UpdateScreen(48)     ' Position 48 contains a 9

        ' Second row, center region
        CellInputs("1", intE(0), intJ(3, 3))
        UpdateScreen(31)     ' position 31 contains a 1
        CellInputs("9", intE(1), intJ(3, 4))
        UpdateScreen(32)     ' position 32 contains a 9
        CellInputs("8", intE(2), intJ(3, 5))
        UpdateScreen(33)     ' position 33 contains an 8
        CellInputs("6", intE(3), intJ(4, 3))
        UpdateScreen(40)     ' Position 40 contains a 6
        CellInputs("5", intE(4), intJ(4, 4))
        UpdateScreen(41)     ' Position 41 contains a 5
        CellInputs("7", intE(5), intJ(4, 5))
        UpdateScreen(42)     ' Position 42 contains a 7
        CellInputs("3", intE(6), intJ(5, 3))
        UpdateScreen(49)     ' Position 49 contains a 3
        CellInputs("4", intE(7), intJ(5, 4))
        UpdateScreen(50)     ' Position 50 contains a 4
        CellInputs("2", intE(8), intJ(5, 5))
        UpdateScreen(51)     ' Position 51 contains a 2

        ' Second row, right region
        CellInputs("4", intF(0), intJ(3, 6))
        UpdateScreen(34)     ' position 34 contains a 4
        CellInputs("6", intF(1), intJ(3, 7))
        UpdateScreen(35)     ' position 35 contains a 6
        CellInputs("2", intF(2), intJ(3, 8))
        UpdateScreen(36)     ' position 36 contains a 2
        CellInputs("9", intF(3), intJ(4, 6))
        UpdateScreen(43)     ' Position 43 contains a 9
        CellInputs("3", intF(4), intJ(4, 7))
        UpdateScreen(44)     ' Position 44 contains a 3
        CellInputs("8", intF(5), intJ(4, 8))
        UpdateScreen(45)     ' Position 45 contains an 8
        CellInputs("1", intF(6), intJ(5, 6))
        UpdateScreen(52)     ' Position 52 contains an 1
        CellInputs("7", intF(7), intJ(5, 7))
        UpdateScreen(53)     ' Position 53 contains a 7
        CellInputs("5", intF(8), intJ(5, 8))
        UpdateScreen(54)     ' Position 54 contains a 5

        ' Third row, left region
        CellInputs("7", intG(0), intJ(6, 0))
        UpdateScreen(55)     ' position 55 contains a 7
        CellInputs("5", intG(1), intJ(6, 1))
        UpdateScreen(56)     ' position 56 contains a 5
        CellInputs("3", intG(2), intJ(6, 2))
        UpdateScreen(57)     ' position 57 contains a 3
        CellInputs("9", intG(3), intJ(7, 0))
        UpdateScreen(64)     ' Position 64 contains a 9
        CellInputs("4", intG(4), intJ(7, 1))
        UpdateScreen(65)     ' Position 65 contains a 4
        CellInputs("1", intG(5), intJ(7, 2))
        UpdateScreen(66)     ' Position 66 contains an 1
        CellInputs("6", intG(6), intJ(8, 0))
        UpdateScreen(73)     ' Position 73 contains an 6
        CellInputs("8", intG(7), intJ(8, 1))
        UpdateScreen(74)     ' Position 74 contains a 8
        CellInputs("2", intG(8), intJ(8, 2))
        UpdateScreen(75)     ' Position 75 contains a 2

        ' Third row, center region
        CellInputs("4", intH(0), intJ(6, 3))
        UpdateScreen(58)     ' position 58 contains a 4
        CellInputs("2", intH(1), intJ(6, 4))
        UpdateScreen(59)     ' position 59 contains a 2
        CellInputs("9", intH(2), intJ(6, 5))
        UpdateScreen(60)     ' position 60 contains a 9
        CellInputs("5", intH(3), intJ(7, 3))
        UpdateScreen(67)     ' Position 67 contains a 5
        CellInputs("8", intH(4), intJ(7, 4))
        UpdateScreen(68)     ' Position 68 contains a 8
        CellInputs("6", intH(5), intJ(7, 5))
        UpdateScreen(69)     ' Position 69 contains a 6
        CellInputs("7", intH(6), intJ(8, 3))
        UpdateScreen(76)     ' Position 76 contains a 7
        CellInputs("1", intH(7), intJ(8, 4))
        UpdateScreen(77)     ' Position 77 contains an 1
        CellInputs("3", intH(8), intJ(8, 5))
        UpdateScreen(78)     ' Position 78 contains a 3

        ' Third row, right region
        CellInputs("6", intI(0), intJ(6, 6))
        UpdateScreen(61)     ' position 61 contains a 6
        CellInputs("8", intI(1), intJ(6, 7))
        UpdateScreen(62)     ' position 62 contains a 8
        CellInputs("1", intI(2), intJ(6, 8))
        UpdateScreen(63)     ' position 63 contains a 1
        CellInputs("3", intI(3), intJ(7, 6))
        UpdateScreen(70)     ' Position 70 contains a 3
        CellInputs("2", intI(4), intJ(7, 7))
        UpdateScreen(71)     ' Position 71 contains an 2
        CellInputs("7", intI(5), intJ(7, 8))
        UpdateScreen(72)     ' Position 72 contains a 7
        CellInputs("5", intI(6), intJ(8, 6))
        UpdateScreen(79)     ' Position 79 contains a 5
        CellInputs("9", intI(7), intJ(8, 7))
        UpdateScreen(80)     ' Position 80 contains a 9
        ' The final cell (8, 8) gives the highest position, 8 * 9 + 8 + 1 = 81, and the last
        ' region slot, intI(8). Nothing after this point is written.
        CellInputs("4", intI(8), intJ(8, 8))
        UpdateScreen(81)     ' Position 81 contains a 4

    End Sub

    ''' <summary>
    ''' Uses the same 81 coordinate, region-slot and position triples in the same order as
    ''' CreateEasy; only the digits differ. Because each routine spells the mapping out separately,
    ''' any change to how cells are addressed has to be repeated in all three. This grid is also a
    ''' valid solution; for instance, row 4 reads 2 7 4 1 9 6 5 8 3.
    ''' </summary>
    Private Sub CreateModerate()

        ' we are starting the grid
        objNewColor = Color.White
        ' Set before any cell is written, for the same reason as in CreateEasy; "W" stays paired
        ' with Color.White.
        strColorCode = "W"

        ' the values are entered by coordinates; cell ref (0,0) 
        ' is the top left corner of the grid
        CellInputs("6", intA(0), intJ(0, 0))
        UpdateScreen(1)     ' Position 1 contains a 6
        CellInputs("8", intA(1), intJ(0, 1))
        UpdateScreen(2)     ' Position 2 contains an 8
        CellInputs("9", intA(2), intJ(0, 2))
        UpdateScreen(3)     ' Position 3 contains a 9
        CellInputs("4", intA(3), intJ(1, 0))
        UpdateScreen(10)     ' Position 10 contains a 4
        CellInputs("2", intA(4), intJ(1, 1))
        UpdateScreen(11)     ' Position 11 contains a 2
        CellInputs("5", intA(5), intJ(1, 2))
        UpdateScreen(12)     ' Position 12 contains a 5
        CellInputs("7", intA(6), intJ(2, 0))
        UpdateScreen(19)     ' Position 19 contains a 7
        CellInputs("3", intA(7), intJ(2, 1))
        UpdateScreen(20)     ' Position 20 contains a 3
        CellInputs("1", intA(8), intJ(2, 2))
        UpdateScreen(21)        ' position 21 contains a 1

        ' now the top center region:
        CellInputs("7", intB(0), intJ(0, 3))
        UpdateScreen(4)     ' position 4 contains a 7
        CellInputs("2", intB(1), intJ(0, 4))
        UpdateScreen(5)     ' position 5 contains a 2
        CellInputs("3", intB(2), intJ(0, 5))
        UpdateScreen(6)     ' position 6 contains a 3
        CellInputs("9", intB(3), intJ(1, 3))
        UpdateScreen(13)     ' Position 13 contains a 9
        CellInputs("1", intB(4), intJ(1, 4))
        UpdateScreen(14)     ' Position 14 contains a 1
        CellInputs("8", intB(5), intJ(1, 5))
        UpdateScreen(15)     ' Position 15 contains a 8
        CellInputs("6", intB(6), intJ(2, 3))
        UpdateScreen(22)     ' Position 22 contains a 6
        CellInputs("5", intB(7), intJ(2, 4))
        UpdateScreen(23)     ' Position 23 contains a 5
        CellInputs("4", intB(8), intJ(2, 5))
        UpdateScreen(24)        ' position 24 contains a 4

        ' Now the top right region:
        CellInputs("4", intC(0), intJ(0, 6))
        UpdateScreen(7)     ' position 7 contains a 4
        CellInputs("5", intC(1), intJ(0, 7))
        UpdateScreen(8)     ' position 8 contains a 5
        CellInputs("1", intC(2), intJ(0, 8))
        UpdateScreen(9)     ' position 9 contains a 1
        CellInputs("3", intC(3), intJ(1, 6))
        UpdateScreen(16)     ' Position 16 contains a 3
        CellInputs("6", intC(4), intJ(1, 7))
        UpdateScreen(17)     ' Position 17 contains a 6
        CellInputs("7", intC(5), intJ(1, 8))
        UpdateScreen(18)     ' Position 18 contains a 7
        CellInputs("8", intC(6), intJ(2, 6))
        UpdateScreen(25)     ' Position 25 contains an 8
        CellInputs("9", intC(7), intJ(2, 7))
        UpdateScreen(26)     ' Position 26 contains a 9
        CellInputs("2", intC(8), intJ(2, 8))
        UpdateScreen(27)     ' Position 27 contains an 2

        ' Second row, left region
        CellInputs("9", intD(0), intJ(3, 0))
        UpdateScreen(28)     ' position 28 contains an 9
        CellInputs("5", intD(1), intJ(3, 1))
        UpdateScreen(29)     ' position 29 contains a 5
        CellInputs("8", intD(2), intJ(3, 2))
        UpdateScreen(30)     ' position 30 contains an 8
        CellInputs("2", intD(3), intJ(4, 0))
        UpdateScreen(37)     ' Position 37 contains a 2
        CellInputs("7", intD(4), intJ(4, 1))
        UpdateScreen(38)     ' Position 38 contains an 7
        ' Column 2 of this grid reads 9 5 1 8 4 6 7 3 2 from top to bottom, with no repeat. Any
        ' edit here has to keep that column, row 4 and this region valid together.
        CellInputs("4", intD(5), intJ(4, 2))
        UpdateScreen(39)     ' Position 39 contains an 4
        CellInputs("3", intD(6), intJ(5, 0))
        UpdateScreen(46)     ' Position 46 contains an 3
        CellInputs("1", intD(7), intJ(5, 1))
        UpdateScreen(47)     ' Position 47 contains an 1
        CellInputs("6", intD(8), intJ(5, 2))
        UpdateScreen(48)     ' Position 48 contains an 6

        ' Second row, center region
        CellInputs("3", intE(0), intJ(3, 3))
        UpdateScreen(31)     ' position 31 contains a 3
        CellInputs("7", intE(1), intJ(3, 4))
        UpdateScreen(32)     ' position 32 contains a 7
        CellInputs("2", intE(2), intJ(3, 5))
        UpdateScreen(33)     ' position 33 contains an 2
        CellInputs("1", intE(3), intJ(4, 3))
        UpdateScreen(40)     ' Position 40 contains a 1
        CellInputs("9", intE(4), intJ(4, 4))
        UpdateScreen(41)     ' Position 41 contains a 9
        CellInputs("6", intE(5), intJ(4, 5))
        UpdateScreen(42)     ' Position 42 contains a 6
        CellInputs("4", intE(6), intJ(5, 3))
        UpdateScreen(49)     ' Position 49 contains a 4
        CellInputs("8", intE(7), intJ(5, 4))
        UpdateScreen(50)     ' Position 50 contains a 8
        CellInputs("5", intE(8), intJ(5, 5))
        UpdateScreen(51)     ' Position 51 contains a 5

        ' Second row, right region
        CellInputs("1", intF(0), intJ(3, 6))
        UpdateScreen(34)     ' position 34 contains a 1
        CellInputs("4", intF(1), intJ(3, 7))
        UpdateScreen(35)     ' position 35 contains a 4
        CellInputs("6", intF(2), intJ(3, 8))
        UpdateScreen(36)     ' position 36 contains an 6
        CellInputs("5", intF(3), intJ(4, 6))
        UpdateScreen(43)     ' Position 43 contains a 5
        CellInputs("8", intF(4), intJ(4, 7))
        UpdateScreen(44)     ' Position 44 contains a 8
        CellInputs("3", intF(5), intJ(4, 8))
        UpdateScreen(45)     ' Position 45 contains a 3
        CellInputs("7", intF(6), intJ(5, 6))
        UpdateScreen(52)     ' Position 52 contains a 7
        CellInputs("2", intF(7), intJ(5, 7))
        UpdateScreen(53)     ' Position 53 contains a 2
        CellInputs("9", intF(8), intJ(5, 8))
        UpdateScreen(54)     ' Position 54 contains a 9

        ' Third row, left region
        CellInputs("8", intG(0), intJ(6, 0))
        UpdateScreen(55)     ' position 55 contains a 8
        CellInputs("6", intG(1), intJ(6, 1))
        UpdateScreen(56)     ' position 56 contains a 6
        CellInputs("7", intG(2), intJ(6, 2))
        UpdateScreen(57)     ' position 57 contains a 7
        CellInputs("5", intG(3), intJ(7, 0))
        UpdateScreen(64)     ' Position 64 contains a 5
        CellInputs("9", intG(4), intJ(7, 1))
        UpdateScreen(65)     ' Position 65 contains a 9
        CellInputs("3", intG(5), intJ(7, 2))
        UpdateScreen(66)     ' Position 66 contains a 3
        CellInputs("1", intG(6), intJ(8, 0))
        UpdateScreen(73)     ' Position 73 contains a 1
        CellInputs("4", intG(7), intJ(8, 1))
        UpdateScreen(74)     ' Position 74 contains a 4
        CellInputs("2", intG(8), intJ(8, 2))
        UpdateScreen(75)     ' Position 75 contains a 2

        ' Third row, center region
        CellInputs("2", intH(0), intJ(6, 3))
        UpdateScreen(58)     ' position 58 contains a 2
        CellInputs("4", intH(1), intJ(6, 4))
        UpdateScreen(59)     ' position 59 contains a 4
        CellInputs("1", intH(2), intJ(6, 5))
        UpdateScreen(60)     ' position 60 contains a 1
        CellInputs("8", intH(3), intJ(7, 3))
        UpdateScreen(67)     ' Position 67 contains a 8
        CellInputs("6", intH(4), intJ(7, 4))
        UpdateScreen(68)     ' Position 68 contains a 6
        CellInputs("7", intH(5), intJ(7, 5))
        UpdateScreen(69)     ' Position 69 contains a 7
        CellInputs("5", intH(6), intJ(8, 3))
        UpdateScreen(76)     ' Position 76 contains a 5
        CellInputs("3", intH(7), intJ(8, 4))
        UpdateScreen(77)     ' Position 77 contains an 3
        CellInputs("9", intH(8), intJ(8, 5))
        UpdateScreen(78)     ' Position 78 contains a 9

        ' Third row, right region
        CellInputs("9", intI(0), intJ(6, 6))
        UpdateScreen(61)     ' position 61 contains a 9
        CellInputs("3", intI(1), intJ(6, 7))
        UpdateScreen(62)     ' position 62 contains a 3
        CellInputs("5", intI(2), intJ(6, 8))
        UpdateScreen(63)     ' position 63 contains a 5
        CellInputs("2", intI(3), intJ(7, 6))
        UpdateScreen(70)     ' Position 70 contains a 2
        CellInputs("1", intI(4), intJ(7, 7))
        UpdateScreen(71)     ' Position 71 contains an 1
        CellInputs("4", intI(5), intJ(7, 8))
        UpdateScreen(72)     ' Position 72 contains a 4
        CellInputs("6", intI(6), intJ(8, 6))
        UpdateScreen(79)     ' Position 79 contains a 6
        CellInputs("7", intI(7), intJ(8, 7))
        UpdateScreen(80)     ' Position 80 contains a 7
        CellInputs("8", intI(8), intJ(8, 8))
        UpdateScreen(81)     ' Position 81 contains a 8

    End Sub

    ''' <summary>
    ''' Same cell order and pairing as the other two routines, with a third complete solution. Only
    ''' the digits set it apart; the code gives it no fewer cells and no extra step.
    ''' </summary>
    Private Sub CreateHard()

        ' we are starting the grid
        objNewColor = Color.White
        ' Set before any cell is written, as in the other two routines.
        strColorCode = "W"

        ' the values are entered by coordinates; cell ref (0,0) 
        ' is the top left corner of the grid
        CellInputs("9", intA(0), intJ(0, 0))
        UpdateScreen(1)     ' Position 1 contains a 9
        CellInputs("7", intA(1), intJ(0, 1))
        UpdateScreen(2)     ' Position 2 contains a 7
        CellInputs("3", intA(2), intJ(0, 2))
        UpdateScreen(3)     ' Position 3 contains a 3
        CellInputs("6", intA(3), intJ(1, 0))
        UpdateScreen(10)     ' Position 10 contains a 6
        CellInputs("8", intA(4), intJ(1, 1))
        UpdateScreen(11)     ' Position 11 contains an 8
        CellInputs("1", intA(5), intJ(1, 2))
        UpdateScreen(12)     ' Position 12 contains an 1
        CellInputs("2", intA(6), intJ(2, 0))
        UpdateScreen(19)     ' Position 19 contains a 2
        CellInputs("5", intA(7), intJ(2, 1))
        UpdateScreen(20)     ' Position 20 contains a 5
        CellInputs("4", intA(8), intJ(2, 2))
        UpdateScreen(21)        ' position 21 contains a 4

        ' now the top center region:
        CellInputs("2", intB(0), intJ(0, 3))
        UpdateScreen(4)     ' position 4 contains a 2
        CellInputs("6", intB(1), intJ(0, 4))
        UpdateScreen(5)     ' position 5 contains a 6
        CellInputs("4", intB(2), intJ(0, 5))
        UpdateScreen(6)     ' position 6 contains a 4
        CellInputs("9", intB(3), intJ(1, 3))
        UpdateScreen(13)     ' Position 13 contains a 9
        CellInputs("7", intB(4), intJ(1, 4))
        UpdateScreen(14)     ' Position 14 contains an 7
        CellInputs("5", intB(5), intJ(1, 5))
        UpdateScreen(15)     ' Position 15 contains a 5
        CellInputs("8", intB(6), intJ(2, 3))
        UpdateScreen(22)     ' Position 22 contains an 8
        CellInputs("3", intB(7), intJ(2, 4))
        UpdateScreen(23)     ' Position 23 contains a 3
        CellInputs("1", intB(8), intJ(2, 5))
        UpdateScreen(24)        ' position 24 contains a 1

        ' Now the top right region:
        CellInputs("8", intC(0), intJ(0, 6))
        UpdateScreen(7)     ' position 7 contains an 8
        CellInputs("5", intC(1), intJ(0, 7))
        UpdateScreen(8)     ' position 8 contains a 5
        CellInputs("1", intC(2), intJ(0, 8))
        UpdateScreen(9)     ' position 9 contains an 1
        CellInputs("2", intC(3), intJ(1, 6))
        UpdateScreen(16)     ' Position 16 contains a 2
        CellInputs("3", intC(4), intJ(1, 7))
        UpdateScreen(17)     ' Position 17 contains a 3
        CellInputs("4", intC(5), intJ(1, 8))
        UpdateScreen(18)     ' Position 18 contains an 4
        CellInputs("7", intC(6), intJ(2, 6))
        UpdateScreen(25)     ' Position 25 contains an 7
        CellInputs("9", intC(7), intJ(2, 7))
        UpdateScreen(26)     ' Position 26 contains a 9
        CellInputs("6", intC(8), intJ(2, 8))
        UpdateScreen(27)     ' Position 27 contains a 6

        ' Second row, left region
        CellInputs("1", intD(0), intJ(3, 0))
        UpdateScreen(28)     ' position 28 contains an 1
        CellInputs("3", intD(1), intJ(3, 1))
        UpdateScreen(29)     ' position 29 contains a 3
        CellInputs("7", intD(2), intJ(3, 2))
        UpdateScreen(30)     ' position 30 contains a 7
        CellInputs("4", intD(3), intJ(4, 0))
        UpdateScreen(37)     ' Position 37 contains a 4
        CellInputs("2", intD(4), intJ(4, 1))
        UpdateScreen(38)     ' Position 38 contains an 2
        CellInputs("6", intD(5), intJ(4, 2))
        UpdateScreen(39)     ' Position 39 contains an 6
        CellInputs("8", intD(6), intJ(5, 0))
        UpdateScreen(46)     ' Position 46 contains an 8
        CellInputs("9", intD(7), intJ(5, 1))
        UpdateScreen(47)     ' Position 47 contains an 9
        CellInputs("5", intD(8), intJ(5, 2))
        UpdateScreen(48)     ' Position 48 contains a 5

        ' Second row, center region
        CellInputs("6", intE(0), intJ(3, 3))
        UpdateScreen(31)     ' position 31 contains a 6
        CellInputs("2", intE(1), intJ(3, 4))
        UpdateScreen(32)     ' position 32 contains a 2
        CellInputs("8", intE(2), intJ(3, 5))
        UpdateScreen(33)     ' position 33 contains an 8
        CellInputs("5", intE(3), intJ(4, 3))
        UpdateScreen(40)     ' Position 40 contains a 5
        ' The centre cell (4, 4) is position 41 and region slot intE(4), as in the other two
        ' grids.
        CellInputs("1", intE(4), intJ(4, 4))
        UpdateScreen(41)     ' Position 41 contains a 1
        CellInputs("9", intE(5), intJ(4, 5))
        UpdateScreen(42)     ' Position 42 contains a 9
        CellInputs("3", intE(6), intJ(5, 3))
        UpdateScreen(49)     ' Position 49 contains a 3
        CellInputs("4", intE(7), intJ(5, 4))
        UpdateScreen(50)     ' Position 50 contains a 4
        CellInputs("7", intE(8), intJ(5, 5))
        UpdateScreen(51)     ' Position 51 contains a 7

        ' Second row, right region
        CellInputs("5", intF(0), intJ(3, 6))
        UpdateScreen(34)     ' position 34 contains a 5
        CellInputs("4", intF(1), intJ(3, 7))
        UpdateScreen(35)     ' position 35 contains a 4
        CellInputs("9", intF(2), intJ(3, 8))
        UpdateScreen(36)     ' position 36 contains a 9
        CellInputs("3", intF(3), intJ(4, 6))
        UpdateScreen(43)     ' Position 43 contains a 3
        CellInputs("7", intF(4), intJ(4, 7))
        UpdateScreen(44)     ' Position 44 contains a 7
        CellInputs("8", intF(5), intJ(4, 8))
        UpdateScreen(45)     ' Position 45 contains a 8
        CellInputs("1", intF(6), intJ(5, 6))
        UpdateScreen(52)     ' Position 52 contains a 1
        CellInputs("6", intF(7), intJ(5, 7))
        UpdateScreen(53)     ' Position 53 contains a 6
        CellInputs("2", intF(8), intJ(5, 8))
        UpdateScreen(54)     ' Position 54 contains a 2

        ' Third row, left region
        CellInputs("5", intG(0), intJ(6, 0))
        UpdateScreen(55)     ' position 55 contains a 5
        CellInputs("1", intG(1), intJ(6, 1))
        UpdateScreen(56)     ' position 56 contains a 1
        CellInputs("8", intG(2), intJ(6, 2))
        UpdateScreen(57)     ' position 57 contains a 8
        CellInputs("7", intG(3), intJ(7, 0))
        UpdateScreen(64)     ' Position 64 contains a 7
        CellInputs("6", intG(4), intJ(7, 1))
        UpdateScreen(65)     ' Position 65 contains a 6
        CellInputs("2", intG(5), intJ(7, 2))
        UpdateScreen(66)     ' Position 66 contains a 2
        CellInputs("3", intG(6), intJ(8, 0))
        UpdateScreen(73)     ' Position 73 contains a 3
        CellInputs("4", intG(7), intJ(8, 1))
        UpdateScreen(74)     ' Position 74 contains a 4
        CellInputs("9", intG(8), intJ(8, 2))
        UpdateScreen(75)     ' Position 75 contains a 9

        ' Third row, center region
        CellInputs("7", intH(0), intJ(6, 3))
        UpdateScreen(58)     ' position 58 contains a 7
        CellInputs("9", intH(1), intJ(6, 4))
        UpdateScreen(59)     ' position 59 contains a 9
        CellInputs("6", intH(2), intJ(6, 5))
        UpdateScreen(60)     ' position 60 contains a 6
        CellInputs("4", intH(3), intJ(7, 3))
        UpdateScreen(67)     ' Position 67 contains a 4
        CellInputs("8", intH(4), intJ(7, 4))
        UpdateScreen(68)     ' Position 68 contains a 8
        CellInputs("3", intH(5), intJ(7, 5))
        UpdateScreen(69)     ' Position 69 contains a 3
        CellInputs("1", intH(6), intJ(8, 3))
        UpdateScreen(76)     ' Position 76 contains a 1
        CellInputs("5", intH(7), intJ(8, 4))
        UpdateScreen(77)     ' Position 77 contains an 5
        CellInputs("2", intH(8), intJ(8, 5))
        UpdateScreen(78)     ' Position 78 contains a 2

        ' Third row, right region
        CellInputs("4", intI(0), intJ(6, 6))
        UpdateScreen(61)     ' position 61 contains a 4
        CellInputs("2", intI(1), intJ(6, 7))
        UpdateScreen(62)     ' position 62 contains a 2
        CellInputs("3", intI(2), intJ(6, 8))
        UpdateScreen(63)     ' position 63 contains a 3
        CellInputs("9", intI(3), intJ(7, 6))
        UpdateScreen(70)     ' Position 70 contains a 9
        CellInputs("1", intI(4), intJ(7, 7))
        UpdateScreen(71)     ' Position 71 contains an 1
        CellInputs("5", intI(5), intJ(7, 8))
        UpdateScreen(72)     ' Position 72 contains a 5
        CellInputs("6", intI(6), intJ(8, 6))
        UpdateScreen(79)     ' Position 79 contains a 6
        CellInputs("8", intI(7), intJ(8, 7))
        UpdateScreen(80)     ' Position 80 contains a 8
        ' Row 8 of this grid reads 3 4 9 1 5 2 6 8 7, and column 8 reads 1 4 6 9 8 2 3 7 5, so
        ' this last digit closes both without a repeat.
        CellInputs("7", intI(8), intJ(8, 8))
        UpdateScreen(81)     ' Position 81 contains a 7

    End Sub

End Class

Partial Public Class frmSudoku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being a field, this reader and any file it has open stay alive across calls until it is
    ''' closed.
    ''' </summary>
    Dim datPuzzleRead As System.IO.StreamReader     'reads puzzle solution file into array

    'Syntax to create an instance of the forms

    ''' <summary>
    ''' These initializers, FirstPassForm through FeatureOffForm, run when frmSudoku is constructed,
    ''' before the body of New. Each pass form is created once per main form, and every use through
    ''' its field reaches that same instance.
    ''' </summary>
    Dim FirstPassForm As New frm1stPass
    Dim SecondPassForm As New frm2ndPass
    Dim ThirdPassForm As New frm3rdPass
    Dim FourthPassForm As New frm4thPass
    Dim FifthPassForm As New frm5thPass
    Dim SixthPassForm As New frm6thPass
    Dim SeventhPassForm As New frm7thPass
    Dim FourthSecretForm As New frm4thSecret
    Dim EighthSecretForm As New frm8thSecret
    Dim NinthPassForm As New frm9thPass
    Dim TenthPassForm As New frm10thPass
    Dim FeatureOffForm As New frmFeatureOff

    ''' <summary>
    ''' In Visual Basic the bound is the highest index, not the count. Each of these arrays holds
    ''' nine elements, 0 through 8, and an index of 9 throws IndexOutOfRangeException.
    ''' </summary>
    Dim intA(8) As Integer                              'array declarations
    Dim intB(8) As Integer
    Dim intC(8) As Integer
    Dim intD(8) As Integer
    Dim intE(8) As Integer
    Dim intF(8) As Integer
    Dim intG(8) As Integer
    Dim intH(8) As Integer
    Dim intI(8) As Integer
    Dim intArray(8) As Integer
    ''' <summary>
    ''' Each (8, 8) array runs 0 to 8 in both dimensions, giving 9 by 9 = 81 elements, one for each
    ''' position of a 9 by 9 grid.
    ''' </summary>
    Dim intLastCell(8, 8) As Integer
    Dim intJ(8, 8) As Integer
    Dim intK(8, 8) As Integer
    Dim objBackColorArray(8, 8) As Object
    Dim intSavedArray(8, 8) As Integer
    ''' <summary>
    ''' The upper bound 9 gives ten elements, 0 through 9, so a digit 1 to 9 can index this array
    ''' without subtracting one.
    ''' </summary>
    Dim intCellDigitsArray(9) As Integer            'holds all candidate digits for a single cell
    ''' <summary>
    ''' The first dimension runs 0 to 2, giving 3 by 61 = 183 elements in all.
    ''' </summary>
    Dim intLetter(2, 60) As Integer             'account for 61 columns 0 through 60
    Dim intRenderedDigits(8) As Integer         'holds the candidate digits that have been rendered
    ''' <summary>
    ''' The bounds 9, 8, 8 give 10 by 9 by 9 = 810 elements. The first index runs 0 to 9, so a digit
    ''' 1 to 9 fits there directly while the other two stay within 0 to 8.
    ''' </summary>
    Dim intDigitArray(9, 8, 8) As Integer      'ex: value '7' is stored in this puzzle: 1=row 0, col 3; 2=row 5, col 4; etc. then max. value will be 2
    ''' <summary>
    ''' Like intTwoCnt below, this array has ten elements, 0 through 9, so a digit 1 to 9 indexes it
    ''' directly.
    ''' </summary>
    Dim intCellSave(9) As Integer          'holds the number of occurrences in a specific cell for a specific digit throughout one pass
    Dim intTwoCnt(9) As Integer
    Dim intCntSave As Integer
    Dim intX As Integer
    Dim intY As Integer
    Dim intZ As Integer
    ''' <summary>
    ''' One Random is kept per form because Random objects created close together with the default
    ''' seed can start from the same clock value and repeat the same sequence. Every draw should
    ''' come from this object.
    ''' </summary>
    Dim rnd As New Random()     'Do this initialization only once.
    Dim intRandom1 As Integer
    Dim intRandom2 As Integer
    ''' <summary>
    ''' This flag is an Integer, so 0 means off. If a Boolean is ever assigned, Visual Basic
    ''' converts True to -1, not 1, so tests should compare against 0.
    ''' </summary>
    Dim intColorRedFlag As Integer = 0      'vs False
    Dim intCntrnd As Integer
    Dim intCnt As Integer = 0
    Dim intRow As Integer = 0       '(to identify a single cell in the puzzle physically) (not always the same as the value in DigitArray()) (same as sub A6)
    Dim intCol As Integer = 0       '(to identify a single cell in the puzzle physically) (not always the same as the value in DigitArray()) (same as sub A6)
    Dim intRowA As Integer = 0      '(needed to complete match) (same as sub A6)
    Dim intColA As Integer = 0      '(needed to complete match) (same as sub A6)
    Dim intRowB As Integer = 0      '(needed in matching just one cell)(same as sub A7)
    Dim intColB As Integer = 0      '(needed in matching just one cell)(same as sub A7)
    Dim intFirstTime As Integer = 0
    Dim intNumBlanks As Integer = 0             'to keep track of # of blank cells found
    Dim intTestDigit As Integer
    Dim intTrialNumber As Integer
    Dim intReverseNumber As Integer
    Dim intArrayElement As Integer
    Dim intNum As Integer
    Dim intColStart As Integer
    Dim intRowStart As Integer
    Dim intCellStart As Integer
    Dim intCellLocation As Integer
    Dim intCellCount As Integer
    Dim intCheckCount As Integer
    Dim intMultiArrayCount As Integer
    Dim intBox As Integer
    Dim intBoxRow As Integer
    Dim intBoxCol As Integer

    'following three variables hold the addition of entire columns (0 to 8) of digits and equate those sums to their equivalent letters
    '(used with chart that defines what letters are equivalent to what sums)
    Dim intValue As Integer
    Dim intArrayValue As Integer
    Dim intSum As Integer

    Dim intTestNumbers As Integer           'the number that UpdateScreen writes into a cell
    ''' <summary>
    ''' Typed As Object, this flag accepts any value. A Boolean or number stored here is boxed, and
    ''' comparisons on it depend on run-time conversion.
    ''' </summary>
    Dim intNumberMatch As Object             'flag which indicates a match has been made
    Dim strColorCode As String           'holds which color code is being processed as led from a value in intTemp()
    Dim objForeColor As Object
    Dim objNewColor As Object
    ''' <summary>
    ''' This is typed As Object as well, so reading its Name relies on run-time binding to the
    ''' FileInfo stored.
    ''' </summary>
    Dim objPuzzleRetrieved As Object         'the puzzle file selected in cboPuzzleNames, for btnRetrievePuzzle to load
    Dim int1stDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int2ndDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int3rdDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int4thDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int5thDigit As Integer           'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int6thDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int7thDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int8thDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim int9thDigit As Integer          'holds the sum of all digits in each with "3" to 9 correlated to values found in IntCellDigits1
    Dim intCellDigits As Integer        'holds the number of times a specific digit "1" to 9 is found in a single cell
    Dim intFirstDigit As Integer        'digit search values which starts with "0" through "9" each a single digit.
    Dim intSecondDigit As Integer       'digit search values which starts with "0" through "9" each a single digit.
    Dim intThirdDigit As Integer        'digit search values which starts with "0" through "9" each a single digit.
    Dim intFourthDigit As Integer       'digit search values which starts with "0" through "9" each a single digit.
    Dim intFifthDigit As Integer        'digit search values which starts with "0" through "9" each a single digit.
    Dim intSixthDigit As Integer        'digit search values which starts with "0" through "9" each a single digit.
    Dim intSeventhDigit As Integer      'digit search values which starts with "0" through "9" each a single digit.
    Dim intEighthDigit As Integer       'digit search values which starts with "0" through "9" each a single digit.
    Dim int1stCandidate As Integer = 0
    Dim int2ndCandidate As Integer = 0
    Dim int3rdCandidate As Integer = 0
    Dim int4thCandidate As Integer = 0
    Dim int5thCandidate As Integer = 0
    Dim int6thCandidate As Integer = 0
    Dim int7thCandidate As Integer = 0
    Dim int8thCandidate As Integer = 0
    Dim intFirstNumber As Integer       '1st test in sorting the series of array values are greater than 9 when added and need special treatment
    Dim intSecondNumber As Integer      '2nd test in sorting the series of array values are greater than 9 when added and need special treatment
    Dim intThirdNumber As Integer       '3rd test in sorting the series of array values are greater than 9 when added and need special treatment
    Dim intArraySelect As Integer
    Dim strCurrentDirectory As String
    Dim strPuzzleName As String
    Dim strPuzzleSolution As String
    ''' <summary>
    ''' The default Option Compare Binary is case-sensitive, so a test against "off" does not match
    ''' "Off" or "OFF".
    ''' </summary>
    Dim strListMultipleDigits As String = "off"
    Dim strMessage As String

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles clauses follow whatever object the field holds. Assigning a
    ''' different control to one of these fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtC0 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' InitializeComponent must run before anything touches a control. Until it does, every
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only when disposing is True are managed members released. During finalization the
        ' container may already have been finalized, and components stays Nothing if nothing
        ' assigns it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form is disposed last, so its window handle and child controls are released
        ' after the container.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Set while button 9 tries a digit: WriteCell then changes only intJ, which intSavedArray
    ''' restores, so the trials are not shown.
    ''' </summary>
    Dim blnTrialOnly As Boolean = False
    Dim intPassChanges As Integer          'cells changed by the current click of a solve button

    Private Sub btnFirstPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirstPass.Click
        If radTrain.Checked Then
            FirstPassForm.ShowDialog()
            Exit Sub
        End If
        Dim intUnit, intDigit, intCell, intFound, intCount As Integer
        intPassChanges = 0
        'a digit that a box lacks goes where only one open cell's row and column lack it too
        For intUnit = 18 To 26
            For intDigit = 1 To 9
                If Not UnitHolds(intUnit, intDigit) Then
                    intCount = 0
                    For Each intCell In UnitCells(intUnit)
                        If (CellNumber(intCell) = 0 Or CellNumber(intCell) > 9) _
                        And Not UnitHolds(intCell \ 9, intDigit) _
                        And Not UnitHolds(9 + intCell Mod 9, intDigit) Then
                            intCount += 1
                            intFound = intCell
                        End If
                    Next
                    If intCount = 1 Then WriteCell(intFound, intDigit, Color.Yellow, "Y")
                End If
            Next intDigit
        Next intUnit
        ShowPassChanges()
    End Sub

    Private Sub btnSecondPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSecondPass.Click
        If radTrain.Checked Then
            SecondPassForm.ShowDialog()
            Exit Sub
        End If
        Dim intCell, intDigits As Integer
        intPassChanges = 0
        'an open cell whose row, column and box leave one digit gets that digit
        For intCell = 0 To 80
            If CellNumber(intCell) = 0 Or CellNumber(intCell) > 9 Then
                intDigits = RemoveDigits(123456789, PeerSingles(intCell))
                If intDigits >= 1 And intDigits <= 9 Then WriteCell(intCell, intDigits, Color.Goldenrod, "G")
            End If
        Next intCell
        ShowPassChanges()
    End Sub

    Private Sub btnThirdPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThirdPass.Click
        If radTrain.Checked Then
            ThirdPassForm.ShowDialog()
            Exit Sub
        End If
        Dim intCell, intDigits As Integer
        intPassChanges = 0
        'each blank cell gets every digit that its row, column and box do not hold
        For intCell = 0 To 80
            If CellNumber(intCell) = 0 Then
                intDigits = RemoveDigits(123456789, PeerSingles(intCell))
                If intDigits <> 0 Then WriteCell(intCell, intDigits, Color.Aquamarine, "A")
            End If
        Next intCell
        ShowPassChanges()
    End Sub

    Private Sub btnNinthPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNinthPass.Click
        If radTrain.Checked Then
            NinthPassForm.ShowDialog()
            Exit Sub
        End If
        Dim intUnit, intDigit, intLine, intCell, intBoxCells() As Integer
        Dim strSlots As String, chrSlot As Char, blnSameRow, blnSameCol As Boolean
        intPassChanges = 0
        'a digit whose 2 or 3 places in a box lie in one row (column) leaves the rest of that line
        For intUnit = 18 To 26
            intBoxCells = UnitCells(intUnit)
            For intDigit = 1 To 9
                strSlots = DigitSlots(intUnit, intDigit)
                If Not UnitHolds(intUnit, intDigit) And (Len(strSlots) = 2 Or Len(strSlots) = 3) Then
                    blnSameRow = True
                    blnSameCol = True
                    For Each chrSlot In strSlots
                        If Val(chrSlot) \ 3 <> Val(strSlots(0)) \ 3 Then blnSameRow = False
                        If Val(chrSlot) Mod 3 <> Val(strSlots(0)) Mod 3 Then blnSameCol = False
                    Next
                    intLine = -1
                    If blnSameRow Then intLine = intBoxCells(Val(strSlots(0))) \ 9
                    If blnSameCol Then intLine = 9 + intBoxCells(Val(strSlots(0))) Mod 9
                    If intLine >= 0 Then
                        For Each intCell In UnitCells(intLine)
                            If Array.IndexOf(intBoxCells, intCell) < 0 Then TakeOut(intCell, CStr(intDigit), Color.Tomato, "T")
                        Next
                    End If
                End If
            Next intDigit
        Next intUnit
        ShowPassChanges()
    End Sub

    Private Sub btnFourthPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFourthPass.Click
        If radTrain.Checked Then
            FourthPassForm.ShowDialog()
            Exit Sub
        End If
        intPassChanges = 0
        TakeOutMatchingNumbers(2, Color.Violet, "V")      'TWINS
        ShowPassChanges()
    End Sub

    Private Sub btnFifthPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFifthPass.Click
        If radTrain.Checked Then
            FifthPassForm.ShowDialog()
            Exit Sub
        End If
        intPassChanges = 0
        TakeOutSingles()
        ShowPassChanges()
    End Sub

    Private Sub btnSixthPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSixthPass.Click
        If radTrain.Checked Then
            SixthPassForm.ShowDialog()
            Exit Sub
        End If
        intPassChanges = 0
        TakeOutMatchingNumbers(3, Color.SkyBlue, "SB")    'TRIPLETS
        ShowPassChanges()
    End Sub

    Private Sub btnEighthPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEighthPass.Click
        If radTrain.Checked Then
            EighthSecretForm.ShowDialog()
            Exit Sub
        End If
        Dim intDigit, intLines, intFirst, intSecond, intSide, intCell, intChanges As Integer
        Dim strSlots As String, intCorners As New List(Of Integer)
        intPassChanges = 0
        'X-WING: intLines 0 pairs two rows and takes the digit out of two columns; 9 the reverse
        For intDigit = 1 To 9
            For intLines = 0 To 9 Step 9
                For intFirst = intLines To intLines + 7
                    For intSecond = intFirst + 1 To intLines + 8
                        strSlots = DigitSlots(intFirst, intDigit)
                        If Len(strSlots) = 2 And strSlots = DigitSlots(intSecond, intDigit) _
                        And Not UnitHolds(intFirst, intDigit) And Not UnitHolds(intSecond, intDigit) Then
                            intCorners.Clear()
                            intChanges = intPassChanges
                            For Each intSide In New Integer() {9 - intLines + Val(strSlots(0)), 9 - intLines + Val(strSlots(1))}
                                For Each intCell In UnitCells(intSide)
                                    If intCell = UnitCells(intFirst)(intSide - 9 + intLines) Or intCell = UnitCells(intSecond)(intSide - 9 + intLines) Then
                                        intCorners.Add(intCell)
                                    Else
                                        TakeOut(intCell, CStr(intDigit), Color.DeepPink, "DP")
                                    End If
                                Next
                            Next
                            If intPassChanges > intChanges Then
                                For Each intCell In intCorners
                                    WriteCell(intCell, CellNumber(intCell), Color.CadetBlue, "CB")
                                Next
                            End If
                        End If
                    Next intSecond
                Next intFirst
            Next intLines
        Next intDigit
        ShowPassChanges()
    End Sub

    Private Sub btnForcedChains_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForcedChains.Click
        If radTrain.Checked Then
            FourthSecretForm.ShowDialog()
            Exit Sub
        End If
        Dim intCell, intTry, intOther As Integer, strPair As String, intTrial(1, 80) As Integer
        intPassChanges = 0
        'FORCED CHAINS: try each digit of a 2 digit cell; a cell made the same single both times keeps it
        For intCell = 0 To 80
            strPair = CStr(CellNumber(intCell))
            If Len(strPair) = 2 Then
                Array.Copy(intJ, intSavedArray, 81)
                blnTrialOnly = True
                For intTry = 0 To 1
                    intJ(intCell \ 9, intCell Mod 9) = Val(strPair(intTry))
                    Do
                        intPassChanges = 0
                        TakeOutSingles()
                    Loop Until intPassChanges = 0
                    For intOther = 0 To 80
                        intTrial(intTry, intOther) = CellNumber(intOther)
                    Next
                    Array.Copy(intSavedArray, intJ, 81)
                Next intTry
                blnTrialOnly = False
                intPassChanges = 0
                For intOther = 0 To 80
                    If intOther <> intCell And (CellNumber(intOther) = 0 Or CellNumber(intOther) > 9) _
                    And intTrial(0, intOther) = intTrial(1, intOther) And intTrial(0, intOther) <= 9 And intTrial(0, intOther) >= 1 Then
                        WriteCell(intOther, intTrial(0, intOther), Color.Pink, "P")
                    End If
                Next
                If intPassChanges > 0 Then Exit For
            End If
        Next intCell
        ShowPassChanges()
    End Sub

    Private Sub btnTenthPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTenthPass.Click
        If radTrain.Checked Then
            TenthPassForm.ShowDialog()
            Exit Sub
        End If
        Dim intUnit, intDigit As Integer, strSlots As String
        intPassChanges = 0
        'a digit found in just one candidate number of a row, column or box belongs in that cell
        For intUnit = 0 To 26
            For intDigit = 1 To 9
                strSlots = DigitSlots(intUnit, intDigit)
                If Len(strSlots) = 1 And Not UnitHolds(intUnit, intDigit) Then
                    WriteCell(UnitCells(intUnit)(Val(strSlots)), intDigit, Color.RoyalBlue, "RB")
                End If
            Next intDigit
        Next intUnit
        ShowPassChanges()
    End Sub

    Private Sub btnSeventhPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeventhPass.Click
        If radTrain.Checked Then
            SeventhPassForm.ShowDialog()
            Exit Sub
        End If
        Dim intCell As Integer, strPair As String
        intPassChanges = 0
        'guess: the first 2 digit cell keeps one of its digits, drawn at random
        For intCell = 0 To 80
            strPair = CStr(CellNumber(intCell))
            If Len(strPair) = 2 Then
                WriteCell(intCell, Val(strPair(rnd.Next(0, 2))), Color.Lime, "L")
                Exit For
            End If
        Next intCell
        ShowPassChanges()
    End Sub

    ''' <summary>
    ''' Button 6's rule, also run by button 9's trials: each single digit leaves the candidate
    ''' numbers of its row, column and box.
    ''' </summary>
    Private Sub TakeOutSingles()
        Dim intCell As Integer
        For intCell = 0 To 80
            TakeOut(intCell, PeerSingles(intCell), Color.Orange, "O")
        Next
    End Sub

    ''' <summary>
    ''' Buttons 5 and 7: intLength cells of a row, column or box holding the same intLength-digit
    ''' number take its digits out of the unit's other candidate numbers.
    ''' </summary>
    Private Sub TakeOutMatchingNumbers(ByVal intLength As Integer, ByVal objColor As Object, ByVal strCode As String)
        Dim intUnit, intCell, intOther, intCount, intCells() As Integer
        For intUnit = 0 To 26
            intCells = UnitCells(intUnit)
            For Each intCell In intCells
                If CellNumber(intCell) > 9 And Len(CStr(CellNumber(intCell))) = intLength Then
                    intCount = 0
                    For Each intOther In intCells
                        If CellNumber(intOther) = CellNumber(intCell) Then intCount += 1
                    Next
                    If intCount = intLength Then
                        For Each intOther In intCells
                            If CellNumber(intOther) <> CellNumber(intCell) Then TakeOut(intOther, CStr(CellNumber(intCell)), objColor, strCode)
                        Next
                    End If
                End If
            Next
        Next intUnit
    End Sub

    ''' <summary>
    ''' Takes strDigits out of the cell's candidate number; what is left, one digit or more, is
    ''' written. A single digit or a blank cell is left as it is.
    ''' </summary>
    Private Sub TakeOut(ByVal intCell As Integer, ByVal strDigits As String, ByVal objColor As Object, ByVal strCode As String)
        Dim intLeft As Integer = RemoveDigits(CellNumber(intCell), strDigits)
        If CellNumber(intCell) > 9 And intLeft <> 0 And intLeft <> CellNumber(intCell) Then WriteCell(intCell, intLeft, objColor, strCode)
    End Sub

    Private Function RemoveDigits(ByVal intNumber As Integer, ByVal strDigits As String) As Integer
        Dim chrDigit As Char, strLeft As String = ""
        For Each chrDigit In CStr(intNumber)
            If InStr(strDigits, chrDigit) = 0 Then strLeft &= chrDigit
        Next
        Return Val(strLeft)
    End Function

    ''' <summary>
    ''' Cells are numbered row * 9 + column, 0 to 80. Units 0-8 are the rows, 9-17 the columns and
    ''' 18-26 the boxes A to I; a unit's cells come in reading order.
    ''' </summary>
    Private Function UnitCells(ByVal intUnit As Integer) As Integer()
        Dim intSlot As Integer, intCells(8) As Integer
        For intSlot = 0 To 8
            If intUnit < 9 Then
                intCells(intSlot) = intUnit * 9 + intSlot
            ElseIf intUnit < 18 Then
                intCells(intSlot) = intSlot * 9 + intUnit - 9
            Else
                intCells(intSlot) = (((intUnit - 18) \ 3) * 3 + intSlot \ 3) * 9 + ((intUnit - 18) Mod 3) * 3 + intSlot Mod 3
            End If
        Next
        Return intCells
    End Function

    Private Function CellNumber(ByVal intCell As Integer) As Integer
        Return intJ(intCell \ 9, intCell Mod 9)
    End Function

    Private Function UnitHolds(ByVal intUnit As Integer, ByVal intDigit As Integer) As Boolean
        Return Array.Exists(UnitCells(intUnit), Function(intCell) CellNumber(intCell) = intDigit)
    End Function

    ''' <summary>
    ''' The single digits in the cell's row, column and box, other than the cell itself.
    ''' </summary>
    Private Function PeerSingles(ByVal intCell As Integer) As String
        Dim intUnit, intPeer As Integer, strSingles As String = ""
        For Each intUnit In New Integer() {intCell \ 9, 9 + intCell Mod 9, 18 + (intCell \ 27) * 3 + (intCell Mod 9) \ 3}
            For Each intPeer In UnitCells(intUnit)
                If intPeer <> intCell And CellNumber(intPeer) >= 1 And CellNumber(intPeer) <= 9 Then strSingles &= CellNumber(intPeer)
            Next
        Next
        Return strSingles
    End Function

    ''' <summary>
    ''' The slots 0-8 of the unit whose candidate numbers hold the digit, as a string such as "27".
    ''' </summary>
    Private Function DigitSlots(ByVal intUnit As Integer, ByVal intDigit As Integer) As String
        Dim intSlot As Integer, intCells() As Integer = UnitCells(intUnit), strSlots As String = ""
        For intSlot = 0 To 8
            If CellNumber(intCells(intSlot)) > 9 And InStr(CStr(CellNumber(intCells(intSlot))), CStr(intDigit)) > 0 Then strSlots &= intSlot
        Next
        Return strSlots
    End Function

    Private Sub WriteCell(ByVal intCell As Integer, ByVal intNumber As Integer, ByVal objColor As Object, ByVal strCode As String)
        intPassChanges += 1
        If blnTrialOnly Then
            intJ(intCell \ 9, intCell Mod 9) = intNumber
            Exit Sub
        End If
        intTestNumbers = intNumber
        objNewColor = objColor
        strColorCode = strCode
        UpdateScreen(intCell + 1)
    End Sub

    Private Sub ShowPassChanges()
        txtMessage.Text = "       " & intPassChanges & " cells changed"
    End Sub

    ''' <summary>
    ''' Turns a cell's text into its number (blank is 0; several digits such as 357 list the cell's
    ''' possible digits) and stores it in the cell's box slot, its grid cell and intTestNumbers.
    ''' </summary>
    Private Sub CellInputs(ByVal strCellText As String, ByRef intBoxSlot As Integer, ByRef intGridCell As Integer)
        intTestNumbers = Val(strCellText)
        intBoxSlot = intTestNumbers
        intGridCell = intTestNumbers
    End Sub
    Private Sub txtA0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA0.TextChanged
        CellInputs(txtA0.Text, intA(0), intJ(0, 0))
    End Sub
    Private Sub txtA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA1.TextChanged
        CellInputs(txtA1.Text, intA(1), intJ(0, 1))
    End Sub
    Private Sub txtA2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA2.TextChanged
        CellInputs(txtA2.Text, intA(2), intJ(0, 2))
    End Sub
    Private Sub txtA3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA3.TextChanged
        CellInputs(txtA3.Text, intA(3), intJ(1, 0))
    End Sub
    Private Sub txtA4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA4.TextChanged
        CellInputs(txtA4.Text, intA(4), intJ(1, 1))
    End Sub
    Private Sub txtA5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA5.TextChanged
        CellInputs(txtA5.Text, intA(5), intJ(1, 2))
    End Sub
    Private Sub txtA6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA6.TextChanged
        CellInputs(txtA6.Text, intA(6), intJ(2, 0))
    End Sub
    Private Sub txtA7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA7.TextChanged
        CellInputs(txtA7.Text, intA(7), intJ(2, 1))
    End Sub
    Private Sub txtA8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA8.TextChanged
        CellInputs(txtA8.Text, intA(8), intJ(2, 2))
    End Sub
    Private Sub txtB0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB0.TextChanged
        CellInputs(txtB0.Text, intB(0), intJ(0, 3))
    End Sub
    Private Sub txtB1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB1.TextChanged
        CellInputs(txtB1.Text, intB(1), intJ(0, 4))
    End Sub
    Private Sub txtB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB2.TextChanged
        CellInputs(txtB2.Text, intB(2), intJ(0, 5))
    End Sub
    Private Sub txtB3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB3.TextChanged
        CellInputs(txtB3.Text, intB(3), intJ(1, 3))
    End Sub
    Private Sub txtB4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB4.TextChanged
        CellInputs(txtB4.Text, intB(4), intJ(1, 4))
    End Sub
    Private Sub txtB5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB5.TextChanged
        CellInputs(txtB5.Text, intB(5), intJ(1, 5))
    End Sub
    Private Sub txtB6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB6.TextChanged
        CellInputs(txtB6.Text, intB(6), intJ(2, 3))
    End Sub
    Private Sub txtB7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB7.TextChanged
        CellInputs(txtB7.Text, intB(7), intJ(2, 4))
    End Sub
    Private Sub txtB8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB8.TextChanged
        CellInputs(txtB8.Text, intB(8), intJ(2, 5))
    End Sub
    Private Sub txtC0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC0.TextChanged
        CellInputs(txtC0.Text, intC(0), intJ(0, 6))
    End Sub
    Private Sub txtC1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC1.TextChanged
        CellInputs(txtC1.Text, intC(1), intJ(0, 7))
    End Sub
    Private Sub txtC2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC2.TextChanged
        CellInputs(txtC2.Text, intC(2), intJ(0, 8))
    End Sub
    Private Sub txtC3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC3.TextChanged
        CellInputs(txtC3.Text, intC(3), intJ(1, 6))
    End Sub
    Private Sub txtC4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC4.TextChanged
        CellInputs(txtC4.Text, intC(4), intJ(1, 7))
    End Sub
    Private Sub txtC5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC5.TextChanged
        CellInputs(txtC5.Text, intC(5), intJ(1, 8))
    End Sub
    Private Sub txtC6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC6.TextChanged
        CellInputs(txtC6.Text, intC(6), intJ(2, 6))
    End Sub
    Private Sub txtC7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC7.TextChanged
        CellInputs(txtC7.Text, intC(7), intJ(2, 7))
    End Sub
    Private Sub txtC8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC8.TextChanged
        CellInputs(txtC8.Text, intC(8), intJ(2, 8))
    End Sub
    Private Sub txtD0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD0.TextChanged
        CellInputs(txtD0.Text, intD(0), intJ(3, 0))
    End Sub
    Private Sub txtD1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD1.TextChanged
        CellInputs(txtD1.Text, intD(1), intJ(3, 1))
    End Sub
    Private Sub txtD2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD2.TextChanged
        CellInputs(txtD2.Text, intD(2), intJ(3, 2))
    End Sub
    Private Sub txtD3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD3.TextChanged
        CellInputs(txtD3.Text, intD(3), intJ(4, 0))
    End Sub
    Private Sub txtD4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD4.TextChanged
        CellInputs(txtD4.Text, intD(4), intJ(4, 1))
    End Sub
    Private Sub txtD5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD5.TextChanged
        CellInputs(txtD5.Text, intD(5), intJ(4, 2))
    End Sub
    Private Sub txtD6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD6.TextChanged
        CellInputs(txtD6.Text, intD(6), intJ(5, 0))
    End Sub
    Private Sub txtD7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD7.TextChanged
        CellInputs(txtD7.Text, intD(7), intJ(5, 1))
    End Sub
    Private Sub txtD8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD8.TextChanged
        CellInputs(txtD8.Text, intD(8), intJ(5, 2))
    End Sub
    Private Sub txtE0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE0.TextChanged
        CellInputs(txtE0.Text, intE(0), intJ(3, 3))
    End Sub
End Class

Option Explicit On
Imports System.IO  'Allows the import of the proper class to read/write from/to a text file
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Color

Partial Public Class frmSudoku
    Inherits System.Windows.Forms.Form

    Private Sub btnSavePuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePuzzle.Click
        'This subroutine saves a number puzzle to a txt file for later retrieval
        Dim objLinesToWrite As New StreamWriter("SavePuzzle.txt", _
                                      False)  'Create or overwrite the existing file
        ' A cell's number is row*9 + column + 1. Row 2, column 5 is 24, the same numbering
        ' UpdateCellProperties uses.
        intCellLocation = 0
        ' The file holds three lines per cell, 243 in all for 81 cells: the cell number 1-81, the
        ' number (0 when empty) and the colour code. Readers take the lines in threes, so this
        ' order must match btnRetrieveScreen_Click.
        For intRow = 0 To 8
            For intCol = 0 To 8
                intCellLocation += 1    'Increase by one the text cell number the color or number or both are being saved to
                intTestNumbers = intJ(intRow, intCol)   'Retrieve the number contained within the table, interpreted as row,column
                strColorCode = objBackColorArray(intRow, intCol)    'Retrieve the cell color code and save it to the file for retrieval later
                objLinesToWrite.WriteLine(intCellLocation)  'Signify a new number and/or cell color to save next
                objLinesToWrite.WriteLine(intTestNumbers)   'Record the number, if any, to be saved
                objLinesToWrite.WriteLine(strColorCode)     'Finally, save the cell color
            Next intCol
        Next intRow

        objLinesToWrite.Close() 'Done with the save process, close the text file
    End Sub
    Private Sub btnRetrieveScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveScreen.Click
        'This subroutine retrieves the puzzle data to restore the saved screen
        'Any user changes made since the save will not be recorded
        Try
            ' The second argument turns off byte order mark detection, so the file is read as
            ' UTF-8.
            Using objLinesToRead As StreamReader = New StreamReader("SavePuzzle.txt", _
                                  False)   'Attach the StreamReader object to the file
            BlankScreen()   'Empty every cell first, so cells saved empty are empty again
            ' Peek is tested only before each group of three lines, so the loop relies on the line
            ' count being a multiple of three.
            Do While objLinesToRead.Peek() <> -1    'Search for and read until the end of the puzzle file has been reached
                ' Each line is converted from String to Integer implicitly. A non-numeric line
                ' throws and ends the restore in the Catch below, after the cells already read
                ' have been redrawn.
                intCellLocation = (objLinesToRead.ReadLine) 'Assign the next line in the file as the cell location to change
                intTestNumbers = (objLinesToRead.ReadLine)  'Next line assign as the number to restore in the currrent cell location
                                                            'If no number is to be restored, a 0 is assigned, this is recorded
                                                            'so that a side effect doesn't occur.  If the last value isn't recorded
                                                            'the next line is retrieved and just assigned as the value to restore
                                                            'instead of having the value and cell location read from separate lines of text.
                strColorCode = (objLinesToRead.ReadLine)    'Last, retrieve the cell color from the text file, this also signifies the next
                                                            'grouping of text
                Select Case strColorCode    'Translate from the string code to the actual color
                    ' A code not listed here leaves objNewColor as it was for the previous cell.
                    Case "W"
                        objNewColor = White
                    Case "CB"
                        objNewColor = CadetBlue
                    Case "P"
                        objNewColor = Pink
                    Case "Y"
                        objNewColor = Yellow
                    Case "T"
                        objNewColor = Tomato
                    Case "DP"
                        objNewColor = DeepPink
                    Case "L"
                        objNewColor = Lime
                    Case "G"
                        objNewColor = Goldenrod
                    Case "O"
                        objNewColor = Orange
                    Case "A"
                        objNewColor = Aquamarine
                    Case "V"
                        objNewColor = Violet
                    Case "SB"
                        objNewColor = SkyBlue
                    Case "C"
                        objNewColor = Coral
                    Case "GY"
                        objNewColor = GreenYellow
                    Case "RB"
                        objNewColor = RoyalBlue
                    Case "R"
                        objNewColor = Red
                End Select
                ' Cells stored with 0 are skipped, so they stay empty and keep the colour they
                ' currently show.
                If intTestNumbers <> 0 Then    'Only if there is a number to assign
                    UpdateScreen(intCellLocation)   'Redisplay the puzzle data
                End If
            Loop
            End Using  'Done restoring the puzzle data to the screen.
        Catch oException As Exception
            MessageBox.Show("File was not saved or is corrupted!!, Restart the puzzle solver and try again")
        End Try     'This try...catch block was used to detect a problem with the file I/O and bad data
        'usage in checking the txt file for corruption.
    End Sub
    Private Sub txtNewPuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPuzzle.Click
        txtNewPuzzle.Text = ""  'Clear out the text box
    End Sub
    Private Sub txtNewPuzzle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPuzzle.TextChanged
    End Sub
    ''' <summary>
    ''' Clicking btnSave moves focus off the textbox, so this runs first and btnSave_Click sees the
    ''' current text.
    ''' </summary>
    Private Sub txtNewPuzzle_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPuzzle.Leave
        'Once you leave the textbox this subroutine is automatically called
        strPuzzleName = txtNewPuzzle.Text  'This method allows the existing user entered puzzle name to pass to the next sub
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Save a newly created puzzle to a .txt file
        If strPuzzleName = "" Then ' This string variable was loaded previously by the user entering in the name of
            'the puzzle in the text box.  If it is blank, if no name was entered into the text box then
            'display an error. 
            MessageBox.Show("Enter a puzzle name", "Missing data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else    'If a name was entered in the textbox then save the puzzle 
            ' This changes strPuzzleName itself, so it is added only when the name lacks it.
            If Not strPuzzleName.EndsWith(".txt") Then strPuzzleName += ".txt"  'Add on the end of the puzzle name .txt to create an extension so that it can be opened as a text file
            ' True appends, so saving again under the same name adds another 243 lines. A later
            ' restore replays both sets in order, and the last one wins for each cell.
            Dim objLinesToWrite As New StreamWriter(strPuzzleName, True) 'Open the .txt file with the name
            'entered by the user
            intCellLocation = 0   'Set the initial starting cell location to zero
            For intRow = 0 To 8
                For intCol = 0 To 8
                    intCellLocation += 1 'Add one to cell counter so that less fiddling with row & col
                    intTestNumbers = intJ(intRow, intCol)   'Retrieve the test number 
                    strColorCode = objBackColorArray(intRow, intCol)    'Retrieve the background color for the cell, this will also be saved
                    objLinesToWrite.WriteLine(intCellLocation)  'Add the cell location to the text file to mark new data
                    objLinesToWrite.WriteLine(intTestNumbers)
                    objLinesToWrite.WriteLine(strColorCode)
                Next intCol
            Next intRow
            objLinesToWrite.Close()
        End If
    End Sub
    Private Sub cboPuzzleNames_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPuzzleNames.DropDown
        'When the drop down arrow is clicked search the default directory for files
        'Disply all .txt files 
        cboPuzzleNames.Items.Clear()    'Initially clear all of the items from the drop down list
        ' Files are written and opened by bare name, which resolves against this same current
        ' directory. The list therefore shows what the save buttons wrote there, SavePuzzle.txt
        ' included.
        strCurrentDirectory = Directory.GetCurrentDirectory() 'Get the filepath of the current directory of the exe
        Try
            'Create the fileinfo class and directoryinfo class and create file and directory variables
            Dim objFileNames As FileInfo, objDirectory As New DirectoryInfo(strCurrentDirectory)
            'With a list of the fileinfo files in the directory, instantiate the class again
            'to create subfiles object and load with file names
            Dim afiSubFiles() As FileInfo = objDirectory.GetFiles
            For Each objFileNames In afiSubFiles  'For every file in the file directory       
                ' The comparison is case-sensitive, so a file ending in .TXT is not listed.
                If objFileNames.Extension = ".txt" Then 'If the file is a text file
                    cboPuzzleNames.Items.Add(objFileNames)  'Add file names to the combobox and display it 
                End If
            Next
        Catch oException As Exception
            MessageBox.Show("Try selecting it again from the drop down list", "Puzzle can't be found", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub cboPuzzleNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPuzzleNames.SelectedIndexChanged
        'Selection of the puzzle by the user to be retrieved
        Try
            If cboPuzzleNames.SelectedIndex <> -1 Then  'If it is not empty then
                ' Items are FileInfo objects, so objPuzzleRetrieved holds a FileInfo whose Name is
                ' the file name without its folder.
                objPuzzleRetrieved = cboPuzzleNames.Items.Item(cboPuzzleNames.SelectedIndex)
            End If
        Catch oException As Exception
            MessageBox.Show("Try selecting the puzzle again from the drop down list", "Puzzle can't be found", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub btnRetrievePuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrievePuzzle.Click
        'Retrieve a puzzle selected by the user from the drop down list & restore it to
        'the screen
        Try
            ' If this throws, nothing is opened and the Catch below asks for another selection.
            strPuzzleName = objPuzzleRetrieved.Name.ToString() 'Get the name of the object which is the filename   
        If strPuzzleName <> "" Then   'If it is not empty then
            ' The bare file name is opened relative to the current directory, the same one the
            ' list was built from.
            Using objLinesToRead As StreamReader = New StreamReader(strPuzzleName)
            BlankScreen()   'Empty every cell first, so the puzzle's empty cells are empty

            Do While objLinesToRead.Peek() <> -1  'Retrieve all of the lines from the text file
                intCellLocation = (objLinesToRead.ReadLine)
                intTestNumbers = (objLinesToRead.ReadLine)
                strColorCode = (objLinesToRead.ReadLine)
                Select Case strColorCode    'Translate string code to the appropriate color value
                    Case "W"
                        objNewColor = White
                    Case "CB"
                        objNewColor = CadetBlue
                    Case "DP"
                        objNewColor = DeepPink
                    Case "P"
                        objNewColor = Pink
                    Case "Y"
                        objNewColor = Yellow
                    Case "L"
                        objNewColor = Lime
                    Case "G"
                        objNewColor = Goldenrod
                    Case "O"
                        objNewColor = Orange
                    Case "A"
                        objNewColor = Aquamarine
                    Case "T"
                        objNewColor = Tomato
                    Case "V"
                        objNewColor = Violet
                    Case "SB"
                        objNewColor = SkyBlue
                    Case "RB"
                        objNewColor = RoyalBlue
                    Case "C"
                        objNewColor = Coral
                    Case "GY"
                        objNewColor = GreenYellow
                    Case "R"
                        objNewColor = Red
                End Select
                If intTestNumbers <> 0 Then
                    UpdateScreen(intCellLocation) 'Redisplay the screen
                End If
            Loop 'Read until the end of the file
            End Using
        End If
        Catch oException As Exception
            MessageBox.Show("Try selecting a puzzle again from the drop down list", "Puzzle can't be found", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub btnCheckSolution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckSolution.Click
        'To check the puzzle solution if it exists    
        intNumberMatch = 0
        ' Each 9×9 flag array marks, per cell, that the cell's box, row or column failed its
        ' check. 99 is the flag and 0 means unflagged. The arrays are new on every click, so flags
        ' never carry over from an earlier check.
        Dim intBoxTotal As Integer = 0, intVertical As Integer = 0, intHorizontal As Integer = 0, _
        intBoxDigits As Integer = 0, intRowDigits As Integer = 0, intColumnDigits As Integer = 0, _
        intRedCount As Integer = 0, _
        intBoxFindRedError(8, 8) As Integer, _
        intRowFindRedError(8, 8) As Integer, _
        intColumnFindRedError(8, 8) As Integer
        'Assign cell location to equal zero
        intCellLocation = 0
        For intRow = 0 To 8
            For intCol = 0 To 8 'Horizontal 1 through 9, build the next call structure
                intCellLocation += 1    'Add one to the cell location counter 
                ' GetBoxArray sets intArray to this cell's 3×3 box, which the loop below reads by
                ' index 0 to 8.
                Call GetBoxArray(intRow, intCol)   'Get the box array for the current cell location
                intTrialNumber = intJ(intRow, intCol) 'Extract the number from the array 
                intArrayElement = 0 'Set the array element to zero to begin

                ' Each of the nine steps adds one box element, the row element at column
                ' intArrayElement, and the column element at row intArrayElement.
                Do
                    intBoxTotal += intArray(intArrayElement) 'Sum the box values 
                    intHorizontal += intJ(intRow, intArrayElement) 'Sum the row values 0-8
                    intVertical += intJ(intArrayElement, intCol) 'Sum the column values 0-8
                    ' Bit n is set once digit n is seen, so a group holding 1 to 9 once each sets 1022.
                    intBoxDigits = intBoxDigits Or (1 << intArray(intArrayElement))
                    intRowDigits = intRowDigits Or (1 << intJ(intRow, intArrayElement))
                    intColumnDigits = intColumnDigits Or (1 << intJ(intArrayElement, intCol))
                    'incorrect values are in the array if added do not equal 45
                    intArrayElement += 1
                Loop Until intArrayElement > 8
                ' A group passes when its nine values total 45, the sum of 1 through 9, and hold
                ' each digit once.
                If intBoxTotal = 45 And intBoxDigits = 1022 Then 'If the values sum to 45 then the solution might be correct,
                    'depending on the intHorizontal and intVertical sums
                    'Box values sum to 45
                    intNumberMatch += 0 'Add zero, meaning the sum was correct
                Else
                    intBoxFindRedError(intRow, intCol) = 99 '99 to recognize as red error
                    ' intNumberMatch counts failed checks per cell. A failing row, column or box
                    ' adds 9, once for each of its cells. Only 0 means every check passed.
                    intNumberMatch += 1 'If the value is not 45 then add 1
                End If
                If intHorizontal = 45 And intRowDigits = 1022 Then 'Row values sum to 45
                    intNumberMatch += 0 'Add zero, meaning the sum was correct
                Else
                    intRowFindRedError(intRow, intCol) = 99 '99 to recognize as red error
                    intNumberMatch += 1 'If the value is not 45 then add 1
                End If
                If intVertical = 45 And intColumnDigits = 1022 Then 'Column values sum to 45
                    intNumberMatch += 0 'Add zero, meaning the sum was correct
                Else
                    intColumnFindRedError(intRow, intCol) = 99 '99 to recognize as red error
                    intNumberMatch += 1 'If the value is not 45 then add 1
                End If
                'If this cell was marked red, set it back to white
                If objBackColorArray(intRow, intCol) = "R" Then
                    ' Cells left red by an earlier check are redrawn white here. The second pass
                    ' below turns those still flagged red again.
                    intTestNumbers = intJ(intRow, intCol)  'Retrieve the number from the screen 
                    objNewColor = White  'Set the color to white
                    strColorCode = "W"
                    UpdateScreen(intCellLocation) 'Redisplay the screen
                End If
                ' The sums build up inside the Do loop. They must be zeroed before the next cell,
                ' or its totals would include this cell's values.
                intBoxTotal = 0
                intHorizontal = 0
                intVertical = 0
                intBoxDigits = 0
                intRowDigits = 0
                intColumnDigits = 0
            Next intCol
        Next intRow
        If intNumberMatch = 0 Then  'if correct, if sum equals all zeros
            strPuzzleSolution = "Correct"
            txtMessage.Text = "       The Puzzle Solution is Correct !!!"
        Else    'If the intHorizontal and intVertical sums of the puzzle solution is incorrect,
            'Find the numeric error in the puzzle solution and highlight it in red
            strPuzzleSolution = "Wrong"
            txtMessage.Text = "       Sorry, the Puzzle Solution is Wrong !!!"
            intCellLocation = 0
            For intRow = 0 To 8
                For intCol = 0 To 8
                    intCellLocation += 1

                    If (intRowFindRedError(intRow, intCol) = 99 And _
                        intColumnFindRedError(intRow, intCol) = 99) Then
                        intRedCount = 1
                    ElseIf intBoxFindRedError(intRow, intCol) <> Nothing Then
                        intRedCount = 1
                    ElseIf intRowFindRedError(intRow, intCol) <> Nothing Then
                        intRedCount = 1
                    ElseIf intColumnFindRedError(intRow, intCol) <> Nothing Then
                        intRedCount = 1
                    End If
                    If intRedCount = 1 Then
                        ' intRedCount is shared across cells and is cleared here, so the next cell
                        ' is judged only on its own flags.
                        intRedCount = 0
                        intTestNumbers = intJ(intRow, intCol) 'Retrieve the number from the screen 
                        objNewColor = Red  'Set the color for the cell
                        strColorCode = "R"  'Name the color ref code
                        UpdateScreen(intCellLocation) 'Redisplay the screen
                        intRowFindRedError(intRow, intCol) = 0
                        intColumnFindRedError(intRow, intCol) = 0
                    End If
                Next intCol
            Next intRow
        End If
    End Sub
    ''' <summary>
    ''' Picks the box that holds the given row and column. Rows 0-2, 3-5 and 6-8 give boxes A-C, D-F
    ''' and G-I, and the column band picks within them. intArray is set to that box's array, and
    ''' intCellStart to the cell number of its top-left cell. A row outside 0 to 8 leaves both
    ''' unchanged.
    ''' </summary>
    Private Sub GetBoxArray(ByVal intRow, ByVal intCol)
        'obtains the box array to be used in checking the solution
        Select Case intRow  'Which range of rows are the numbers in
            Case 0 To 2   
                If intCol < 3 Then 'Select the column
                    intArray = intA 'Which cell range is selected
                    intCellStart = 1
                ElseIf intCol > 2 And intCol < 6 Then
                    intArray = intB
                    intCellStart = 4
                ElseIf intCol > 5 Then
                    intArray = intC
                    intCellStart = 7
                End If
            Case 3 To 5 'Next row and column range
                If intCol < 3 Then
                    intArray = intD
                    intCellStart = 28
                ElseIf intCol > 2 And intCol < 6 Then
                    intArray = intE
                    intCellStart = 31
                ElseIf intCol > 5 Then
                    intArray = intF
                    ' intCellStart is the row band start * 9 + the column band start + 1 in the
                    ' row-by-row numbering. Rows 3-5 with columns 6-8 give 3*9+6+1 = 34.
                    intCellStart = 34
                End If
            Case 6 To 8 'Next row and column range
                If intCol < 3 Then
                    intArray = intG
                    intCellStart = 55
                ElseIf intCol > 2 And intCol < 6 Then
                    intArray = intH
                    intCellStart = 58
                ElseIf intCol > 5 Then
                    intArray = intI
                    intCellStart = 61
                End If
        End Select
    End Sub
    ' Update the text of a cell when a move is made
    Private Sub UpdateCellProperties(ByVal intCellTarget As Integer, _
    ByVal objProperty As Object, _
    ByVal strValue As String)

        ' Cell numbers run row by row over the whole grid, 1 to 81, as the save loops count them.
        ' Each textbox is named by its 3×3 box letter and its 0-8 position inside that box, read
        ' left to right and top to bottom. Example: cell 41 is row 4, column 4 (4*9+4+1), the
        ' centre of box E, so txtE4.
        Select Case intCellTarget   'Select cell to update
            Case 1
                txtA0.Text = strValue   'Assign the text value
            Case 2
                txtA1.Text = strValue
            Case 3
                txtA2.Text = strValue
            Case 4
                txtB0.Text = strValue
            Case 5
                txtB1.Text = strValue
            Case 6
                txtB2.Text = strValue
            Case 7
                txtC0.Text = strValue
            Case 8
                txtC1.Text = strValue
            Case 9
                txtC2.Text = strValue
            Case 10
                txtA3.Text = strValue
            Case 11
                txtA4.Text = strValue
            Case 12
                txtA5.Text = strValue
            Case 13
                txtB3.Text = strValue
            Case 14
                txtB4.Text = strValue
            Case 15
                txtB5.Text = strValue
            Case 16
                txtC3.Text = strValue
            Case 17
                txtC4.Text = strValue
            Case 18
                txtC5.Text = strValue
            Case 19
                txtA6.Text = strValue
            Case 20
                txtA7.Text = strValue
            Case 21
                txtA8.Text = strValue
            Case 22
                txtB6.Text = strValue
            Case 23
                txtB7.Text = strValue
            Case 24
                txtB8.Text = strValue
            Case 25
                txtC6.Text = strValue
            Case 26
                txtC7.Text = strValue
            Case 27
                txtC8.Text = strValue
            Case 28
                txtD0.Text = strValue
            Case 29
                txtD1.Text = strValue
            Case 30
                txtD2.Text = strValue
            Case 31
                txtE0.Text = strValue
            Case 32
                txtE1.Text = strValue
            Case 33
                txtE2.Text = strValue
            Case 34
                txtF0.Text = strValue
            Case 35
                txtF1.Text = strValue
            Case 36
                txtF2.Text = strValue
            Case 37
                txtD3.Text = strValue
            Case 38
                txtD4.Text = strValue
            Case 39
                txtD5.Text = strValue
            Case 40
                txtE3.Text = strValue
            Case 41
                txtE4.Text = strValue
            Case 42
                txtE5.Text = strValue
            Case 43
                txtF3.Text = strValue
            Case 44
                txtF4.Text = strValue
            Case 45
                txtF5.Text = strValue
            Case 46
                txtD6.Text = strValue
            Case 47
                txtD7.Text = strValue
            Case 48
                txtD8.Text = strValue
            Case 49
                txtE6.Text = strValue
            Case 50
                txtE7.Text = strValue
            Case 51
                txtE8.Text = strValue
            Case 52
                txtF6.Text = strValue
            Case 53
                txtF7.Text = strValue
            Case 54
                txtF8.Text = strValue
            Case 55
                txtG0.Text = strValue
            Case 56
                txtG1.Text = strValue
            Case 57
                txtG2.Text = strValue
            Case 58
                txtH0.Text = strValue
            Case 59
                txtH1.Text = strValue
            Case 60
                txtH2.Text = strValue
            Case 61
                txtI0.Text = strValue
            Case 62
                txtI1.Text = strValue
            Case 63
                txtI2.Text = strValue
            Case 64
                txtG3.Text = strValue
            Case 65
                txtG4.Text = strValue
            Case 66
                txtG5.Text = strValue
            Case 67
                txtH3.Text = strValue
            Case 68
                txtH4.Text = strValue
            Case 69
                txtH5.Text = strValue
            Case 70
                txtI3.Text = strValue
            Case 71
                txtI4.Text = strValue
            Case 72
                txtI5.Text = strValue
            Case 73
                txtG6.Text = strValue
            Case 74
                txtG7.Text = strValue
            Case 75
                txtG8.Text = strValue
            Case 76
                txtH6.Text = strValue
            Case 77
                txtH7.Text = strValue
            Case 78
                txtH8.Text = strValue
            Case 79
                txtI6.Text = strValue
            Case 80
                txtI7.Text = strValue
            Case 81
                txtI8.Text = strValue
        End Select
    End Sub
    Private Sub radPlay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPlay.CheckedChanged

    End Sub
    Private Sub radTrain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTrain.CheckedChanged

    End Sub
    Private Sub radCreate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCreate.CheckedChanged

    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            ' Print raises PrintPage for the single page. A failure, such as having no printer, is
            ' reported in txtMessage instead of ending the program.
            prtScreen.Print()
        Catch objException As Exception
            txtMessage.Text = "The printing operation failed"
        End Try
    End Sub
    Private Sub prtScreen_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles prtScreen.PrintPage
        Dim objFont As Font = New Font("Arial", 18)
        Dim font17 As Font = New Font("Arial", 17)
        Dim font15 As Font = New Font("Arial", 15)
        Dim font14 As Font = New Font("Arial", 14)
        Dim font13 As Font = New Font("Arial", 13)
        Dim font10 As Font = New Font("Arial", 10)
        Dim objPen As New Pen(Color.Black, 3)
        Dim posX As Single
        Dim posY As Single
        posX = e.MarginBounds.Left
        posY = e.MarginBounds.Top
        ' The thick rectangles outline the three horizontal bands and the middle column band,
        ' which gives the 3×3 box borders. The thin lines below split each box into cells.
        e.Graphics.DrawRectangle(objPen, posX + 12, posY + 18, 588, 200)
        e.Graphics.DrawRectangle(objPen, posX + 12, posY + 219, 588, 200)
        e.Graphics.DrawRectangle(objPen, posX + 12, posY + 418, 588, 200)
        e.Graphics.DrawRectangle(objPen, posX + 12, posY + 217, 588, 200)
        e.Graphics.DrawRectangle(objPen, posX + 11, posY + 17, 588, 600)
        e.Graphics.DrawRectangle(objPen, posX + 204, posY + 18, 197, 600)
        e.Graphics.DrawRectangle(objPen, posX + 205, posY + 18, 198, 600)
        'Drawn vertical downward 1/3 of screen lines
        e.Graphics.DrawLine(Pens.Black, posX + 76, posY + 20, posX + 76, posY + 617)
        e.Graphics.DrawLine(Pens.Black, posX + 138, posY + 20, posX + 138, posY + 617)
        e.Graphics.DrawLine(Pens.Black, posX + 269, posY + 20, posX + 269, posY + 617)
        e.Graphics.DrawLine(Pens.Black, posX + 333, posY + 20, posX + 333, posY + 617)
        e.Graphics.DrawLine(Pens.Black, posX + 466, posY + 20, posX + 466, posY + 617)
        e.Graphics.DrawLine(Pens.Black, posX + 530, posY + 20, posX + 530, posY + 617)
        'Drawn horizontal rightward 1/3 of screen lines
        e.Graphics.DrawLine(Pens.Black, posX + 12, posY + 88, posX + 600, posY + 88)
        e.Graphics.DrawLine(Pens.Black, posX + 12, posY + 154, posX + 600, posY + 154)
        e.Graphics.DrawLine(Pens.Black, posX + 12, posY + 286, posX + 600, posY + 286)
        e.Graphics.DrawLine(Pens.Black, posX + 12, posY + 356, posX + 600, posY + 356)
        e.Graphics.DrawLine(Pens.Black, posX + 12, posY + 488, posX + 600, posY + 488)
        e.Graphics.DrawLine(Pens.Black, posX + 12, posY + 554, posX + 600, posY + 554)
        posX = e.MarginBounds.Left + 36
        posY = e.MarginBounds.Top + 31
        'Begin building the printout page, one page only
        For intRow = 0 To 8     'Cycle through the array building the page
            For intCol = 0 To 8
                intTestNumbers = intJ(intRow, intCol)   'assign numbers to print from the number array
                ' Font size and left shift change with the digit count so that longer values stay
                ' inside the 64-unit cell. Zero, negatives and values of nine or more digits print
                ' nothing.
                If intTestNumbers > 0 And intTestNumbers < 10 Then
                    ' Red applies only to one-digit numbers in the inner 7×7 cells, and only while
                    ' intColorRedFlag is 1. The border rows and columns always print black.
                    If intRow <> 0 And _
                        intRow <> 8 And _
                        intCol <> 0 And _
                        intCol <> 8 _
                    And intColorRedFlag = 1 Then
                        e.Graphics.DrawString(intTestNumbers, objFont, Brushes.Red, posX, posY) 'Draw the number
                        'starting at the x, y position and include font
                        'this prints text when number char length is 1
                    Else
                        e.Graphics.DrawString(intTestNumbers, objFont, Brushes.Black, posX, posY)
                    End If
                ElseIf intTestNumbers > 9 And intTestNumbers < 100 Then
                    e.Graphics.DrawString(intTestNumbers, font17, Brushes.Black, posX - 8, posY)
                ElseIf intTestNumbers > 99 And intTestNumbers < 1000 Then
                    e.Graphics.DrawString(intTestNumbers, font15, Brushes.Black, posX - 12, posY)
                ElseIf intTestNumbers > 999 And intTestNumbers < 10000 Then
                    e.Graphics.DrawString(intTestNumbers, font14, Brushes.Black, posX - 16, posY)
                ElseIf intTestNumbers > 9999 And intTestNumbers < 100000 Then
                    e.Graphics.DrawString(intTestNumbers, font13, Brushes.Black, posX - 18, posY)
                ElseIf intTestNumbers > 99999 And intTestNumbers < 1000000 Then
                    e.Graphics.DrawString(intTestNumbers, font10, Brushes.Black, posX - 19, posY)
                ElseIf intTestNumbers > 999999 And intTestNumbers < 10000000 Then
                    e.Graphics.DrawString(intTestNumbers, font10, Brushes.Black, posX - 20, posY)
                ElseIf intTestNumbers > 9999999 And intTestNumbers < 100000000 Then
                    e.Graphics.DrawString(intTestNumbers, font10, Brushes.Black, posX - 22, posY)
                End If
                ' Each cell is 64 units wide and each row 68 units tall. Drawing starts 36 right
                ' and 31 down from the margin corner so the numbers sit inside the drawn grid.
                posX += 64
            Next intCol
            posX = e.MarginBounds.Left + 36
            posY += 68
        Next intRow
        posX = e.MarginBounds.Left
        posY = e.MarginBounds.Top
        e.Graphics.DrawString("Grid Games Studio", objFont, Brushes.Black, posX + 150, posY + 800)
        e.Graphics.DrawString("www.gridgames.example", objFont, Brushes.Black, posX + 190, posY + 850)
        ' The flag is cleared after drawing, so red numbers appear only on this printout until
        ' intColorRedFlag is set to 1 again.
        intColorRedFlag = 0
        objPen.Dispose()    'Release the pen and fonts made for this page
        For Each objPageFont As Font In {objFont, font17, font15, font14, font13, font10}
            objPageFont.Dispose()
        Next
    End Sub
End Class

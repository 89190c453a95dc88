''' <summary>
''' Runs the main window as the program does: the startup notice and each message box or other
''' dialog are recorded (type, title, controls' and message text) and closed by a timer, so a test can check them.
''' Each test works in its own temporary directory.
''' </summary>
Public MustInherit Class ProgramTest
    Protected frm As frmSudoku
    Protected Dialogs As New List(Of String)
    Private WithEvents tmrDialogs As New Timer With {.Interval = 50}

    <SetUp> Public Sub StartProgram()
        Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        Dialogs.Clear()
        tmrDialogs.Start()
        frm = New frmSudoku()
        frm.Show()
    End Sub

    <TearDown> Public Sub StopProgram()
        tmrDialogs.Stop()
        frm.Dispose()
    End Sub

    Private Sub tmrDialogs_Tick(sender As Object, e As EventArgs) Handles tmrDialogs.Tick
        For Each objDialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If objDialog.Modal Then
                Dialogs.Add(objDialog.GetType().Name & ": " & objDialog.Text & ": " & String.Join(" ", objDialog.Controls.Cast(Of Control).Select(Function(c) c.Text)) & ": " &
                    String.Join(" ", objDialog.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(objDialog))))
                objDialog.Close()
            End If
        Next
    End Sub

    Protected Function Cell(intRow As Integer, intCol As Integer) As TextBox
        Return frm.Controls.Find("txt" & "ABCDEFGHI"((intRow \ 3) * 3 + intCol \ 3) & ((intRow Mod 3) * 3 + intCol Mod 3), True)(0)
    End Function

    ''' <summary>Types a board given as 81 characters, "." for an empty cell, or as space-separated numbers.</summary>
    Protected Sub Type(strBoard As String)
        Dim strCells = If(strBoard.Contains(" "), strBoard.Split({" "c}, StringSplitOptions.RemoveEmptyEntries), strBoard.Select(Function(c) c.ToString()).ToArray())
        For intCell = 0 To 80
            Cell(intCell \ 9, intCell Mod 9).Text = strCells(intCell).Replace(".", "")
        Next
    End Sub

    Protected Function Board() As String
        Return String.Join(" ", Enumerable.Range(0, 81).Select(Function(i) If(Cell(i \ 9, i Mod 9).Text = "", ".", Cell(i \ 9, i Mod 9).Text)))
    End Function

    Protected Sub ClickUntilNoChange(ParamArray btns() As Button)
        Dim strBefore As String
        Do
            strBefore = Board()
            For Each btn In btns
                btn.PerformClick()
            Next
        Loop Until Board() = strBefore
    End Sub
End Class

Option Strict On

Partial Public Class frmSudoku
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSudoku))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnFirstPass = New System.Windows.Forms.Button()
        Me.btnSecondPass = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxG = New System.Windows.Forms.GroupBox()
        Me.txtG8 = New System.Windows.Forms.TextBox()
        Me.txtG7 = New System.Windows.Forms.TextBox()
        Me.txtG6 = New System.Windows.Forms.TextBox()
        Me.txtG3 = New System.Windows.Forms.TextBox()
        Me.txtG4 = New System.Windows.Forms.TextBox()
        Me.txtG5 = New System.Windows.Forms.TextBox()
        Me.txtG0 = New System.Windows.Forms.TextBox()
        Me.txtG1 = New System.Windows.Forms.TextBox()
        Me.txtG2 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txtC8 = New System.Windows.Forms.TextBox()
        Me.txtC7 = New System.Windows.Forms.TextBox()
        Me.txtC6 = New System.Windows.Forms.TextBox()
        Me.txtC5 = New System.Windows.Forms.TextBox()
        Me.txtC4 = New System.Windows.Forms.TextBox()
        Me.txtC3 = New System.Windows.Forms.TextBox()
        Me.txtC2 = New System.Windows.Forms.TextBox()
        Me.txtC1 = New System.Windows.Forms.TextBox()
        Me.txtC0 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtF8 = New System.Windows.Forms.TextBox()
        Me.txtF7 = New System.Windows.Forms.TextBox()
        Me.txtF6 = New System.Windows.Forms.TextBox()
        Me.txtF5 = New System.Windows.Forms.TextBox()
        Me.txtF4 = New System.Windows.Forms.TextBox()
        Me.txtF3 = New System.Windows.Forms.TextBox()
        Me.txtF2 = New System.Windows.Forms.TextBox()
        Me.txtF1 = New System.Windows.Forms.TextBox()
        Me.txtF0 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txtI8 = New System.Windows.Forms.TextBox()
        Me.txtI5 = New System.Windows.Forms.TextBox()
        Me.txtI2 = New System.Windows.Forms.TextBox()
        Me.txtI7 = New System.Windows.Forms.TextBox()
        Me.txtI4 = New System.Windows.Forms.TextBox()
        Me.txtI1 = New System.Windows.Forms.TextBox()
        Me.txtI6 = New System.Windows.Forms.TextBox()
        Me.txtI3 = New System.Windows.Forms.TextBox()
        Me.txtI0 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtE8 = New System.Windows.Forms.TextBox()
        Me.txtE7 = New System.Windows.Forms.TextBox()
        Me.txtE6 = New System.Windows.Forms.TextBox()
        Me.txtE5 = New System.Windows.Forms.TextBox()
        Me.txtE4 = New System.Windows.Forms.TextBox()
        Me.txtE3 = New System.Windows.Forms.TextBox()
        Me.txtE2 = New System.Windows.Forms.TextBox()
        Me.txtE1 = New System.Windows.Forms.TextBox()
        Me.txtE0 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtH8 = New System.Windows.Forms.TextBox()
        Me.txtH5 = New System.Windows.Forms.TextBox()
        Me.txtH2 = New System.Windows.Forms.TextBox()
        Me.txtH6 = New System.Windows.Forms.TextBox()
        Me.txtH3 = New System.Windows.Forms.TextBox()
        Me.txtH0 = New System.Windows.Forms.TextBox()
        Me.txtH4 = New System.Windows.Forms.TextBox()
        Me.txtH1 = New System.Windows.Forms.TextBox()
        Me.txtH7 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtA7 = New System.Windows.Forms.TextBox()
        Me.txtA6 = New System.Windows.Forms.TextBox()
        Me.txtA4 = New System.Windows.Forms.TextBox()
        Me.txtA3 = New System.Windows.Forms.TextBox()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.txtA0 = New System.Windows.Forms.TextBox()
        Me.txtA8 = New System.Windows.Forms.TextBox()
        Me.txtA5 = New System.Windows.Forms.TextBox()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtD4 = New System.Windows.Forms.TextBox()
        Me.txtD3 = New System.Windows.Forms.TextBox()
        Me.txtD0 = New System.Windows.Forms.TextBox()
        Me.txtD8 = New System.Windows.Forms.TextBox()
        Me.txtD7 = New System.Windows.Forms.TextBox()
        Me.txtD6 = New System.Windows.Forms.TextBox()
        Me.txtD5 = New System.Windows.Forms.TextBox()
        Me.txtD2 = New System.Windows.Forms.TextBox()
        Me.txtD1 = New System.Windows.Forms.TextBox()
        Me.B = New System.Windows.Forms.GroupBox()
        Me.txtB8 = New System.Windows.Forms.TextBox()
        Me.txtB5 = New System.Windows.Forms.TextBox()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.txtB7 = New System.Windows.Forms.TextBox()
        Me.txtB4 = New System.Windows.Forms.TextBox()
        Me.txtB1 = New System.Windows.Forms.TextBox()
        Me.txtB6 = New System.Windows.Forms.TextBox()
        Me.txtB3 = New System.Windows.Forms.TextBox()
        Me.txtB0 = New System.Windows.Forms.TextBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.btnLoadPuzzle = New System.Windows.Forms.Button()
        Me.btnHard = New System.Windows.Forms.Button()
        Me.btnClearPuzzle = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnThirdPass = New System.Windows.Forms.Button()
        Me.btnLoadModeratePuzzle = New System.Windows.Forms.Button()
        Me.btnLoadEasyPuzzle = New System.Windows.Forms.Button()
        Me.btnFourthPass = New System.Windows.Forms.Button()
        Me.btnFifthPass = New System.Windows.Forms.Button()
        Me.btnCheckSolution = New System.Windows.Forms.Button()
        Me.btnSixthPass = New System.Windows.Forms.Button()
        Me.btnSavePuzzle = New System.Windows.Forms.Button()
        Me.btnRetrieveScreen = New System.Windows.Forms.Button()
        Me.cboPuzzleNames = New System.Windows.Forms.ComboBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnRetrievePuzzle = New System.Windows.Forms.Button()
        Me.txtNewPuzzle = New System.Windows.Forms.TextBox()
        Me.radTrain = New System.Windows.Forms.RadioButton()
        Me.radPlay = New System.Windows.Forms.RadioButton()
        Me.btnSeventhPass = New System.Windows.Forms.Button()
        Me.radCreate = New System.Windows.Forms.RadioButton()
        Me.btnEighthPass = New System.Windows.Forms.Button()
        Me.txtLetter = New System.Windows.Forms.TextBox()
        Me.btnNinthPass = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnForcedChains = New System.Windows.Forms.Button()
        Me.btnTenthPass = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.prtScreen = New System.Drawing.Printing.PrintDocument()
        Me.ppdPrintPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxG.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.B.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(32, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(528, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The SuDoKu Puzzle Trainer, Player, Creator and Problem Solver"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFirstPass
        '
        Me.btnFirstPass.BackColor = System.Drawing.Color.Yellow
        Me.btnFirstPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFirstPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFirstPass.Location = New System.Drawing.Point(120, 464)
        Me.btnFirstPass.Name = "btnFirstPass"
        Me.btnFirstPass.Size = New System.Drawing.Size(24, 23)
        Me.btnFirstPass.TabIndex = 0
        Me.btnFirstPass.Text = "1"
        Me.ToolTip1.SetToolTip(Me.btnFirstPass, "Write each blank cell with ""a must-be single digit"" based on digits in the cells " & _
                "adjacent rows, adjacent columns and surrounding box.")
        '
        'btnSecondPass
        '
        Me.btnSecondPass.BackColor = System.Drawing.Color.Goldenrod
        Me.btnSecondPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSecondPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSecondPass.Location = New System.Drawing.Point(152, 464)
        Me.btnSecondPass.Name = "btnSecondPass"
        Me.btnSecondPass.Size = New System.Drawing.Size(24, 24)
        Me.btnSecondPass.TabIndex = 1
        Me.btnSecondPass.Text = "2"
        Me.ToolTip1.SetToolTip(Me.btnSecondPass, "Write each blank cell with ""a must-be single digit"" based on digits in the cells " & _
                "interescting row, interescting column and surrounding box.")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBoxG)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.B)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(592, 376)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBoxG
        '
        Me.GroupBoxG.Controls.Add(Me.txtG8)
        Me.GroupBoxG.Controls.Add(Me.txtG7)
        Me.GroupBoxG.Controls.Add(Me.txtG6)
        Me.GroupBoxG.Controls.Add(Me.txtG3)
        Me.GroupBoxG.Controls.Add(Me.txtG4)
        Me.GroupBoxG.Controls.Add(Me.txtG5)
        Me.GroupBoxG.Controls.Add(Me.txtG0)
        Me.GroupBoxG.Controls.Add(Me.txtG1)
        Me.GroupBoxG.Controls.Add(Me.txtG2)
        Me.GroupBoxG.Location = New System.Drawing.Point(8, 248)
        Me.GroupBoxG.Name = "GroupBoxG"
        Me.GroupBoxG.Size = New System.Drawing.Size(200, 120)
        Me.GroupBoxG.TabIndex = 6
        Me.GroupBoxG.TabStop = False
        Me.GroupBoxG.Text = "G"
        '
        'txtG8
        '
        Me.txtG8.AutoSize = False
        Me.txtG8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG8.Location = New System.Drawing.Point(136, 80)
        Me.txtG8.Name = "txtG8"
        Me.txtG8.Size = New System.Drawing.Size(56, 32)
        Me.txtG8.TabIndex = 8
        Me.txtG8.Text = ""
        Me.txtG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG7
        '
        Me.txtG7.AutoSize = False
        Me.txtG7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG7.Location = New System.Drawing.Point(72, 80)
        Me.txtG7.Name = "txtG7"
        Me.txtG7.Size = New System.Drawing.Size(64, 32)
        Me.txtG7.TabIndex = 7
        Me.txtG7.Text = ""
        Me.txtG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG6
        '
        Me.txtG6.AutoSize = False
        Me.txtG6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG6.Location = New System.Drawing.Point(8, 80)
        Me.txtG6.Name = "txtG6"
        Me.txtG6.Size = New System.Drawing.Size(64, 32)
        Me.txtG6.TabIndex = 6
        Me.txtG6.Text = ""
        Me.txtG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG3
        '
        Me.txtG3.AutoSize = False
        Me.txtG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG3.Location = New System.Drawing.Point(8, 48)
        Me.txtG3.Name = "txtG3"
        Me.txtG3.Size = New System.Drawing.Size(64, 32)
        Me.txtG3.TabIndex = 3
        Me.txtG3.Text = ""
        Me.txtG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG4
        '
        Me.txtG4.AutoSize = False
        Me.txtG4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG4.Location = New System.Drawing.Point(72, 48)
        Me.txtG4.Name = "txtG4"
        Me.txtG4.Size = New System.Drawing.Size(64, 32)
        Me.txtG4.TabIndex = 4
        Me.txtG4.Text = ""
        Me.txtG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG5
        '
        Me.txtG5.AutoSize = False
        Me.txtG5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG5.Location = New System.Drawing.Point(136, 48)
        Me.txtG5.Name = "txtG5"
        Me.txtG5.Size = New System.Drawing.Size(56, 32)
        Me.txtG5.TabIndex = 5
        Me.txtG5.Text = ""
        Me.txtG5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG0
        '
        Me.txtG0.AutoSize = False
        Me.txtG0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG0.Location = New System.Drawing.Point(8, 16)
        Me.txtG0.Name = "txtG0"
        Me.txtG0.Size = New System.Drawing.Size(64, 32)
        Me.txtG0.TabIndex = 0
        Me.txtG0.Text = ""
        Me.txtG0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG1
        '
        Me.txtG1.AutoSize = False
        Me.txtG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG1.Location = New System.Drawing.Point(72, 16)
        Me.txtG1.Name = "txtG1"
        Me.txtG1.Size = New System.Drawing.Size(64, 32)
        Me.txtG1.TabIndex = 1
        Me.txtG1.Text = ""
        Me.txtG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG2
        '
        Me.txtG2.AutoSize = False
        Me.txtG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG2.Location = New System.Drawing.Point(136, 16)
        Me.txtG2.Name = "txtG2"
        Me.txtG2.Size = New System.Drawing.Size(56, 32)
        Me.txtG2.TabIndex = 2
        Me.txtG2.Text = ""
        Me.txtG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtC8)
        Me.GroupBox8.Controls.Add(Me.txtC7)
        Me.GroupBox8.Controls.Add(Me.txtC6)
        Me.GroupBox8.Controls.Add(Me.txtC5)
        Me.GroupBox8.Controls.Add(Me.txtC4)
        Me.GroupBox8.Controls.Add(Me.txtC3)
        Me.GroupBox8.Controls.Add(Me.txtC2)
        Me.GroupBox8.Controls.Add(Me.txtC1)
        Me.GroupBox8.Controls.Add(Me.txtC0)
        Me.GroupBox8.Location = New System.Drawing.Point(392, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(192, 120)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "C"
        '
        'txtC8
        '
        Me.txtC8.AutoSize = False
        Me.txtC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC8.Location = New System.Drawing.Point(128, 80)
        Me.txtC8.Name = "txtC8"
        Me.txtC8.Size = New System.Drawing.Size(56, 32)
        Me.txtC8.TabIndex = 8
        Me.txtC8.Text = ""
        Me.txtC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC7
        '
        Me.txtC7.AutoSize = False
        Me.txtC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC7.Location = New System.Drawing.Point(72, 80)
        Me.txtC7.Name = "txtC7"
        Me.txtC7.Size = New System.Drawing.Size(56, 32)
        Me.txtC7.TabIndex = 7
        Me.txtC7.Text = ""
        Me.txtC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6
        '
        Me.txtC6.AutoSize = False
        Me.txtC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6.Location = New System.Drawing.Point(8, 80)
        Me.txtC6.Name = "txtC6"
        Me.txtC6.Size = New System.Drawing.Size(64, 32)
        Me.txtC6.TabIndex = 6
        Me.txtC6.Text = ""
        Me.txtC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5
        '
        Me.txtC5.AutoSize = False
        Me.txtC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5.Location = New System.Drawing.Point(128, 48)
        Me.txtC5.Name = "txtC5"
        Me.txtC5.Size = New System.Drawing.Size(56, 32)
        Me.txtC5.TabIndex = 5
        Me.txtC5.Text = ""
        Me.txtC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4
        '
        Me.txtC4.AutoSize = False
        Me.txtC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4.Location = New System.Drawing.Point(72, 48)
        Me.txtC4.Name = "txtC4"
        Me.txtC4.Size = New System.Drawing.Size(56, 32)
        Me.txtC4.TabIndex = 4
        Me.txtC4.Text = ""
        Me.txtC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3
        '
        Me.txtC3.AutoSize = False
        Me.txtC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3.Location = New System.Drawing.Point(8, 48)
        Me.txtC3.Name = "txtC3"
        Me.txtC3.Size = New System.Drawing.Size(64, 32)
        Me.txtC3.TabIndex = 3
        Me.txtC3.Text = ""
        Me.txtC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2
        '
        Me.txtC2.AutoSize = False
        Me.txtC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2.Location = New System.Drawing.Point(128, 16)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(56, 32)
        Me.txtC2.TabIndex = 2
        Me.txtC2.Text = ""
        Me.txtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1
        '
        Me.txtC1.AutoSize = False
        Me.txtC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1.Location = New System.Drawing.Point(72, 16)
        Me.txtC1.Name = "txtC1"
        Me.txtC1.Size = New System.Drawing.Size(56, 32)
        Me.txtC1.TabIndex = 1
        Me.txtC1.Text = ""
        Me.txtC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC0
        '
        Me.txtC0.AutoSize = False
        Me.txtC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC0.Location = New System.Drawing.Point(8, 16)
        Me.txtC0.Name = "txtC0"
        Me.txtC0.Size = New System.Drawing.Size(64, 32)
        Me.txtC0.TabIndex = 0
        Me.txtC0.Text = ""
        Me.txtC0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtF8)
        Me.GroupBox9.Controls.Add(Me.txtF7)
        Me.GroupBox9.Controls.Add(Me.txtF6)
        Me.GroupBox9.Controls.Add(Me.txtF5)
        Me.GroupBox9.Controls.Add(Me.txtF4)
        Me.GroupBox9.Controls.Add(Me.txtF3)
        Me.GroupBox9.Controls.Add(Me.txtF2)
        Me.GroupBox9.Controls.Add(Me.txtF1)
        Me.GroupBox9.Controls.Add(Me.txtF0)
        Me.GroupBox9.Location = New System.Drawing.Point(392, 128)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(192, 120)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "F"
        '
        'txtF8
        '
        Me.txtF8.AutoSize = False
        Me.txtF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF8.Location = New System.Drawing.Point(128, 80)
        Me.txtF8.Name = "txtF8"
        Me.txtF8.Size = New System.Drawing.Size(56, 32)
        Me.txtF8.TabIndex = 8
        Me.txtF8.Text = ""
        Me.txtF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF7
        '
        Me.txtF7.AutoSize = False
        Me.txtF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF7.Location = New System.Drawing.Point(72, 80)
        Me.txtF7.Name = "txtF7"
        Me.txtF7.Size = New System.Drawing.Size(56, 32)
        Me.txtF7.TabIndex = 7
        Me.txtF7.Text = ""
        Me.txtF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF6
        '
        Me.txtF6.AutoSize = False
        Me.txtF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF6.Location = New System.Drawing.Point(8, 80)
        Me.txtF6.Name = "txtF6"
        Me.txtF6.Size = New System.Drawing.Size(64, 32)
        Me.txtF6.TabIndex = 6
        Me.txtF6.Text = ""
        Me.txtF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF5
        '
        Me.txtF5.AutoSize = False
        Me.txtF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF5.Location = New System.Drawing.Point(128, 48)
        Me.txtF5.Name = "txtF5"
        Me.txtF5.Size = New System.Drawing.Size(56, 32)
        Me.txtF5.TabIndex = 5
        Me.txtF5.Text = ""
        Me.txtF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF4
        '
        Me.txtF4.AutoSize = False
        Me.txtF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF4.Location = New System.Drawing.Point(72, 48)
        Me.txtF4.Name = "txtF4"
        Me.txtF4.Size = New System.Drawing.Size(56, 32)
        Me.txtF4.TabIndex = 4
        Me.txtF4.Text = ""
        Me.txtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF3
        '
        Me.txtF3.AutoSize = False
        Me.txtF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF3.Location = New System.Drawing.Point(8, 48)
        Me.txtF3.Name = "txtF3"
        Me.txtF3.Size = New System.Drawing.Size(64, 32)
        Me.txtF3.TabIndex = 3
        Me.txtF3.Text = ""
        Me.txtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF2
        '
        Me.txtF2.AutoSize = False
        Me.txtF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF2.Location = New System.Drawing.Point(128, 16)
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(56, 32)
        Me.txtF2.TabIndex = 2
        Me.txtF2.Text = ""
        Me.txtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF1
        '
        Me.txtF1.AutoSize = False
        Me.txtF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF1.Location = New System.Drawing.Point(72, 16)
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(56, 32)
        Me.txtF1.TabIndex = 1
        Me.txtF1.Text = ""
        Me.txtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF0
        '
        Me.txtF0.AutoSize = False
        Me.txtF0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF0.Location = New System.Drawing.Point(8, 16)
        Me.txtF0.Name = "txtF0"
        Me.txtF0.Size = New System.Drawing.Size(64, 32)
        Me.txtF0.TabIndex = 0
        Me.txtF0.Text = ""
        Me.txtF0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtI8)
        Me.GroupBox10.Controls.Add(Me.txtI5)
        Me.GroupBox10.Controls.Add(Me.txtI2)
        Me.GroupBox10.Controls.Add(Me.txtI7)
        Me.GroupBox10.Controls.Add(Me.txtI4)
        Me.GroupBox10.Controls.Add(Me.txtI1)
        Me.GroupBox10.Controls.Add(Me.txtI6)
        Me.GroupBox10.Controls.Add(Me.txtI3)
        Me.GroupBox10.Controls.Add(Me.txtI0)
        Me.GroupBox10.Location = New System.Drawing.Point(392, 248)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(192, 120)
        Me.GroupBox10.TabIndex = 8
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "I"
        '
        'txtI8
        '
        Me.txtI8.AutoSize = False
        Me.txtI8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI8.Location = New System.Drawing.Point(128, 80)
        Me.txtI8.Name = "txtI8"
        Me.txtI8.Size = New System.Drawing.Size(56, 32)
        Me.txtI8.TabIndex = 8
        Me.txtI8.Text = ""
        Me.txtI8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI5
        '
        Me.txtI5.AutoSize = False
        Me.txtI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI5.Location = New System.Drawing.Point(128, 48)
        Me.txtI5.Name = "txtI5"
        Me.txtI5.Size = New System.Drawing.Size(56, 32)
        Me.txtI5.TabIndex = 5
        Me.txtI5.Text = ""
        Me.txtI5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI2
        '
        Me.txtI2.AutoSize = False
        Me.txtI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI2.Location = New System.Drawing.Point(128, 16)
        Me.txtI2.Name = "txtI2"
        Me.txtI2.Size = New System.Drawing.Size(56, 32)
        Me.txtI2.TabIndex = 2
        Me.txtI2.Text = ""
        Me.txtI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI7
        '
        Me.txtI7.AutoSize = False
        Me.txtI7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI7.Location = New System.Drawing.Point(72, 80)
        Me.txtI7.Name = "txtI7"
        Me.txtI7.Size = New System.Drawing.Size(56, 32)
        Me.txtI7.TabIndex = 7
        Me.txtI7.Text = ""
        Me.txtI7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI4
        '
        Me.txtI4.AutoSize = False
        Me.txtI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI4.Location = New System.Drawing.Point(72, 48)
        Me.txtI4.Name = "txtI4"
        Me.txtI4.Size = New System.Drawing.Size(56, 32)
        Me.txtI4.TabIndex = 4
        Me.txtI4.Text = ""
        Me.txtI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI1
        '
        Me.txtI1.AutoSize = False
        Me.txtI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI1.Location = New System.Drawing.Point(72, 16)
        Me.txtI1.Name = "txtI1"
        Me.txtI1.Size = New System.Drawing.Size(56, 32)
        Me.txtI1.TabIndex = 1
        Me.txtI1.Text = ""
        Me.txtI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI6
        '
        Me.txtI6.AutoSize = False
        Me.txtI6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI6.Location = New System.Drawing.Point(8, 80)
        Me.txtI6.Name = "txtI6"
        Me.txtI6.Size = New System.Drawing.Size(64, 32)
        Me.txtI6.TabIndex = 6
        Me.txtI6.Text = ""
        Me.txtI6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI3
        '
        Me.txtI3.AutoSize = False
        Me.txtI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI3.Location = New System.Drawing.Point(8, 48)
        Me.txtI3.Name = "txtI3"
        Me.txtI3.Size = New System.Drawing.Size(64, 32)
        Me.txtI3.TabIndex = 3
        Me.txtI3.Text = ""
        Me.txtI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI0
        '
        Me.txtI0.AutoSize = False
        Me.txtI0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtI0.Location = New System.Drawing.Point(8, 16)
        Me.txtI0.Name = "txtI0"
        Me.txtI0.Size = New System.Drawing.Size(64, 32)
        Me.txtI0.TabIndex = 0
        Me.txtI0.Text = ""
        Me.txtI0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtE8)
        Me.GroupBox6.Controls.Add(Me.txtE7)
        Me.GroupBox6.Controls.Add(Me.txtE6)
        Me.GroupBox6.Controls.Add(Me.txtE5)
        Me.GroupBox6.Controls.Add(Me.txtE4)
        Me.GroupBox6.Controls.Add(Me.txtE3)
        Me.GroupBox6.Controls.Add(Me.txtE2)
        Me.GroupBox6.Controls.Add(Me.txtE1)
        Me.GroupBox6.Controls.Add(Me.txtE0)
        Me.GroupBox6.Location = New System.Drawing.Point(208, 128)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(184, 120)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "E"
        '
        'txtE8
        '
        Me.txtE8.AutoSize = False
        Me.txtE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE8.Location = New System.Drawing.Point(120, 80)
        Me.txtE8.Name = "txtE8"
        Me.txtE8.Size = New System.Drawing.Size(56, 32)
        Me.txtE8.TabIndex = 8
        Me.txtE8.Text = ""
        Me.txtE8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE7
        '
        Me.txtE7.AutoSize = False
        Me.txtE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE7.Location = New System.Drawing.Point(64, 80)
        Me.txtE7.Name = "txtE7"
        Me.txtE7.Size = New System.Drawing.Size(56, 32)
        Me.txtE7.TabIndex = 7
        Me.txtE7.Text = ""
        Me.txtE7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE6
        '
        Me.txtE6.AutoSize = False
        Me.txtE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE6.Location = New System.Drawing.Point(8, 80)
        Me.txtE6.Name = "txtE6"
        Me.txtE6.Size = New System.Drawing.Size(56, 32)
        Me.txtE6.TabIndex = 6
        Me.txtE6.Text = ""
        Me.txtE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE5
        '
        Me.txtE5.AutoSize = False
        Me.txtE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE5.Location = New System.Drawing.Point(120, 48)
        Me.txtE5.Name = "txtE5"
        Me.txtE5.Size = New System.Drawing.Size(56, 32)
        Me.txtE5.TabIndex = 5
        Me.txtE5.Text = ""
        Me.txtE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE4
        '
        Me.txtE4.AutoSize = False
        Me.txtE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE4.Location = New System.Drawing.Point(64, 48)
        Me.txtE4.Name = "txtE4"
        Me.txtE4.Size = New System.Drawing.Size(56, 32)
        Me.txtE4.TabIndex = 4
        Me.txtE4.Text = ""
        Me.txtE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE3
        '
        Me.txtE3.AutoSize = False
        Me.txtE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE3.Location = New System.Drawing.Point(8, 48)
        Me.txtE3.Name = "txtE3"
        Me.txtE3.Size = New System.Drawing.Size(56, 32)
        Me.txtE3.TabIndex = 3
        Me.txtE3.Text = ""
        Me.txtE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE2
        '
        Me.txtE2.AutoSize = False
        Me.txtE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE2.Location = New System.Drawing.Point(120, 16)
        Me.txtE2.Name = "txtE2"
        Me.txtE2.Size = New System.Drawing.Size(56, 32)
        Me.txtE2.TabIndex = 2
        Me.txtE2.Text = ""
        Me.txtE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE1
        '
        Me.txtE1.AutoSize = False
        Me.txtE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE1.Location = New System.Drawing.Point(64, 16)
        Me.txtE1.Name = "txtE1"
        Me.txtE1.Size = New System.Drawing.Size(56, 32)
        Me.txtE1.TabIndex = 1
        Me.txtE1.Text = ""
        Me.txtE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE0
        '
        Me.txtE0.AutoSize = False
        Me.txtE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtE0.Location = New System.Drawing.Point(8, 16)
        Me.txtE0.Name = "txtE0"
        Me.txtE0.Size = New System.Drawing.Size(56, 32)
        Me.txtE0.TabIndex = 0
        Me.txtE0.Text = ""
        Me.txtE0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtH8)
        Me.GroupBox7.Controls.Add(Me.txtH5)
        Me.GroupBox7.Controls.Add(Me.txtH2)
        Me.GroupBox7.Controls.Add(Me.txtH6)
        Me.GroupBox7.Controls.Add(Me.txtH3)
        Me.GroupBox7.Controls.Add(Me.txtH0)
        Me.GroupBox7.Controls.Add(Me.txtH4)
        Me.GroupBox7.Controls.Add(Me.txtH1)
        Me.GroupBox7.Controls.Add(Me.txtH7)
        Me.GroupBox7.Location = New System.Drawing.Point(208, 248)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(184, 120)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "H"
        '
        'txtH8
        '
        Me.txtH8.AutoSize = False
        Me.txtH8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH8.Location = New System.Drawing.Point(120, 80)
        Me.txtH8.Name = "txtH8"
        Me.txtH8.Size = New System.Drawing.Size(56, 32)
        Me.txtH8.TabIndex = 8
        Me.txtH8.Text = ""
        Me.txtH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH5
        '
        Me.txtH5.AutoSize = False
        Me.txtH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH5.Location = New System.Drawing.Point(120, 48)
        Me.txtH5.Name = "txtH5"
        Me.txtH5.Size = New System.Drawing.Size(56, 32)
        Me.txtH5.TabIndex = 5
        Me.txtH5.Text = ""
        Me.txtH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH2
        '
        Me.txtH2.AutoSize = False
        Me.txtH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH2.Location = New System.Drawing.Point(120, 16)
        Me.txtH2.Name = "txtH2"
        Me.txtH2.Size = New System.Drawing.Size(56, 32)
        Me.txtH2.TabIndex = 2
        Me.txtH2.Text = ""
        Me.txtH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH6
        '
        Me.txtH6.AutoSize = False
        Me.txtH6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH6.Location = New System.Drawing.Point(8, 80)
        Me.txtH6.Name = "txtH6"
        Me.txtH6.Size = New System.Drawing.Size(56, 32)
        Me.txtH6.TabIndex = 6
        Me.txtH6.Text = ""
        Me.txtH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH3
        '
        Me.txtH3.AutoSize = False
        Me.txtH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH3.Location = New System.Drawing.Point(8, 48)
        Me.txtH3.Name = "txtH3"
        Me.txtH3.Size = New System.Drawing.Size(56, 32)
        Me.txtH3.TabIndex = 3
        Me.txtH3.Text = ""
        Me.txtH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH0
        '
        Me.txtH0.AutoSize = False
        Me.txtH0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH0.Location = New System.Drawing.Point(8, 16)
        Me.txtH0.Name = "txtH0"
        Me.txtH0.Size = New System.Drawing.Size(56, 32)
        Me.txtH0.TabIndex = 0
        Me.txtH0.Text = ""
        Me.txtH0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH4
        '
        Me.txtH4.AutoSize = False
        Me.txtH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH4.Location = New System.Drawing.Point(64, 48)
        Me.txtH4.Name = "txtH4"
        Me.txtH4.Size = New System.Drawing.Size(56, 32)
        Me.txtH4.TabIndex = 4
        Me.txtH4.Text = ""
        Me.txtH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH1
        '
        Me.txtH1.AutoSize = False
        Me.txtH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH1.Location = New System.Drawing.Point(64, 16)
        Me.txtH1.Name = "txtH1"
        Me.txtH1.Size = New System.Drawing.Size(56, 32)
        Me.txtH1.TabIndex = 1
        Me.txtH1.Text = ""
        Me.txtH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH7
        '
        Me.txtH7.AutoSize = False
        Me.txtH7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtH7.Location = New System.Drawing.Point(64, 80)
        Me.txtH7.Name = "txtH7"
        Me.txtH7.Size = New System.Drawing.Size(56, 32)
        Me.txtH7.TabIndex = 7
        Me.txtH7.Text = ""
        Me.txtH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.txtA7)
        Me.GroupBox2.Controls.Add(Me.txtA6)
        Me.GroupBox2.Controls.Add(Me.txtA4)
        Me.GroupBox2.Controls.Add(Me.txtA3)
        Me.GroupBox2.Controls.Add(Me.txtA1)
        Me.GroupBox2.Controls.Add(Me.txtA0)
        Me.GroupBox2.Controls.Add(Me.txtA8)
        Me.GroupBox2.Controls.Add(Me.txtA5)
        Me.GroupBox2.Controls.Add(Me.txtA2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 120)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "A"
        '
        'txtA7
        '
        Me.txtA7.AutoSize = False
        Me.txtA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA7.Location = New System.Drawing.Point(72, 80)
        Me.txtA7.Name = "txtA7"
        Me.txtA7.Size = New System.Drawing.Size(64, 32)
        Me.txtA7.TabIndex = 7
        Me.txtA7.Text = ""
        Me.txtA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA6
        '
        Me.txtA6.AutoSize = False
        Me.txtA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(8, 80)
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(64, 32)
        Me.txtA6.TabIndex = 6
        Me.txtA6.Text = ""
        Me.txtA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA4
        '
        Me.txtA4.AutoSize = False
        Me.txtA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(72, 48)
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(64, 32)
        Me.txtA4.TabIndex = 4
        Me.txtA4.Text = ""
        Me.txtA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA3
        '
        Me.txtA3.AutoSize = False
        Me.txtA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(8, 48)
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(64, 32)
        Me.txtA3.TabIndex = 3
        Me.txtA3.Text = ""
        Me.txtA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA1
        '
        Me.txtA1.AutoSize = False
        Me.txtA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(72, 16)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(64, 32)
        Me.txtA1.TabIndex = 1
        Me.txtA1.Text = ""
        Me.txtA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA0
        '
        Me.txtA0.AutoSize = False
        Me.txtA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA0.Location = New System.Drawing.Point(8, 16)
        Me.txtA0.Name = "txtA0"
        Me.txtA0.Size = New System.Drawing.Size(64, 32)
        Me.txtA0.TabIndex = 0
        Me.txtA0.Text = ""
        Me.txtA0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA8
        '
        Me.txtA8.AutoSize = False
        Me.txtA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA8.Location = New System.Drawing.Point(136, 80)
        Me.txtA8.Name = "txtA8"
        Me.txtA8.Size = New System.Drawing.Size(56, 32)
        Me.txtA8.TabIndex = 8
        Me.txtA8.Text = ""
        Me.txtA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA5
        '
        Me.txtA5.AutoSize = False
        Me.txtA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(136, 48)
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(56, 32)
        Me.txtA5.TabIndex = 5
        Me.txtA5.Text = ""
        Me.txtA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA2
        '
        Me.txtA2.AutoSize = False
        Me.txtA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(136, 16)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(56, 32)
        Me.txtA2.TabIndex = 2
        Me.txtA2.Text = ""
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtD4)
        Me.GroupBox3.Controls.Add(Me.txtD3)
        Me.GroupBox3.Controls.Add(Me.txtD0)
        Me.GroupBox3.Controls.Add(Me.txtD8)
        Me.GroupBox3.Controls.Add(Me.txtD7)
        Me.GroupBox3.Controls.Add(Me.txtD6)
        Me.GroupBox3.Controls.Add(Me.txtD5)
        Me.GroupBox3.Controls.Add(Me.txtD2)
        Me.GroupBox3.Controls.Add(Me.txtD1)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 120)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "D"
        '
        'txtD4
        '
        Me.txtD4.AutoSize = False
        Me.txtD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD4.Location = New System.Drawing.Point(72, 48)
        Me.txtD4.Name = "txtD4"
        Me.txtD4.Size = New System.Drawing.Size(64, 32)
        Me.txtD4.TabIndex = 4
        Me.txtD4.Text = ""
        Me.txtD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD3
        '
        Me.txtD3.AutoSize = False
        Me.txtD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD3.Location = New System.Drawing.Point(8, 48)
        Me.txtD3.Name = "txtD3"
        Me.txtD3.Size = New System.Drawing.Size(64, 32)
        Me.txtD3.TabIndex = 3
        Me.txtD3.Text = ""
        Me.txtD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD0
        '
        Me.txtD0.AutoSize = False
        Me.txtD0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD0.Location = New System.Drawing.Point(8, 16)
        Me.txtD0.Name = "txtD0"
        Me.txtD0.Size = New System.Drawing.Size(64, 32)
        Me.txtD0.TabIndex = 0
        Me.txtD0.Text = ""
        Me.txtD0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD8
        '
        Me.txtD8.AutoSize = False
        Me.txtD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD8.Location = New System.Drawing.Point(136, 80)
        Me.txtD8.Name = "txtD8"
        Me.txtD8.Size = New System.Drawing.Size(56, 32)
        Me.txtD8.TabIndex = 8
        Me.txtD8.Text = ""
        Me.txtD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD7
        '
        Me.txtD7.AutoSize = False
        Me.txtD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD7.Location = New System.Drawing.Point(72, 80)
        Me.txtD7.Name = "txtD7"
        Me.txtD7.Size = New System.Drawing.Size(64, 32)
        Me.txtD7.TabIndex = 7
        Me.txtD7.Text = ""
        Me.txtD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD6
        '
        Me.txtD6.AutoSize = False
        Me.txtD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD6.Location = New System.Drawing.Point(8, 80)
        Me.txtD6.Name = "txtD6"
        Me.txtD6.Size = New System.Drawing.Size(64, 32)
        Me.txtD6.TabIndex = 6
        Me.txtD6.Text = ""
        Me.txtD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD5
        '
        Me.txtD5.AutoSize = False
        Me.txtD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD5.Location = New System.Drawing.Point(136, 48)
        Me.txtD5.Name = "txtD5"
        Me.txtD5.Size = New System.Drawing.Size(56, 32)
        Me.txtD5.TabIndex = 5
        Me.txtD5.Text = ""
        Me.txtD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD2
        '
        Me.txtD2.AutoSize = False
        Me.txtD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD2.Location = New System.Drawing.Point(136, 16)
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New System.Drawing.Size(56, 32)
        Me.txtD2.TabIndex = 2
        Me.txtD2.Text = ""
        Me.txtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD1
        '
        Me.txtD1.AutoSize = False
        Me.txtD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD1.Location = New System.Drawing.Point(72, 16)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New System.Drawing.Size(64, 32)
        Me.txtD1.TabIndex = 1
        Me.txtD1.Text = ""
        Me.txtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B
        '
        Me.B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.B.Controls.Add(Me.txtB8)
        Me.B.Controls.Add(Me.txtB5)
        Me.B.Controls.Add(Me.txtB2)
        Me.B.Controls.Add(Me.txtB7)
        Me.B.Controls.Add(Me.txtB4)
        Me.B.Controls.Add(Me.txtB1)
        Me.B.Controls.Add(Me.txtB6)
        Me.B.Controls.Add(Me.txtB3)
        Me.B.Controls.Add(Me.txtB0)
        Me.B.ForeColor = System.Drawing.Color.Black
        Me.B.Location = New System.Drawing.Point(208, 8)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(184, 120)
        Me.B.TabIndex = 1
        Me.B.TabStop = False
        Me.B.Text = "B"
        '
        'txtB8
        '
        Me.txtB8.AutoSize = False
        Me.txtB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB8.Location = New System.Drawing.Point(120, 80)
        Me.txtB8.Name = "txtB8"
        Me.txtB8.Size = New System.Drawing.Size(56, 32)
        Me.txtB8.TabIndex = 8
        Me.txtB8.Text = ""
        Me.txtB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB5
        '
        Me.txtB5.AutoSize = False
        Me.txtB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB5.Location = New System.Drawing.Point(120, 48)
        Me.txtB5.Name = "txtB5"
        Me.txtB5.Size = New System.Drawing.Size(56, 32)
        Me.txtB5.TabIndex = 5
        Me.txtB5.Text = ""
        Me.txtB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB2
        '
        Me.txtB2.AutoSize = False
        Me.txtB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB2.Location = New System.Drawing.Point(120, 16)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(56, 32)
        Me.txtB2.TabIndex = 2
        Me.txtB2.Text = ""
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB7
        '
        Me.txtB7.AutoSize = False
        Me.txtB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB7.Location = New System.Drawing.Point(64, 80)
        Me.txtB7.Name = "txtB7"
        Me.txtB7.Size = New System.Drawing.Size(56, 32)
        Me.txtB7.TabIndex = 7
        Me.txtB7.Text = ""
        Me.txtB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB4
        '
        Me.txtB4.AutoSize = False
        Me.txtB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB4.Location = New System.Drawing.Point(64, 48)
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(56, 32)
        Me.txtB4.TabIndex = 4
        Me.txtB4.Text = ""
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB1
        '
        Me.txtB1.AutoSize = False
        Me.txtB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB1.Location = New System.Drawing.Point(64, 16)
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(56, 32)
        Me.txtB1.TabIndex = 1
        Me.txtB1.Text = ""
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB6
        '
        Me.txtB6.AutoSize = False
        Me.txtB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB6.Location = New System.Drawing.Point(8, 80)
        Me.txtB6.Name = "txtB6"
        Me.txtB6.Size = New System.Drawing.Size(56, 32)
        Me.txtB6.TabIndex = 6
        Me.txtB6.Text = ""
        Me.txtB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB3
        '
        Me.txtB3.AutoSize = False
        Me.txtB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB3.Location = New System.Drawing.Point(8, 48)
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(56, 32)
        Me.txtB3.TabIndex = 3
        Me.txtB3.Text = ""
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB0
        '
        Me.txtB0.AutoSize = False
        Me.txtB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB0.Location = New System.Drawing.Point(8, 16)
        Me.txtB0.Name = "txtB0"
        Me.txtB0.Size = New System.Drawing.Size(56, 32)
        Me.txtB0.TabIndex = 0
        Me.txtB0.Text = ""
        Me.txtB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnExit.Location = New System.Drawing.Point(616, 504)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(144, 23)
        Me.btnExit.TabIndex = 15
        Me.btnExit.Text = "Exit Trainer"
        Me.ToolTip1.SetToolTip(Me.btnExit, "Close and Exit the Puzzle program.    Trial  73106")
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(16, 424)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(472, 20)
        Me.txtMessage.TabIndex = 5
        Me.txtMessage.TabStop = False
        Me.txtMessage.Text = "       Message Window"
        '
        'btnLoadPuzzle
        '
        Me.btnLoadPuzzle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnLoadPuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadPuzzle.Location = New System.Drawing.Point(120, 504)
        Me.btnLoadPuzzle.Name = "btnLoadPuzzle"
        Me.btnLoadPuzzle.Size = New System.Drawing.Size(72, 23)
        Me.btnLoadPuzzle.TabIndex = 1
        Me.btnLoadPuzzle.Text = "Very Easy"
        Me.ToolTip1.SetToolTip(Me.btnLoadPuzzle, "A ""Very Easy"" difficult level practice puzzle that can be solved with 1st or 2nd S" & _
                "olve buttons.")
        '
        'btnHard
        '
        Me.btnHard.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnHard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHard.Location = New System.Drawing.Point(408, 504)
        Me.btnHard.Name = "btnHard"
        Me.btnHard.Size = New System.Drawing.Size(72, 23)
        Me.btnHard.TabIndex = 4
        Me.btnHard.Text = "Hard"
        Me.ToolTip1.SetToolTip(Me.btnHard, "A ""Hard"" difficult level  practice puzzle that must be solved with 1st, 2nd, 3rd" & _
                ", 4th and 7th Solve buttons")
        '
        'btnClearPuzzle
        '
        Me.btnClearPuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearPuzzle.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnClearPuzzle.Location = New System.Drawing.Point(616, 320)
        Me.btnClearPuzzle.Name = "btnClearPuzzle"
        Me.btnClearPuzzle.Size = New System.Drawing.Size(144, 23)
        Me.btnClearPuzzle.TabIndex = 13
        Me.btnClearPuzzle.Text = "Clear Puzzle"
        Me.ToolTip1.SetToolTip(Me.btnClearPuzzle, "Clears all cells for a new puzzle load.")
        '
        'btnThirdPass
        '
        Me.btnThirdPass.BackColor = System.Drawing.Color.Aquamarine
        Me.btnThirdPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThirdPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnThirdPass.Location = New System.Drawing.Point(184, 464)
        Me.btnThirdPass.Name = "btnThirdPass"
        Me.btnThirdPass.Size = New System.Drawing.Size(24, 23)
        Me.btnThirdPass.TabIndex = 2
        Me.btnThirdPass.Text = "3"
        Me.ToolTip1.SetToolTip(Me.btnThirdPass, "Write each blank cell with ""ALL POSSIBLE DIGITS"" based on digits in the cells inte" & _
                "rescting row, interescting column and surrounding box.")
        '
        'btnLoadModeratePuzzle
        '
        Me.btnLoadModeratePuzzle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnLoadModeratePuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadModeratePuzzle.Location = New System.Drawing.Point(312, 504)
        Me.btnLoadModeratePuzzle.Name = "btnLoadModeratePuzzle"
        Me.btnLoadModeratePuzzle.Size = New System.Drawing.Size(72, 23)
        Me.btnLoadModeratePuzzle.TabIndex = 3
        Me.btnLoadModeratePuzzle.Text = "Moderate"
        Me.ToolTip1.SetToolTip(Me.btnLoadModeratePuzzle, "A ""Moderate"" difficult level  practice puzzle that must be solved with 1st, 2nd, 3" & _
                "rd and 4th Solve buttons")
        '
        'btnLoadEasyPuzzle
        '
        Me.btnLoadEasyPuzzle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnLoadEasyPuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadEasyPuzzle.Location = New System.Drawing.Point(216, 504)
        Me.btnLoadEasyPuzzle.Name = "btnLoadEasyPuzzle"
        Me.btnLoadEasyPuzzle.Size = New System.Drawing.Size(72, 23)
        Me.btnLoadEasyPuzzle.TabIndex = 2
        Me.btnLoadEasyPuzzle.Text = "Easy"
        Me.ToolTip1.SetToolTip(Me.btnLoadEasyPuzzle, "An ""Easy"" difficult level practice puzzle that can be solved with 1st, 2nd and 7th" & _
                " Solve buttons")
        '
        'btnFourthPass
        '
        Me.btnFourthPass.BackColor = System.Drawing.Color.Violet
        Me.btnFourthPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFourthPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFourthPass.Location = New System.Drawing.Point(248, 464)
        Me.btnFourthPass.Name = "btnFourthPass"
        Me.btnFourthPass.Size = New System.Drawing.Size(24, 23)
        Me.btnFourthPass.TabIndex = 3
        Me.btnFourthPass.Text = "5"
        Me.ToolTip1.SetToolTip(Me.btnFourthPass, "TWINS: Look for two identical 2 digit numbers, in a row, column or box, and remov" & _
                "e those digits from other multi digit numbers in the twins interescting  row, co" & _
                "lumn and box.")
        '
        'btnFifthPass
        '
        Me.btnFifthPass.BackColor = System.Drawing.Color.Orange
        Me.btnFifthPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFifthPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFifthPass.Location = New System.Drawing.Point(280, 464)
        Me.btnFifthPass.Name = "btnFifthPass"
        Me.btnFifthPass.Size = New System.Drawing.Size(24, 23)
        Me.btnFifthPass.TabIndex = 4
        Me.btnFifthPass.Text = "6"
        Me.ToolTip1.SetToolTip(Me.btnFifthPass, "When a single digit is  found  using any of the solve puzzle buttons, this digit " & _
                "will be removed from multi digit numbers in the single digit's row, column and b" & _
                "ox.")
        '
        'btnCheckSolution
        '
        Me.btnCheckSolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckSolution.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnCheckSolution.Location = New System.Drawing.Point(616, 368)
        Me.btnCheckSolution.Name = "btnCheckSolution"
        Me.btnCheckSolution.Size = New System.Drawing.Size(144, 23)
        Me.btnCheckSolution.TabIndex = 14
        Me.btnCheckSolution.Text = "Check Solution"
        Me.ToolTip1.SetToolTip(Me.btnCheckSolution, "This button checks the screen for a correct solution of the puzzle and displays th" & _
                "e result in the Message Bar.")
        '
        'btnSixthPass
        '
        Me.btnSixthPass.BackColor = System.Drawing.Color.SkyBlue
        Me.btnSixthPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSixthPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSixthPass.Location = New System.Drawing.Point(312, 464)
        Me.btnSixthPass.Name = "btnSixthPass"
        Me.btnSixthPass.Size = New System.Drawing.Size(24, 23)
        Me.btnSixthPass.TabIndex = 5
        Me.btnSixthPass.Text = "7"
        Me.ToolTip1.SetToolTip(Me.btnSixthPass, "TRIPLETS: Look for 3 identical 3 digit numbers in a row, column or box, and remov" & _
                "e those digits from other multi digit numbers in the triplet's  row, column and " & _
                "box.")
        '
        'btnSavePuzzle
        '
        Me.btnSavePuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSavePuzzle.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnSavePuzzle.Location = New System.Drawing.Point(616, 40)
        Me.btnSavePuzzle.Name = "btnSavePuzzle"
        Me.btnSavePuzzle.Size = New System.Drawing.Size(144, 23)
        Me.btnSavePuzzle.TabIndex = 7
        Me.btnSavePuzzle.Text = "Save Screen"
        Me.ToolTip1.SetToolTip(Me.btnSavePuzzle, "Save a puzzle just as you see it on the screeen.  Retrive it with the ""Retrieve S" & _
                "creen"" button. Only the last saved puzzle can be retrieved with this button.")
        '
        'btnRetrieveScreen
        '
        Me.btnRetrieveScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrieveScreen.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnRetrieveScreen.Location = New System.Drawing.Point(616, 80)
        Me.btnRetrieveScreen.Name = "btnRetrieveScreen"
        Me.btnRetrieveScreen.Size = New System.Drawing.Size(144, 23)
        Me.btnRetrieveScreen.TabIndex = 8
        Me.btnRetrieveScreen.Text = "Retrieve Screen"
        Me.ToolTip1.SetToolTip(Me.btnRetrieveScreen, "Retrieve a puzzle just as it was saved with the SAVE SCREEN  button")
        '
        'cboPuzzleNames
        '
        Me.cboPuzzleNames.Location = New System.Drawing.Point(616, 216)
        Me.cboPuzzleNames.Name = "cboPuzzleNames"
        Me.cboPuzzleNames.Size = New System.Drawing.Size(152, 21)
        Me.cboPuzzleNames.TabIndex = 11
        Me.cboPuzzleNames.Text = "Click to select puzzle name"
        Me.ToolTip1.SetToolTip(Me.cboPuzzleNames, "Drop down list box showing previously saved puzzles.")
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnSave.Location = New System.Drawing.Point(616, 160)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(144, 23)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save New Puzzle"
        Me.ToolTip1.SetToolTip(Me.btnSave, "Saves a puzzle from the screen with the name given in the ""Enter New Puzzle name" & _
                " text box.")
        '
        'btnRetrievePuzzle
        '
        Me.btnRetrievePuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrievePuzzle.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnRetrievePuzzle.Location = New System.Drawing.Point(616, 248)
        Me.btnRetrievePuzzle.Name = "btnRetrievePuzzle"
        Me.btnRetrievePuzzle.Size = New System.Drawing.Size(144, 23)
        Me.btnRetrievePuzzle.TabIndex = 12
        Me.btnRetrievePuzzle.Text = "Retrieve Puzzle"
        Me.ToolTip1.SetToolTip(Me.btnRetrievePuzzle, "Loads the screen with a previously saved puzzle, which must be selected in the dr" & _
                "op list box.")
        '
        'txtNewPuzzle
        '
        Me.txtNewPuzzle.Location = New System.Drawing.Point(616, 128)
        Me.txtNewPuzzle.Name = "txtNewPuzzle"
        Me.txtNewPuzzle.Size = New System.Drawing.Size(144, 20)
        Me.txtNewPuzzle.TabIndex = 9
        Me.txtNewPuzzle.Text = "Enter new Puzzle name here"
        Me.ToolTip1.SetToolTip(Me.txtNewPuzzle, "Enter a name to save a puzzle on the screen, then click the ""Save New Puzzle"" but" & _
                "ton.")
        '
        'radTrain
        '
        Me.radTrain.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.radTrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radTrain.Location = New System.Drawing.Point(520, 424)
        Me.radTrain.Name = "radTrain"
        Me.radTrain.Size = New System.Drawing.Size(72, 24)
        Me.radTrain.TabIndex = 0
        Me.radTrain.Text = "Train"
        Me.ToolTip1.SetToolTip(Me.radTrain, "When selected, and a Solve Puzzle button clicked, a training window is presented." & _
                "")
        '
        'radPlay
        '
        Me.radPlay.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.radPlay.Checked = True
        Me.radPlay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radPlay.Location = New System.Drawing.Point(520, 464)
        Me.radPlay.Name = "radPlay"
        Me.radPlay.Size = New System.Drawing.Size(72, 24)
        Me.radPlay.TabIndex = 29
        Me.radPlay.TabStop = True
        Me.radPlay.Text = "Solve"
        Me.ToolTip1.SetToolTip(Me.radPlay, "When selected, the Puzzle Solver will solve, save or act as pencil and paper to p" & _
                "lay a game.")
        '
        'btnSeventhPass
        '
        Me.btnSeventhPass.BackColor = System.Drawing.Color.Lime
        Me.btnSeventhPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeventhPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSeventhPass.Location = New System.Drawing.Point(448, 464)
        Me.btnSeventhPass.Name = "btnSeventhPass"
        Me.btnSeventhPass.Size = New System.Drawing.Size(32, 23)
        Me.btnSeventhPass.TabIndex = 6
        Me.btnSeventhPass.Text = "11"
        Me.ToolTip1.SetToolTip(Me.btnSeventhPass, "Finds and removes 1 digit from a 2 digit number in an attempt to guess the correc" & _
                "t digit for that cell.  Each click repeats the action in a new cell.")
        '
        'radCreate
        '
        Me.radCreate.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.radCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radCreate.Location = New System.Drawing.Point(520, 504)
        Me.radCreate.Name = "radCreate"
        Me.radCreate.Size = New System.Drawing.Size(72, 24)
        Me.radCreate.TabIndex = 30
        Me.radCreate.Text = "Create"
        Me.ToolTip1.SetToolTip(Me.radCreate, "When selected, and a Load Puzzle button clicked, a puzzle of that difficulty will" & _
                " be created.")
        '
        'btnEighthPass
        '
        Me.btnEighthPass.BackColor = System.Drawing.Color.DeepPink
        Me.btnEighthPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEighthPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEighthPass.Location = New System.Drawing.Point(344, 464)
        Me.btnEighthPass.Name = "btnEighthPass"
        Me.btnEighthPass.Size = New System.Drawing.Size(24, 23)
        Me.btnEighthPass.TabIndex = 31
        Me.btnEighthPass.Text = "8"
        Me.ToolTip1.SetToolTip(Me.btnEighthPass, "X-WING BOX: Find an identical digit in 4 corners of a rectangle (Marked with GREY" & _
                " background).  If the 2 digit limit is met on opposite rectangle sides, remove m" & _
                "atching digit from the rows or columns intersecting the other rectangle sides.")
        '
        'txtLetter
        '
        Me.txtLetter.Location = New System.Drawing.Point(616, 464)
        Me.txtLetter.Name = "txtLetter"
        Me.txtLetter.Size = New System.Drawing.Size(144, 20)
        Me.txtLetter.TabIndex = 35
        Me.txtLetter.Text = "Click to enter letter for puzzle"
        Me.ToolTip1.SetToolTip(Me.txtLetter, "Click CREATE button then enter any letter from A to Z.  A  Letter puzzle will be " & _
                "created.")
        '
        'btnNinthPass
        '
        Me.btnNinthPass.BackColor = System.Drawing.Color.Tomato
        Me.btnNinthPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNinthPass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNinthPass.Location = New System.Drawing.Point(216, 464)
        Me.btnNinthPass.Name = "btnNinthPass"
        Me.btnNinthPass.Size = New System.Drawing.Size(24, 23)
        Me.btnNinthPass.TabIndex = 32
        Me.btnNinthPass.Text = "4"
        Me.ToolTip1.SetToolTip(Me.btnNinthPass, "Check each box for 2 or 3 occurences of the samel digit aligned in a row or column" & _
                ".  Remove that digit from aligned row or column cells, outside the starting box." & _
                "")
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnPrint.Location = New System.Drawing.Point(616, 416)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(144, 24)
        Me.btnPrint.TabIndex = 34
        Me.btnPrint.Text = "Print Puzzle"
        Me.ToolTip1.SetToolTip(Me.btnPrint, "Click to print any puzzle on the screen, even partially solved puzzles.")
        '
        'btnForcedChains
        '
        Me.btnForcedChains.BackColor = System.Drawing.Color.Pink
        Me.btnForcedChains.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForcedChains.Location = New System.Drawing.Point(376, 464)
        Me.btnForcedChains.Name = "btnForcedChains"
        Me.btnForcedChains.Size = New System.Drawing.Size(24, 23)
        Me.btnForcedChains.TabIndex = 36
        Me.btnForcedChains.Text = "9"
        Me.ToolTip1.SetToolTip(Me.btnForcedChains, "FORCED CHAINS: Remove 1 digit in a 2 digit number and update other cells. Remember" & _
                " resulting new single digits. Reset puzzle and repeat using other digit. A digit" & _
                " that did not change is a solution for that cell, shown in Pink")
        '
        'btnTenthPass
        '
        Me.btnTenthPass.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnTenthPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTenthPass.Location = New System.Drawing.Point(408, 464)
        Me.btnTenthPass.Name = "btnTenthPass"
        Me.btnTenthPass.Size = New System.Drawing.Size(32, 23)
        Me.btnTenthPass.TabIndex = 37
        Me.btnTenthPass.Text = "10"
        Me.ToolTip1.SetToolTip(Me.btnTenthPass, "Check for a unique digit in all the multidigit numbers in each Row, Column or Box " & _
                ". If found remove all other digits from the unique digit's cell.")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 504)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Load  Puzzle ->"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 464)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Solve Puzzle ->"
        '
        'ppdPrintPreview
        '
        Me.ppdPrintPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.ppdPrintPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.ppdPrintPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.ppdPrintPreview.Enabled = True
        Me.ppdPrintPreview.Icon = CType(resources.GetObject("ppdPrintPreview.Icon"), System.Drawing.Icon)
        Me.ppdPrintPreview.Location = New System.Drawing.Point(210, 17)
        Me.ppdPrintPreview.MinimumSize = New System.Drawing.Size(375, 250)
        Me.ppdPrintPreview.Name = "ppdPrintPreview"
        Me.ppdPrintPreview.TransparencyKey = System.Drawing.Color.Empty
        Me.ppdPrintPreview.Visible = False
        '
        'frmSudoku
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnTenthPass)
        Me.Controls.Add(Me.btnForcedChains)
        Me.Controls.Add(Me.txtLetter)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNinthPass)
        Me.Controls.Add(Me.btnEighthPass)
        Me.Controls.Add(Me.radCreate)
        Me.Controls.Add(Me.btnSeventhPass)
        Me.Controls.Add(Me.radPlay)
        Me.Controls.Add(Me.txtNewPuzzle)
        Me.Controls.Add(Me.btnRetrieveScreen)
        Me.Controls.Add(Me.btnSavePuzzle)
        Me.Controls.Add(Me.btnSixthPass)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCheckSolution)
        Me.Controls.Add(Me.btnFifthPass)
        Me.Controls.Add(Me.btnRetrievePuzzle)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.cboPuzzleNames)
        Me.Controls.Add(Me.btnFourthPass)
        Me.Controls.Add(Me.btnLoadEasyPuzzle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnLoadModeratePuzzle)
        Me.Controls.Add(Me.btnThirdPass)
        Me.Controls.Add(Me.btnClearPuzzle)
        Me.Controls.Add(Me.btnHard)
        Me.Controls.Add(Me.btnLoadPuzzle)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSecondPass)
        Me.Controls.Add(Me.btnFirstPass)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radTrain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSudoku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZenlaVia Computer Solutions"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxG.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.B.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents txtC7 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5 As System.Windows.Forms.TextBox
    Friend WithEvents txtC8 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4 As System.Windows.Forms.TextBox
    Friend WithEvents txtB0 As System.Windows.Forms.TextBox
    Friend WithEvents txtB3 As System.Windows.Forms.TextBox
    Friend WithEvents txtB6 As System.Windows.Forms.TextBox
    Friend WithEvents txtB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtB7 As System.Windows.Forms.TextBox
    Friend WithEvents txtB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtB5 As System.Windows.Forms.TextBox
    Friend WithEvents txtB8 As System.Windows.Forms.TextBox
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents txtA5 As System.Windows.Forms.TextBox
    Friend WithEvents txtA8 As System.Windows.Forms.TextBox
    Friend WithEvents txtB4 As System.Windows.Forms.TextBox
    Friend WithEvents txtF6 As System.Windows.Forms.TextBox
    Friend WithEvents txtF3 As System.Windows.Forms.TextBox
    Friend WithEvents txtF0 As System.Windows.Forms.TextBox
    Friend WithEvents txtF7 As System.Windows.Forms.TextBox
    Friend WithEvents txtF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtF8 As System.Windows.Forms.TextBox
    Friend WithEvents txtF5 As System.Windows.Forms.TextBox
    Friend WithEvents txtF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtE6 As System.Windows.Forms.TextBox
    Friend WithEvents txtE3 As System.Windows.Forms.TextBox
    Friend WithEvents txtE0 As System.Windows.Forms.TextBox
    Friend WithEvents txtE7 As System.Windows.Forms.TextBox
    Friend WithEvents txtE4 As System.Windows.Forms.TextBox
    Friend WithEvents txtE1 As System.Windows.Forms.TextBox
    Friend WithEvents txtE8 As System.Windows.Forms.TextBox
    Friend WithEvents txtE5 As System.Windows.Forms.TextBox
    Friend WithEvents txtE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtD6 As System.Windows.Forms.TextBox
    Friend WithEvents txtD7 As System.Windows.Forms.TextBox
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtD8 As System.Windows.Forms.TextBox
    Friend WithEvents txtD5 As System.Windows.Forms.TextBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtI6 As System.Windows.Forms.TextBox
    Friend WithEvents txtI3 As System.Windows.Forms.TextBox
    Friend WithEvents txtI0 As System.Windows.Forms.TextBox
    Friend WithEvents txtI7 As System.Windows.Forms.TextBox
    Friend WithEvents txtI4 As System.Windows.Forms.TextBox
    Friend WithEvents txtI1 As System.Windows.Forms.TextBox
    Friend WithEvents txtI8 As System.Windows.Forms.TextBox
    Friend WithEvents txtI5 As System.Windows.Forms.TextBox
    Friend WithEvents txtI2 As System.Windows.Forms.TextBox
    Friend WithEvents txtH6 As System.Windows.Forms.TextBox
    Friend WithEvents txtH3 As System.Windows.Forms.TextBox
    Friend WithEvents txtH0 As System.Windows.Forms.TextBox
    Friend WithEvents txtH7 As System.Windows.Forms.TextBox
    Friend WithEvents txtH4 As System.Windows.Forms.TextBox
    Friend WithEvents txtH1 As System.Windows.Forms.TextBox
    Friend WithEvents txtH8 As System.Windows.Forms.TextBox
    Friend WithEvents txtH5 As System.Windows.Forms.TextBox
    Friend WithEvents txtH2 As System.Windows.Forms.TextBox
    Friend WithEvents B As System.Windows.Forms.GroupBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadPuzzle As System.Windows.Forms.Button
    Friend WithEvents btnFirstPass As System.Windows.Forms.Button
    Friend WithEvents btnSecondPass As System.Windows.Forms.Button
    Friend WithEvents btnHard As System.Windows.Forms.Button
    Friend WithEvents btnClearPuzzle As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnThirdPass As System.Windows.Forms.Button
    Friend WithEvents btnLoadModeratePuzzle As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnLoadEasyPuzzle As System.Windows.Forms.Button
    Friend WithEvents cboPuzzleNames As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnFifthPass As System.Windows.Forms.Button
    Friend WithEvents btnFourthPass As System.Windows.Forms.Button
    Friend WithEvents btnCheckSolution As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSixthPass As System.Windows.Forms.Button
    Friend WithEvents btnSavePuzzle As System.Windows.Forms.Button
    Friend WithEvents txtNewPuzzle As System.Windows.Forms.TextBox
    Friend WithEvents btnRetrieveScreen As System.Windows.Forms.Button
    Friend WithEvents btnRetrievePuzzle As System.Windows.Forms.Button
    Friend WithEvents radTrain As System.Windows.Forms.RadioButton
    Friend WithEvents radPlay As System.Windows.Forms.RadioButton
    Friend WithEvents btnSeventhPass As System.Windows.Forms.Button
    Friend WithEvents txtG6 As System.Windows.Forms.TextBox
    Friend WithEvents txtG3 As System.Windows.Forms.TextBox
    Friend WithEvents txtG0 As System.Windows.Forms.TextBox
    Friend WithEvents txtG7 As System.Windows.Forms.TextBox
    Friend WithEvents txtG4 As System.Windows.Forms.TextBox
    Friend WithEvents txtG1 As System.Windows.Forms.TextBox
    Friend WithEvents txtG5 As System.Windows.Forms.TextBox
    Friend WithEvents txtG2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxG As System.Windows.Forms.GroupBox
    Friend WithEvents txtG8 As System.Windows.Forms.TextBox
    Friend WithEvents txtD0 As System.Windows.Forms.TextBox
    Friend WithEvents txtD3 As System.Windows.Forms.TextBox
    Friend WithEvents txtA0 As System.Windows.Forms.TextBox
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents txtA3 As System.Windows.Forms.TextBox
    Friend WithEvents txtD4 As System.Windows.Forms.TextBox
    Friend WithEvents txtA4 As System.Windows.Forms.TextBox
    Friend WithEvents txtA6 As System.Windows.Forms.TextBox
    Friend WithEvents txtA7 As System.Windows.Forms.TextBox
    Friend WithEvents radCreate As System.Windows.Forms.RadioButton
    Friend WithEvents btnEighthPass As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnNinthPass As System.Windows.Forms.Button
    Friend WithEvents prtScreen As System.Drawing.Printing.PrintDocument
    Friend WithEvents ppdPrintPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents txtLetter As System.Windows.Forms.TextBox
    Friend WithEvents btnTenthPass As System.Windows.Forms.Button
    Friend WithEvents btnForcedChains As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm7thPass
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Button1 As Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 8)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(464, 274)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = "Solve button 11 guesses when no other button finds anything." & vbCrLf & "" & vbCrLf & "What to look for: the first cell, in reading order, that holds a 2 digit number." & vbCrLf & "" & vbCrLf & "What to write: remove one of its two digits, chosen at random, and keep the other as the cell's digit. Then go on with buttons 6 and 11. Each click repeats the action in a new cell. Save the screen before a guess: a wrong guess shows up later as a wrong solution." & vbCrLf & "" & vbCrLf & "Colour: the cells that button 11 writes are shown in Lime."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(188, 294)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Return"
        '
        'frm7thPass
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "frm7thPass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Solve Button 11 (Lime)"
        Me.ResumeLayout(False)

    End Sub

End Class

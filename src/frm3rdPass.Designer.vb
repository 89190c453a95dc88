<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm3rdPass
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
        Me.RichTextBox1.Text = "Solve button 3 writes each blank cell with ""ALL POSSIBLE DIGITS"" based on the digits in the cells of its intersecting row, column and box." & vbCrLf & "" & vbCrLf & "What to look for: for each blank cell, find the digits 1 to 9 that its row, its column and its box do not hold yet." & vbCrLf & "" & vbCrLf & "What to write: write all of those digits in the cell as one number, smallest first (3, 5 and 7 give 357). When only one digit is left, write that single digit." & vbCrLf & "" & vbCrLf & "Colour: the cells that button 3 writes are shown in Aquamarine. Buttons 4 to 11 work on these numbers."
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
        'frm3rdPass
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "frm3rdPass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Solve Button 3 (Aquamarine)"
        Me.ResumeLayout(False)

    End Sub

End Class

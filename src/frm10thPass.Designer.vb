<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm10thPass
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
        Me.RichTextBox1.Text = "Solve button 10 checks for a unique digit in all the multi digit numbers of each row, column or box." & vbCrLf & "" & vbCrLf & "What to look for: a digit that a row, column or box does not hold as a single and that appears in exactly one of its multi digit numbers." & vbCrLf & "" & vbCrLf & "What to write: that digit must go in that cell, so remove all other digits from the unique digit's cell." & vbCrLf & "" & vbCrLf & "Colour: the cells that button 10 writes are shown in RoyalBlue."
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
        'frm10thPass
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "frm10thPass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Solve Button 10 (RoyalBlue)"
        Me.ResumeLayout(False)

    End Sub

End Class

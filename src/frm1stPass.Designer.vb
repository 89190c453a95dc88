<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm1stPass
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
        Me.RichTextBox1.Text = "Solve button 1 writes each blank cell with ""a must-be single digit"" based on the digits in the cells of the adjacent rows, columns and the box (cross-hatching)." & vbCrLf & "" & vbCrLf & "What to look for: pick a box and a digit from 1 to 9 that the box does not hold yet. Cross out every open cell of the box whose row or column already holds that digit." & vbCrLf & "" & vbCrLf & "What to write: when exactly one open cell of the box is left, that digit must go there. Write it in that cell." & vbCrLf & "" & vbCrLf & "Colour: the cells that button 1 writes are shown in Yellow."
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
        'frm1stPass
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "frm1stPass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Solve Button 1 (Yellow)"
        Me.ResumeLayout(False)

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm8thSecret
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
        Me.RichTextBox1.Text = "Solve button 8 finds an X-WING: an identical digit in the 4 corners of a rectangle." & vbCrLf & "" & vbCrLf & "What to look for: a digit that two rows do not hold as a single and that appears in exactly two multi digit numbers of each of those rows, in the same two columns. The four cells are the corners of the rectangle, marked with a GREY (CadetBlue) background." & vbCrLf & "" & vbCrLf & "What to write: the digit must go in two opposite corners, so remove it from the multi digit numbers of those two columns in the other rows. The same works with rows and columns swapped." & vbCrLf & "" & vbCrLf & "Colour: the corners are shown in CadetBlue and the cells that button 8 changes in DeepPink."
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
        'frm8thSecret
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "frm8thSecret"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Solve Button 8 (DeepPink)"
        Me.ResumeLayout(False)

    End Sub

End Class

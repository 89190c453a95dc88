' Dialog form whose only active behaviours are closing itself from its button and handing any link
' clicked in its rich text box to the system to open.
Imports System.Globalization.CultureInfo

Public Class frmTrialOver

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' The clicked link's text is passed unchanged as the target to start, so whatever the box
        ' reports as the link is exactly what gets launched.
        System.Diagnostics.Process.Start(e.LinkText)

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class

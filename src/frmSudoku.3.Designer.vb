Partial Class frmSudoku
    Inherits System.Windows.Forms.Form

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

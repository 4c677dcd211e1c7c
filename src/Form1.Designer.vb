<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(656, 440)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "iPad Launcher"
        Me.ResumeLayout(False)

    End Sub
    'The 54 tiles, named by their codes: the row by the first letter, the column by the second.
    Friend WithEvents AA, AB, AC, AD, AE, AF, AG, AH, AI, _
        BA, BB, BC, BD, BE, BF, BG, BH, BI, _
        CA, CB, CC, CD, CE, CF, CG, CH, CI, _
        DA, DB, DC, DD, DE, DF, DG, DH, DI, _
        EA, EB, EC, ED, EE, EF, EG, EH, EI, _
        FA, FB, FC, FD, FE, FF, FG, FH, FI As New System.Windows.Forms.PictureBox
End Class

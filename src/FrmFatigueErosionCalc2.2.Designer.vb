Partial Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

    Friend WithEvents SA72 As System.Windows.Forms.TextBox


    Friend WithEvents TA82 As System.Windows.Forms.TextBox
    Friend WithEvents TA72 As System.Windows.Forms.TextBox
    Friend WithEvents SA62 As System.Windows.Forms.TextBox
    Friend WithEvents SA52 As System.Windows.Forms.TextBox
End Class

Partial Class FrmFatigueErosionCalc
    Inherits System.Windows.Forms.Form

End Class

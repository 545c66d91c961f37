Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

End Class

Partial Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblSemiColon As System.Windows.Forms.Label
    Friend WithEvents lblPercentDisplay As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

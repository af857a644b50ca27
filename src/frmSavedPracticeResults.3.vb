Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' This and the next control are Public while the rest are Friend, so code outside this
    ''' assembly can reach only these two.
    ''' </summary>
    Public WithEvents picTargetWPM As System.Windows.Forms.PictureBox
    Public WithEvents picTargetWPM_Paragraph As System.Windows.Forms.PictureBox
#End Region

End Class

''' <summary>
''' The profile chosen in frmProfile, for the session.
''' </summary>
Public Module Globals

    Public gstrProfile As String
    Public gstrSkillLevel As String
    Public gintTargetWPM As Integer

End Module

''' <summary>
''' The Sky Divers game, opened from the main window's Games menu and played through its own buttons,
''' key handler and timers.
''' </summary>
Public Class SkyDiversTests
    Implements IDisposable

    Private mMain As frmMain
    Private mGame As Form
    Private WithEvents mDismiss As New Timer With {.Interval = 200}
    Private mBoxes As New Collections.Generic.List(Of String)

    Public Sub New()
        ResetFile("Results\SkyDiver.xml")
    End Sub

    Private Sub OpenGame(ByVal userName As String)
        mMain = NewMainWindow(userName)
        mMain.Menu.MenuItems(3).MenuItems(0).PerformClick()
        mGame = mMain.MdiChildren(0)
        mDismiss.Start()
    End Sub

    Private Function Ctl(ByVal name As String) As Control
        Return mGame.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Answers the newest message box the game shows with OK or No, noting its text.
    ''' </summary>
    Private Sub mDismiss_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mDismiss.Tick
        Dim box As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.GetType.Name = "MessageBoxForm" Then box = f
        Next
        If box Is Nothing Then Exit Sub
        mBoxes.Add(CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
        For Each c As Control In box.Controls
            If c.Text = "No" Or c.Text = "OK" Then
                CType(c, Button).PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Pumps until the condition holds, failing after the given seconds.
    ''' </summary>
    Private Sub PumpUntil(ByVal condition As Func(Of Boolean), ByVal seconds As Integer, <Runtime.CompilerServices.CallerLineNumber> Optional line As Integer = 0)
        Dim dtEnd As Date = Now.AddSeconds(seconds)
        Do Until condition()
            Assert.True(Now < dtEnd, "timed out at line " & line)
            Pump(20)
        Loop
    End Sub

    Private Function ParachutesOpen() As Integer
        Dim n As Integer
        For Each c As Control In Ctl("picSky").Controls
            If c.Visible And c.Height = 49 Then n += 1
        Next
        Return n
    End Function

    <Fact()>
    Public Sub TypingTheActiveDiversWordOpensItsParachute()
        OpenGame("Ann")
        CType(Ctl("cmdStartGame"), Button).PerformClick()
        PumpUntil(Function() Ctl("rtfCurrentWord").Text <> "", 10)
        Dim strWord As String = Ctl("rtfCurrentWord").Text
        Assert.Equal(2, strWord.Length)

        Dim onKeyUp As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Keypad and function keys, whose codes are those of lower-case letters, type nothing.
        For Each ch As Char In strWord
            onKeyUp.Invoke(Ctl("txtEntry"), New Object() {New KeyEventArgs(CType(Asc(Char.ToLower(ch)), Keys))})
        Next
        Pump(200)
        Assert.Equal("0", Ctl("lblSuccessfulDives").Text)
        For Each ch As Char In strWord
            onKeyUp.Invoke(Ctl("txtEntry"), New Object() {New KeyEventArgs(CType(Asc(ch), Keys))})
        Next
        PumpUntil(Function() Ctl("lblSuccessfulDives").Text = "1", 2)
        Pump(200)
        Assert.Equal(1, ParachutesOpen())
        Assert.Equal("0", Ctl("lblFailedDives").Text)
        PumpUntil(Function() Ctl("lblLevel1Right").Text = "1", 2)
        Assert.Empty(mBoxes)

        ' A game of 20 dives or fewer is not saved.
        CType(Ctl("cmdStop"), Button).PerformClick()
        Assert.False(File.Exists(DataPath("Results\SkyDiver.xml")))
        Assert.True(Ctl("lblTopScores_NoScores").Visible)
    End Sub

    <Fact()>
    Public Sub AMissedDiverCountsWrongAndSplatsOnTheGround()
        OpenGame("Ann")
        CType(Ctl("cmdStartGame"), Button).PerformClick()
        PumpUntil(Function() Ctl("rtfCurrentWord").Text <> "", 10)
        Dim picFirst As Control = Nothing
        For Each c As Control In Ctl("picSky").Controls
            If c.Visible Then picFirst = c
        Next

        PumpUntil(Function() Ctl("lblFailedDives").Text = "1", 30)
        Assert.Equal("0", Ctl("lblSuccessfulDives").Text)
        Assert.Equal(0, ParachutesOpen())
        PumpUntil(Function() Ctl("lblLevel1Wrong").Text <> "0", 2)
        ' Past the line it falls on to the ground, plays the splat sound and leaves the sky.
        PumpUntil(Function() Not Ctl("picSky").Controls.Contains(picFirst), 30)
        Assert.Empty(mBoxes)
    End Sub

    <Fact()>
    Public Sub StopAfterMoreThanTwentyDivesSavesTheScoreRankedByPercent()
        File.WriteAllText(DataPath("Results\SkyDiver.xml"), _
            "<SkyDiverResults xmlns=""http://tempuri.org/SkyDiverResults.xsd"">" & _
            "<SkyDiverResults><ProfileName>Bob</ProfileName><TotalRight>3</TotalRight><TotalWrong>27</TotalWrong><TotalWords>30</TotalWords><TotalPercent>9</TotalPercent></SkyDiverResults>" & _
            "<SkyDiverResults><ProfileName>Ann</ProfileName><TotalRight>22</TotalRight><TotalWrong>0</TotalWrong><TotalWords>22</TotalWords><TotalPercent>100</TotalPercent></SkyDiverResults>" & _
            "</SkyDiverResults>")
        OpenGame("Cy")
        Assert.Equal("Ann", Ctl("lblTopScore1_Profile").Text)
        CType(Ctl("cmdStartGame"), Button).PerformClick()
        PumpUntil(Function() Ctl("rtfCurrentWord").Text <> "", 10)
        ' Divers come every 150 ms instead of 1.7 s, so the game reaches 21 dives sooner.
        mGame.GetType.GetProperty("tmrSpawnDiver", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(mGame).Interval = 150
        PumpUntil(Function() CInt(Ctl("lblTotalWrong").Text) > 20, 30)
        CType(Ctl("cmdStop"), Button).PerformClick()

        Dim ds As New SkyDiverResults
        ds.ReadXml(DataPath("Results\SkyDiver.xml"))
        Assert.Equal(3, ds.SkyDiverResults.Rows.Count)
        Dim row As SkyDiverResults.SkyDiverResultsRow = ds.SkyDiverResults.Rows(2)
        Assert.Equal("Cy", row.ProfileName)
        Assert.True(row.TotalWords > 20)
        Assert.Equal(row.TotalWrong, row.TotalWords)
        ' Every miss up to Stop counts, also those since the statistics were last refreshed.
        Assert.Equal(CInt(Ctl("lblFailedDives").Text), row.TotalWrong)
        Assert.Equal(0, row.TotalPercent)
        Assert.Equal("Ann 100 Bob 9 Cy 0", String.Join(" ", Ctl("lblTopScore1_Profile").Text, Ctl("lblTopScore1_Percent").Text, _
            Ctl("lblTopScore2_Profile").Text, Ctl("lblTopScore2_Percent").Text, Ctl("lblTopScore3_Profile").Text, Ctl("lblTopScore3_Percent").Text))
        Assert.Single(mBoxes)
    End Sub

    <Fact()>
    Public Sub ContinuingAfterAPauseInTheCountdown_StartsTheLevelAfterIt()
        OpenGame("Ann")
        CType(Ctl("cmdStartGame"), Button).PerformClick()
        Pump(1500)
        mDismiss.Stop()
        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl("txtEntry"), New Object() {EventArgs.Empty})
            Assert.StartsWith("The game has been paused.", objAnswer.Messages.First)
        End Using
        mDismiss.Start()
        ' The countdown goes on, so no diver comes before the level starts.
        Pump(2500)
        Assert.Equal("Attempted Dives: 0", Ctl("lblTotalDives").Text)
        PumpUntil(Function() Ctl("rtfCurrentWord").Text <> "", 10)
        Assert.Empty(mBoxes)
    End Sub

    ''' <summary>
    ''' Stops a running game first: closing the form from under its focused entry box would ask to pause.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If mGame IsNot Nothing AndAlso Ctl("cmdStop").Enabled Then CType(Ctl("cmdStop"), Button).PerformClick()
        mDismiss.Stop()
        mMain.Close()
        mMain.Dispose()
    End Sub

End Class

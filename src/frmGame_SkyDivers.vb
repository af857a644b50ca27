' Runs a typing game in which falling skydivers each carry a word that the player types to open
' their parachute. Level 1 uses 2-letter words and each later level adds one letter. tmrSpawnDiver
' adds divers to mobjDivers. tmrFly moves every diver one pixel down per tick and treats the
' oldest unfinished diver as the active one; txtEntry_KeyUp builds mstrEnteredWord against that
' diver's word. A typed match scores a right answer; a diver that crosses the point-of-no-return
' line first scores a wrong one. After 50 ElapsedTime ticks a level ends, spawning stops and
' tmrBetweenLevels waits for an empty sky before SetLevelStars applies the next level's speeds.
' Once level 4 ends or the player stops, StopGame clears the sky, saves the result to an XML file
' and refreshes the top-three list.
Option Explicit On 

Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports HS.Utilities
Imports TypingTutor.WordDictionary
Imports TypingTutor.SkyDiverResults
Imports System.IO

Public Class frmGame_SkyDivers
    ''' <summary>
    ''' Plays a wave file through winmm.dll with the flags given. Here it is used only for the splat
    ''' sound of a diver who lands without a parachute.
    ''' </summary>
    Public Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal Name As String, ByVal Flags As Integer) As Integer

    ''' <summary>
    ''' Winmm flag that makes sndPlaySound return at once instead of waiting for the sound to
    ''' finish.
    ''' </summary>
    Private Const SND_ASYNC = &H1

    ''' <summary>
    ''' The picSky background image. It is read only for its size, which fixes the
    ''' point-of-no-return line and the failure threshold in tmrFly_Tick.
    ''' </summary>
    Private mobjSkyBitmap As Drawing.Bitmap
    ''' <summary>
    ''' Copies of the designer images with their corner colour made transparent. Every spawned
    ''' diver's picture box is given these same two Bitmap objects as its Image.
    ''' </summary>
    Private mobjDiver As Drawing.Bitmap
    Private mobjDiverParachute As Drawing.Bitmap
    ''' <summary>
    ''' Divers now in the sky, oldest first. StartGame replaces it with a new collection, and only
    ''' ClearFinishedObjects removes entries.
    ''' </summary>
    Private mobjDivers As Divers.SkyDivers
    ''' <summary>
    ''' Loaded in the Load handler from Configuration\WordDictionary.xml. GenerateWord filters its
    ''' Words table by word length. It stays Nothing when the file is absent.
    ''' </summary>
    Private mobjWords As WordDictionary
    ''' <summary>
    ''' Word of the active diver, rewritten by AdvanceDiver on every fly tick; txtEntry_KeyUp
    ''' compares each key against its next letter.
    ''' </summary>
    Private mstrCurrentWord As String
    ''' <summary>
    ''' Upper-case prefix of mstrCurrentWord typed so far; wrong keys never reach it. It is cleared
    ''' whenever a diver finishes and when a level starts.
    ''' </summary>
    Private mstrEnteredWord As String
    Private mlngElapsedTime As Long 'Seconds into the current level
    Private X_Start As Integer 'Will be the x coordinate where the divers start out at
    Private Y_Start As Integer 'Will be the y coordinate where the divers start out at
    Private X As Integer
    Private Y As Integer
    ''' <summary>
    ''' Attempted, landed-with-parachute and failed counts shown in the labels. StartGame and
    ''' StopGame set all three back to zero.
    ''' </summary>
    Private mintTotalDives As Integer
    Private mintSuccessfulDives As Integer
    Private mintFailedDives As Integer
    ''' <summary>
    ''' X of the most recent spawn, which SpawnNewDiver compares against the new random X.
    ''' </summary>
    Private mintLastSpawnXPosition As Integer
    ''' <summary>
    ''' Current level from 1 to 4. It selects the word length in GenerateWord, the text of the level
    ''' label and the SetLevelStars call at the end of a countdown.
    ''' </summary>
    Private mintLevel As Integer
    Private mintCountDown As Integer
    ''' <summary>
    ''' Right and wrong counts per level. tmrFly_Tick files each diver by its word length (2 to 5
    ''' letters for levels 1 to 4), not by mintLevel, so a diver still falling after a level change
    ''' counts toward the level that spawned it.
    ''' </summary>
    Private mLevel1_Right As Integer
    Private mLevel1_Wrong As Integer
    Private mLevel2_Right As Integer
    Private mLevel2_Wrong As Integer
    Private mLevel3_Right As Integer
    Private mLevel3_Wrong As Integer
    Private mLevel4_Right As Integer
    Private mLevel4_Wrong As Integer
    ''' <summary>
    ''' Countdown ticks of tmrBetweenLevels seen with an empty sky. When it reaches 4 the next level
    ''' starts and the count goes back to 0.
    ''' </summary>
    Private mintBetweenLevelCount As Integer
    ''' <summary>
    ''' Set when level 4 ends, by StopGame and by answering No to the pause prompt. It blocks
    ''' spawning, word generation, the level clock and the blink. While it is set, tmrFly_Tick calls
    ''' StopGame as soon as the sky is empty.
    ''' </summary>
    Private mblnStopGame As Boolean
    Private mintLastWordPosition As Integer ' Used to randomize words so they are not the same one after each other
    ''' <summary>
    ''' Set by ElapsedTime_Tick as each level's clock runs out. The level 4 flag ends the game and
    ''' makes StopGame show all four stars.
    ''' </summary>
    Private mblnLevel1Finished As Boolean
    Private mblnLevel2Finished As Boolean
    Private mblnLevel3Finished As Boolean
    Private mblnLevel4Finished As Boolean
    ''' <summary>
    ''' Alternates on each blink tick to swap the level label between two colours.
    ''' </summary>
    Private mblnBlink As Boolean
    ''' <summary>
    ''' True while a level countdown is running. The pause handler uses it to choose which timers to
    ''' restart on resume.
    ''' </summary>
    Private mblnBetweenLevels As Boolean

    ''' <summary>
    ''' One animation step. It draws the line, scores and moves each diver, and collects divers that
    ''' reach the ground. Those divers are removed only after the loop, so the For Each over
    ''' mobjDivers is never changed while it runs.
    ''' </summary>
    Private Sub tmrFly_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrFly.Tick
        ' Created only when at least one diver lands during this tick. Nothing tells
        ' ClearFinishedObjects there is nothing to remove.
        Dim objFinished As Divers.SkyDivers = Nothing

        Try
            Dim blnActive As Boolean

            ' The line is drawn through CreateGraphics and is not kept by the control, so it is
            ' redrawn on every tick to stay visible.
            Draw_PointOfNoReturn_Line()

            ' A finished diver is never active. Any other diver is active only when no unfinished
            ' diver in the list was created before it.
            For Each objDiver As Divers.SkyDiver In mobjDivers
                If objDiver.DiverFinished Then
                    blnActive = False
                Else
                    blnActive = IsDiverActive(objDiver.CreationDate)
                End If
                ' The whole typed prefix must equal the word of an active diver. A finished diver
                ' stays in the list, falling with its parachute through the Else branch on later
                ' ticks until it lands.
                If mstrEnteredWord = objDiver.Word And blnActive = True Then
                    ' Correct makes AdvanceDiver show the parachute image. DiverFinished stops
                    ' this diver from being active or scored again. The diver does not move on the
                    ' tick it is matched.
                    objDiver.Correct = True
                    objDiver.DiverFinished = True
                    mstrEnteredWord = ""
                    txtEntry.Text = ""

                    ' A word of 2, 3, 4 or 5 letters scores level 1, 2, 3 or 4. Any other length
                    ' adds only to mintSuccessfulDives.
                    Select Case objDiver.Word.Length
                        Case 2
                            mLevel1_Right += 1
                        Case 3
                            mLevel2_Right += 1
                        Case 4
                            mLevel3_Right += 1
                        Case 5
                            mLevel4_Right += 1
                    End Select

                    mintSuccessfulDives += 1
                    lblSuccessfulDives.Text = mintSuccessfulDives
                    ' Turns the whole word lime to show it was completed. Select(0, 0) then
                    ' collapses the selection so no highlight block is left.
                    rtfCurrentWord.Select(0, rtfCurrentWord.Text.Length)
                    rtfCurrentWord.SelectionColor = Color.Lime
                    rtfCurrentWord.SelectionAlignment = HorizontalAlignment.Center
                    rtfCurrentWord.Select(0, 0)
                Else
                    ' The failure threshold lies one diver height above the drawn line, so it
                    ' trips when the diver's bottom edge reaches the line. Example: sky bitmap 500
                    ' high and diver 40 high put the line at y 350; the diver fails once its top
                    ' passes 310.
                    If objDiver.Diver_YPosition > mobjSkyBitmap.Height - (110 + picDiver.Height * 2) Then
                        ' Both flags must be False, so a diver that crosses the threshold is
                        ' scored as wrong only once. A diver already matched is skipped here.
                        If objDiver.Correct = False And objDiver.DiverFinished = False Then
                            objDiver.Correct = False
                            objDiver.DiverFinished = True
                            mstrEnteredWord = ""
                            txtEntry.Text = ""

                            Select Case objDiver.Word.Length
                                Case 2
                                    mLevel1_Wrong += 1
                                Case 3
                                    mLevel2_Wrong += 1
                                Case 4
                                    mLevel3_Wrong += 1
                                Case 5
                                    mLevel4_Wrong += 1
                            End Select

                            mintFailedDives += 1
                            lblFailedDives.Text = mintFailedDives
                        End If

                        ' Every diver below the threshold keeps falling, whether it failed or has
                        ' its parachute open.
                        AdvanceDiver(objDiver, blnActive)

                        ' A diver without a parachute is removed 20 pixels before its image
                        ' reaches the bottom of picSky. It plays the splat sound only if the file
                        ' exists in the program's SkyDiveSounds folder.
                        If objDiver.Correct = False Then
                            If objDiver.Diver_YPosition > picSky.Height - picDiver.Height - 20 Then
                                objDiver.DiverFinished = True
                                If IsNothing(objFinished) Then
                                    objFinished = New Divers.SkyDivers
                                End If

                                objFinished.Add(objDiver)

                                If File.Exists((Application.StartupPath & "\SkyDiveSounds\Splat.wav")) Then
                                    Dim strFile As String = Application.StartupPath & "\SkyDiveSounds\Splat.wav"
                                    ' SND_ASYNC, so playback does not hold up the tick.
                                    sndPlaySound(strFile, SND_ASYNC)
                                End If
                            End If
                        Else
                            ' A diver with a parachute is removed 30 pixels before its parachute
                            ' image reaches the bottom of picSky.
                            If objDiver.Diver_YPosition > picSky.Height - picDiverParachute.Height - 30 Then
                                objDiver.DiverFinished = True
                                If IsNothing(objFinished) Then
                                    objFinished = New Divers.SkyDivers
                                End If
                                objFinished.Add(objDiver)
                            End If
                        End If
                    Else
                        AdvanceDiver(objDiver, blnActive)
                    End If
                End If
            Next

            ' Detaches and disposes every diver collected during the loop; Nothing means none
            ' landed on this tick.
            ClearFinishedObjects(objFinished)

            ' After the last level ends, the game waits for the remaining divers to land and only
            ' then calls StopGame.
            If mblnStopGame Then
                If mobjDivers.Count = 0 Then
                    StopGame()
                    rtfCurrentWord.Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            objFinished = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Moves one diver one pixel down and sways it sideways. For the active diver it also redraws
    ''' the word with the typed prefix in lime and the rest in yellow. It then shows whichever of
    ''' the two picture boxes matches the diver's state.
    ''' </summary>
    Private Sub AdvanceDiver(ByRef objSkyDiver As Divers.SkyDiver, ByVal blnActiveObject As Boolean)
        Dim tmpGraphics As HS.Utilities.Graphics

        Try
            ' Setting Text resets the rich-text colouring, so the colours are applied again on
            ' every tick.
            If blnActiveObject Then
                mstrCurrentWord = objSkyDiver.Word
                rtfCurrentWord.Text = mstrCurrentWord

                ' Nothing typed yet, so the whole word is yellow.
                If mstrEnteredWord = "" Then
                    rtfCurrentWord.Select(0, rtfCurrentWord.Text.Length)
                    rtfCurrentWord.SelectionColor = Color.Yellow
                    rtfCurrentWord.SelectionAlignment = HorizontalAlignment.Center
                    rtfCurrentWord.Select(0, 0)
                End If

                ' Example: word "CAT" with "CA" typed colours the first two characters lime and
                ' colours from index 2 onward yellow.
                If Not IsNothing(mstrEnteredWord) Then
                    If mstrEnteredWord <> "" Then
                        rtfCurrentWord.Select(0, mstrEnteredWord.Length)
                        rtfCurrentWord.SelectionColor = Color.Lime
                        rtfCurrentWord.SelectionAlignment = HorizontalAlignment.Center
                        rtfCurrentWord.Select(0, 0)
                        rtfCurrentWord.Select(mstrEnteredWord.Length, rtfCurrentWord.Text.Length)
                        rtfCurrentWord.SelectionColor = Color.Yellow
                        rtfCurrentWord.SelectionAlignment = HorizontalAlignment.Center
                        rtfCurrentWord.Select(0, 0)
                    End If
                End If
            End If

            ' Sway cycle. With NegativeDiverXPosition True the diver moves left one pixel per
            ' call, and when its counter reaches 70 it moves left once more and turns right.
            ' Moving right, it turns left when the counter reaches 25. A cycle is about 25 pixels
            ' right and 70 left, so divers drift left as they fall.
            If objSkyDiver.NegativeDiverXPosition Then
                If objSkyDiver.DiverXPositionCount = 70 Then
                    If objSkyDiver.NegativeDiverXPosition Then
                        objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition - 1
                        objSkyDiver.NegativeDiverXPosition = False
                    Else
                        If objSkyDiver.Diver_XPosition + 1 <= X_Start - 120 Then
                            objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition + 1
                        End If
                        objSkyDiver.NegativeDiverXPosition = True
                    End If
                    objSkyDiver.DiverXPositionCount = 0
                Else
                    If objSkyDiver.NegativeDiverXPosition Then
                        objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition - 1
                    Else
                        objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition + 1
                    End If
                End If
            Else
                ' The X_Start - 120 bound is checked only on the single step where the direction
                ' flips, not on ordinary rightward steps.
                If objSkyDiver.DiverXPositionCount = 25 Then
                    If objSkyDiver.NegativeDiverXPosition Then
                        objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition - 1
                        objSkyDiver.NegativeDiverXPosition = False
                    Else
                        If objSkyDiver.Diver_XPosition + 1 <= X_Start - 120 Then
                            objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition + 1
                        End If
                        objSkyDiver.NegativeDiverXPosition = True
                    End If
                    objSkyDiver.DiverXPositionCount = 0
                Else
                    If objSkyDiver.NegativeDiverXPosition Then
                        objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition - 1
                    Else
                        objSkyDiver.Diver_XPosition = objSkyDiver.Diver_XPosition + 1
                    End If
                End If
            End If

            ' Drives the sway cycle above. The fall rate is one pixel per call, so its speed comes
            ' from tmrFly.Interval.
            objSkyDiver.DiverXPositionCount = objSkyDiver.DiverXPositionCount + 1
            objSkyDiver.Diver_YPosition = objSkyDiver.Diver_YPosition + 1

            tmpGraphics = New HS.Utilities.Graphics

            ' Only one of the diver's two picture boxes is visible at a time. BringToFront keeps
            ' it above the other controls inside picSky. A newly spawned diver first becomes
            ' visible here.
            If objSkyDiver.Correct Then
                objSkyDiver.Diver_PictureBox.Visible = False
                objSkyDiver.DiverParachute_PictureBox.Visible = True
                objSkyDiver.DiverParachute_PictureBox.Left = objSkyDiver.Diver_XPosition
                objSkyDiver.DiverParachute_PictureBox.Top = objSkyDiver.Diver_YPosition
                objSkyDiver.DiverParachute_PictureBox.BringToFront()
            Else
                objSkyDiver.DiverParachute_PictureBox.Visible = False
                objSkyDiver.Diver_PictureBox.Visible = True
                objSkyDiver.Diver_PictureBox.Left = objSkyDiver.Diver_XPosition
                objSkyDiver.Diver_PictureBox.Top = objSkyDiver.Diver_YPosition
                objSkyDiver.Diver_PictureBox.BringToFront()
            End If

        Catch ex As Exception
            ' Passes the error up to tmrFly_Tick, which shows it in a message box.
            Throw ex
        Finally
            tmpGraphics = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Takes each diver out of mobjDivers, removes both of its picture boxes from picSky and disposes
    ''' them with their regions.
    ''' Nothing means no diver finished.
    ''' </summary>
    Private Sub ClearFinishedObjects(ByVal objDiversToRemove As Divers.SkyDivers)
        Try
            If Not IsNothing(objDiversToRemove) Then
                ' Delete objects
                For Each objSkyDiver As Divers.SkyDiver In objDiversToRemove
                    ' Removes the diver from the live list before its controls are detached from
                    ' picSky and disposed.
                    mobjDivers.Remove(objSkyDiver)
                    picSky.Controls.Remove(objSkyDiver.Diver_PictureBox)
                    picSky.Controls.Remove(objSkyDiver.DiverParachute_PictureBox)
                    ' The Region assigned in SpawnNewDiver is disposed before its control. The
                    ' shared bitmaps in mobjDiver and mobjDiverParachute are left alone, so the
                    ' remaining divers keep their images.
                    objSkyDiver.Diver_PictureBox.Region.Dispose()
                    objSkyDiver.Diver_PictureBox.Dispose()
                    objSkyDiver.DiverParachute_PictureBox.Region.Dispose()
                    objSkyDiver.DiverParachute_PictureBox.Dispose()
                Next
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Function IsDiverActive(ByVal CreationTime As DateTime) As Boolean
        ' Go through each diver to determine if any are not at or past the time position 
        ' and if not, return false
        Try
            ' The comparison is strict, so a diver never blocks itself. Example: unfinished divers
            ' created at t and t + 2 s make the first active and the second inactive; if both have
            ' the same CreationDate, both are active.
            IsDiverActive = True
            For Each objDiver As Divers.SkyDiver In mobjDivers
                If objDiver.DiverFinished = False Then
                    If objDiver.CreationDate < CreationTime Then
                        IsDiverActive = False
                        Exit For
                    End If
                End If
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Pins the form to the top-left corner and prepares the diver bitmaps. It also fixes the spawn
    ''' column, loads the word dictionary and shows any saved top scores.
    ''' </summary>
    Private Sub frmGame_SkyDivers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0

            ' Only the background's size is used afterwards.
            mobjSkyBitmap = CType(picSky.BackgroundImage, Drawing.Bitmap)

            ' New Bitmap makes copies, so MakeTransparent below changes the copies and not the
            ' designer images.
            mobjDiver = New Bitmap(picDiver.Image)
            mobjDiverParachute = New Bitmap(picDiverParachute.Image)

            ' The colour at pixel (1, 1) is taken as each image's background and made transparent.
            Dim objColor As Color = mobjDiver.GetPixel(1, 1)
            mobjDiver.MakeTransparent(objColor)
            objColor = mobjDiverParachute.GetPixel(1, 1)
            mobjDiverParachute.MakeTransparent(objColor)

            picCorrect.Visible = False
            picIncorrect.Visible = False

            picLevel1_Pending.BringToFront()
            picLevel2_Pending.BringToFront()
            picLevel3_Pending.BringToFront()
            picLevel4_Pending.BringToFront()

            ' Divers spawn between X_Start - 200 and X_Start minus the diver width. Example: a sky
            ' 600 wide gives X_Start 550, so a 40-wide diver spawns between 350 and 510.
            X_Start = picSky.Size.Width - 50
            Y_Start = 0
            X = X_Start
            Y = Y_Start

            ' If the file is missing, mobjWords stays Nothing. GenerateWord's Select then fails,
            ' and SpawnNewDiver reports that in a message box.
            If File.Exists(Application.StartupPath & "\Configuration\WordDictionary.xml") Then
                If IsNothing(mobjWords) Then
                    mobjWords = New WordDictionary
                End If
                mobjWords.ReadXml(Application.StartupPath & "\Configuration\WordDictionary.xml")
            End If

            DisplayTopScores()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Draws the failure line and its caption onto picSky's surface. They are not kept, so
    ''' tmrFly_Tick redraws them on every tick and picSky.Refresh in StopGame clears them.
    ''' </summary>
    Private Sub Draw_PointOfNoReturn_Line()
        Try
            Dim objGraphics As Drawing.Graphics = picSky.CreateGraphics
            ' y = background height - (110 + diver height), drawn from x 10 to 10 pixels short of
            ' the right edge. The caption's top is placed on the same y.
            objGraphics.DrawLine(Pens.DarkBlue, 10, mobjSkyBitmap.Height - (110 + picDiver.Height), mobjSkyBitmap.Width - 10, mobjSkyBitmap.Height - (110 + picDiver.Height))

            Dim objFont As New Font("Arial", 10, FontStyle.Italic)
            Dim objBrush As New SolidBrush(Color.Black)

            'Draw the text
            objGraphics.DrawString("Point of No Return", objFont, objBrush, 202, mobjSkyBitmap.Height - (110 + picDiver.Height))
            ' The brush, font and Graphics are created on every tick and are disposed here each
            ' time.
            objBrush.Dispose()
            objFont.Dispose()
            objGraphics.Dispose()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds one diver at the top of the sky with a random X and a word for the current level. It
    ''' gives the diver a hidden falling picture box and a hidden parachute picture box, then
    ''' appends it to mobjDivers. A stopped game spawns nothing.
    ''' </summary>
    Private Sub SpawnNewDiver()
        Dim intXPosition As Integer
        Dim objDiver As Divers.SkyDiver

        Try
            If mblnStopGame = False Then
                objDiver = New Divers.SkyDiver

                objDiver.Diver_YPosition = Y_Start

                Randomize()
                ' Int(n * Rnd()) + low gives a whole number from low to low + n - 1. Example:
                ' X_Start 550 and diver width 40 give low 350 and n 161, so X runs from 350 to
                ' 510.
                intXPosition = CInt(X_Start - 200 + Int((X_Start - picDiver.Width - (X_Start - 200) + 1) * Rnd()))

                Do While intXPosition > mintLastSpawnXPosition + 200 And intXPosition < mintLastSpawnXPosition + 200
                    Randomize()
                    intXPosition = CInt(X_Start - 200 + Int((X_Start - picDiver.Width - (X_Start - 200) + 1) * Rnd()))
                Loop

                objDiver.Diver_XPosition = intXPosition
                objDiver.Diver_YPosition = Y_Start
                objDiver.Word = GenerateWord()

                ' Each diver owns two picture boxes that share picSky's coordinates. Top is set
                ' later, when AdvanceDiver first shows one of them.
                objDiver.Diver_PictureBox = New Windows.Forms.PictureBox
                objDiver.Diver_PictureBox.Width = mobjDiver.Width
                objDiver.Diver_PictureBox.Height = mobjDiver.Height

                objDiver.Diver_PictureBox.Image = mobjDiver
                objDiver.Diver_PictureBox.Left = intXPosition
                ' A control's Region limits the area it draws. Here the Region comes from
                ' Common.GetRegion, given the bitmap and its top-left pixel colour.
                objDiver.Diver_PictureBox.Region = Common.GetRegion(mobjDiver, mobjDiver.GetPixel(0, 0))
                objDiver.Diver_PictureBox.Visible = False
                picSky.Controls.Add(objDiver.Diver_PictureBox)

                objDiver.DiverParachute_PictureBox = New Windows.Forms.PictureBox
                objDiver.DiverParachute_PictureBox.Width = mobjDiverParachute.Width
                objDiver.DiverParachute_PictureBox.Height = mobjDiverParachute.Height

                objDiver.DiverParachute_PictureBox.Image = mobjDiverParachute
                objDiver.DiverParachute_PictureBox.Left = intXPosition
                objDiver.DiverParachute_PictureBox.Region = Common.GetRegion(mobjDiverParachute, mobjDiverParachute.GetPixel(0, 0))
                objDiver.DiverParachute_PictureBox.Visible = False
                picSky.Controls.Add(objDiver.DiverParachute_PictureBox)

                ' Spawn time decides which diver is active, through IsDiverActive.
                objDiver.CreationDate = Now()

                ' Remembered for the comparison on the next spawn.
                mintLastSpawnXPosition = objDiver.Diver_XPosition

                mobjDivers.Add(objDiver)

                ' A dive counts as attempted when it spawns, not when it is scored.
                mintTotalDives += 1
                lblTotalDives.Text = "Attempted Dives: " & mintTotalDives.ToString
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            objDiver = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Runs at the interval SetLevelStars chose. The end of a countdown starts it, and the end of a
    ''' level or StopGame stops it.
    ''' </summary>
    Private Sub tmrSpawnDiver_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrSpawnDiver.Tick
        Try
            If mblnStopGame = False Then
                SpawnNewDiver()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Resets all scores and flags, then starts tmrFly and the level 1 countdown. ElapsedTime and
    ''' tmrSpawnDiver are not started here; tmrBetweenLevels starts them when its countdown ends.
    ''' </summary>
    Private Sub StartGame()
        Try
            mintLevel = 1
            lblLevelBlink.Text = "Level One"

            ' The first level also opens with the four-tick countdown.
            mblnBetweenLevels = True
            tmrBetweenLevels.Start()

            picLevel1_Current.BringToFront()
            picLevel2_Pending.BringToFront()
            picLevel3_Pending.BringToFront()
            picLevel4_Pending.BringToFront()

            lblFailedDives.Text = 0
            lblSuccessfulDives.Text = 0
            lblTotalDives.Text = "Attempted Dives: 0"
            picCorrect.Visible = True
            picIncorrect.Visible = True

            mintTotalDives = 0
            mintSuccessfulDives = 0
            mintFailedDives = 0
            mlngElapsedTime = 0

            mLevel1_Right = 0
            mLevel2_Right = 0
            mLevel3_Right = 0
            mLevel4_Right = 0
            mLevel1_Wrong = 0
            mLevel2_Wrong = 0
            mLevel3_Wrong = 0
            mLevel4_Wrong = 0

            mblnLevel1Finished = False
            mblnLevel2Finished = False
            mblnLevel3Finished = False
            mblnLevel4Finished = False

            ' Cleared before tmrFly starts, because a set flag would make the fly tick stop the
            ' game once the sky is empty.
            mblnStopGame = False
            cmdStop.Enabled = True
            cmdStartGame.Enabled = False
            ' Timer ticks run on the form's message loop, so tmrFly's first tick comes after this
            ' method returns, when mobjDivers has been replaced.
            tmrFly.Start()

            mobjDivers = New Divers.SkyDivers

            ' Focus must be in txtEntry for typing to count; txtEntry losing focus pauses the
            ' game.
            txtEntry.Focus()

            ' All False selects level 1: tmrFly every 4 ms and a spawn every 1700 ms.
            SetLevelStars(False, False, False, False)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub cmdStartGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStartGame.Click
        Try
            StartGame()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the game at once, even in the middle of a level, and saves the result through StopGame.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Try
            StopGame()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stops all five timers and removes every remaining diver. It then records the final result,
    ''' re-enables Go and refreshes the top scores. The tmrFly tick, the Stop button and a No to the
    ''' pause prompt can each reach it.
    ''' </summary>
    Private Sub StopGame()
        Try
            Dim objDiver As Divers.SkyDiver
            Dim objSkyDivers As Divers.SkyDivers

            ' Every timer stops first, so no tick can touch the divers while they are being
            ' removed.
            ElapsedTime.Stop()
            tmrSpawnDiver.Stop()
            tmrFly.Stop()
            tmrBetweenLevels.Stop()
            tmrBlinkLevel.Stop()
            If Not IsNothing(mobjDivers) Then
                If mobjDivers.Count > 0 Then
                    ' The divers are copied into a separate collection, because
                    ' ClearFinishedObjects removes each one from mobjDivers.
                    If IsNothing(objSkyDivers) Then
                        objSkyDivers = New Divers.SkyDivers
                    End If

                    For Each objDiver In mobjDivers
                        objDiver.Diver_PictureBox.Visible = False
                        objDiver.DiverParachute_PictureBox.Visible = False
                        objSkyDivers.Add(objDiver)
                    Next

                    ClearFinishedObjects(objSkyDivers)

                    rtfCurrentWord.Text = ""
                End If
            End If

            ' All four stars appear only when level 4 was completed, not when the player stopped
            ' early.
            If mblnLevel4Finished = True Then
                SetLevelStars(True, True, True, True)
            End If

            ' Set before the closing MsgBox, which can take focus from txtEntry;
            ' txtEntry_LostFocus then skips its pause prompt.
            mblnStopGame = True

            lblLevelBlink.SendToBack()

            ' Recomputes the total labels from the per-level counters just before they are read.
            SetResultLabels()

            ' Totals are read from the labels, refreshed above from the counters so that divers
            ' landing after level 4 ended count. MdiParent must be frmMain, so this form has to be
            ' opened as its MDI child.
            WriteResults(CInt(lblTotalRight.Text), CInt(lblTotalWrong.Text), CInt(lblTotalPercent.Text), CType(MdiParent, frmMain).UserName)

            ' Only the three dive counters reset here; the per-level counts and labels keep
            ' showing the finished game until StartGame.
            mintTotalDives = 0
            mintSuccessfulDives = 0
            mintFailedDives = 0
            cmdStop.Enabled = False
            cmdStartGame.Enabled = True

            ' Repainting picSky erases the line and caption drawn through CreateGraphics.
            picSky.Refresh()

            DisplayTopScores()

            MsgBox("Congratulations!  Your Finished." & vbCrLf & vbCrLf & "Compare your score with the top scores list." & vbCrLf & vbCrLf & "Press Go to play again!")

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Shows the three best saved results, ranked by percentage and then by number of words. With
    ''' fewer than three rows, the remaining labels keep their earlier text. Without the results
    ''' file, the list is replaced by the no-scores label.
    ''' </summary>
    Private Sub DisplayTopScores()
        Dim i As Integer
        Dim objSkyDiverResults As SkyDiverResults
        Dim objRow As SkyDiverResultsRow
        Dim drScores As DataRow()

        Try
            objSkyDiverResults = New SkyDiverResults

            If File.Exists(Application.StartupPath & "\Results\SkyDiver.xml") Then
                objSkyDiverResults.ReadXml(Application.StartupPath & "\Results\SkyDiver.xml")
                ToggleTopScoreControls(True)

                ' An empty filter selects every row, and the second argument sets the sort order.
                ' Example: two rows at 80 percent with 30 and 25 words rank the 30-word row first.
                drScores = objSkyDiverResults.SkyDiverResults.Select("", "TotalPercent DESC, TotalWords DESC")
                For Each objRow In drScores
                    ' i starts at 0, so rows 0, 1 and 2 fill the three label pairs and the loop
                    ' then exits.
                    If i >= 3 Then
                        Exit For
                    Else
                        Select Case i
                            Case 0
                                lblTopScore1_Profile.Text = objRow.ProfileName
                                lblTopScore1_Percent.Text = CStr(objRow.TotalPercent)
                            Case 1
                                lblTopScore2_Profile.Text = objRow.ProfileName
                                lblTopScore2_Percent.Text = CStr(objRow.TotalPercent)
                            Case 2
                                lblTopScore3_Profile.Text = objRow.ProfileName
                                lblTopScore3_Percent.Text = CStr(objRow.TotalPercent)
                        End Select
                    End If
                    i += 1
                Next
            Else
                ToggleTopScoreControls(False)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Shows the top-score labels and divider images and hides the no-scores label, or the reverse.
    ''' </summary>
    Private Sub ToggleTopScoreControls(ByVal blnVisible As Boolean)
        Try
            If blnVisible = True Then
                lblTopScores_NoScores.Visible = False
                lblProfileTitle.Visible = True
                lblPercentTitle.Visible = True
                lblTopScore1_Profile.Visible = True
                lblTopScore2_Profile.Visible = True
                lblTopScore3_Profile.Visible = True
                lblTopScore1_Percent.Visible = True
                lblTopScore2_Percent.Visible = True
                lblTopScore3_Percent.Visible = True
                picTopScoreVert.Visible = True
                picTopScoreHoriz1.Visible = True
                picTopScoreHoriz2.Visible = True
                picTopScoreHoriz3.Visible = True
            Else
                lblTopScores_NoScores.Visible = True
                lblProfileTitle.Visible = False
                lblPercentTitle.Visible = False
                lblTopScore1_Profile.Visible = False
                lblTopScore2_Profile.Visible = False
                lblTopScore3_Profile.Visible = False
                lblTopScore1_Percent.Visible = False
                lblTopScore2_Percent.Visible = False
                lblTopScore3_Percent.Visible = False
                picTopScoreVert.Visible = False
                picTopScoreHoriz1.Visible = False
                picTopScoreHoriz2.Visible = False
                picTopScoreHoriz3.Visible = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Appends one row for this game to Results\SkyDiver.xml, first loading any rows already in the
    ''' file.
    ''' </summary>
    Private Sub WriteResults(ByVal TotalRight As Integer, ByVal TotalWrong As Integer, ByVal TotalPercent As Integer, ByVal ProfileName As String)
        Try
            ' Only games with more than 20 scored words are saved. Example: 15 right and 6 wrong
            ' make 21, which is saved; 15 and 5 make 20, which is not.
            If TotalRight + TotalWrong > 20 Then
                Dim objSkyDiverResults As SkyDiverResults
                Dim objRow As SkyDiverResultsRow

                objSkyDiverResults = New SkyDiverResults

                If File.Exists(Application.StartupPath & "\Results\SkyDiver.xml") Then
                    objSkyDiverResults.ReadXml(Application.StartupPath & "\Results\SkyDiver.xml")
                End If

                ' TotalWords is derived here as right plus wrong; the ranking in DisplayTopScores
                ' uses it as the tie-breaker.
                objRow = objSkyDiverResults.SkyDiverResults.NewSkyDiverResultsRow
                objRow.TotalRight = TotalRight
                objRow.TotalWrong = TotalWrong
                objRow.TotalWords = TotalRight + TotalWrong
                objRow.TotalPercent = TotalPercent
                objRow.ProfileName = ProfileName

                objSkyDiverResults.SkyDiverResults.AddSkyDiverResultsRow(objRow)

                ' WriteXml rewrites the whole file, including the rows loaded above.
                objSkyDiverResults.WriteXml(Application.StartupPath & "\Results\SkyDiver.xml")

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Stops the spawn, fly and level clocks, releases the word dictionary and disposes the form.
    ''' </summary>
    Private Sub frmGame_SkyDivers_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            tmrSpawnDiver.Stop()
            tmrFly.Stop()
            ElapsedTime.Stop()
            ' Dispose is called only when the dictionary was loaded.
            If Not IsNothing(mobjWords) Then
                mobjWords.Dispose()
            End If
            mobjWords = Nothing

            RemoveForm(Me)
            Me.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Counts level time while a game runs. On the 50th tick of a level it closes that level:
    ''' spawning and the clock stop, and either the countdown for the next level starts or, after
    ''' level 4, the game is flagged to end.
    ''' </summary>
    Private Sub ElapsedTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ElapsedTime.Tick
        Try
            If mblnStopGame Then
                ' Do nothing
            Else
                ' Reset to 0 when each countdown ends, so every level gets 50 ticks.
                mlngElapsedTime += 1

                'Change level
                If mlngElapsedTime = 50 Then
                    ' mintLevel moves to the next level at once. The new speeds are applied only
                    ' when the countdown ends, through SetLevelStars.
                    If mintLevel = 1 Then
                        mblnLevel1Finished = True
                        mintLevel = 2
                    ElseIf mintLevel = 2 Then
                        mblnLevel2Finished = True
                        mintLevel = 3
                    ElseIf mintLevel = 3 Then
                        mblnLevel3Finished = True
                        mintLevel = 4
                    ElseIf mintLevel = 4 Then
                        mblnLevel4Finished = True
                        SetLevelStars(True, True, True, True)
                    End If

                    ' tmrFly is left running, so divers already in the air keep falling and are
                    ' scored.
                    ElapsedTime.Stop()
                    tmrSpawnDiver.Stop()

                    ' After level 4 no countdown starts. tmrFly_Tick calls StopGame once the last
                    ' diver has landed.
                    If mblnLevel4Finished = True Then
                        mblnStopGame = True
                    Else
                        mblnBetweenLevels = True
                        tmrBetweenLevels.Start()
                        Select Case mintLevel
                            Case 1
                                lblLevelBlink.Text = "Level One"
                            Case 2
                                lblLevelBlink.Text = "Level Two"
                            Case 3
                                lblLevelBlink.Text = "Level Three"
                            Case 4
                                lblLevelBlink.Text = "Level Four"
                        End Select
                    End If
                End If
            End If
            ' Runs on every tick, even after the game is flagged to stop, so the labels follow
            ' divers that land later.
            SetResultLabels()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the eight per-level counters into their labels and computes per-level and overall
    ''' right percentages. A level with no scored words shows 0.
    ''' </summary>
    Private Sub SetResultLabels()
        Dim intTotalRight As Integer
        Dim intTotalWrong As Integer

        Try
            lblLevel1Right.Text = mLevel1_Right
            lblLevel2Right.Text = mLevel2_Right
            lblLevel3Right.Text = mLevel3_Right
            lblLevel4Right.Text = mLevel4_Right

            lblLevel1Wrong.Text = mLevel1_Wrong
            lblLevel2Wrong.Text = mLevel2_Wrong
            lblLevel3Wrong.Text = mLevel3_Wrong
            lblLevel4Wrong.Text = mLevel4_Wrong

            ' The totals add all four levels. StopGame reads them back from these labels.
            intTotalRight = mLevel1_Right + mLevel2_Right + mLevel3_Right + mLevel4_Right
            lblTotalRight.Text = intTotalRight

            intTotalWrong = mLevel1_Wrong + mLevel2_Wrong + mLevel3_Wrong + mLevel4_Wrong
            lblTotalWrong.Text = intTotalWrong

            ' CInt rounds to the nearest whole number, with halves going to the even one. Example:
            ' 2 right and 1 wrong give 66.67, shown as 67; 1 right and 7 wrong give 12.5, shown as
            ' 12.
            If intTotalRight + intTotalWrong > 0 Then
                lblTotalPercent.Text = CInt((intTotalRight / (intTotalRight + intTotalWrong)) * 100).ToString
            Else
                lblTotalPercent.Text = 0
            End If

            If (mLevel1_Right + mLevel1_Wrong) > 0 Then
                lblLevel1Percent.Text = CInt((mLevel1_Right / (mLevel1_Right + mLevel1_Wrong)) * 100).ToString
            Else
                lblLevel1Percent.Text = 0
            End If
            If (mLevel2_Right + mLevel2_Wrong) > 0 Then
                lblLevel2Percent.Text = CInt((mLevel2_Right / (mLevel2_Right + mLevel2_Wrong)) * 100).ToString
            Else
                lblLevel2Percent.Text = 0
            End If
            If (mLevel3_Right + mLevel3_Wrong) > 0 Then
                lblLevel3Percent.Text = CInt((mLevel3_Right / (mLevel3_Right + mLevel3_Wrong)) * 100).ToString
            Else
                lblLevel3Percent.Text = 0
            End If
            If (mLevel4_Right + mLevel4_Wrong) > 0 Then
                lblLevel4Percent.Text = CInt((mLevel4_Right / (mLevel4_Right + mLevel4_Wrong)) * 100).ToString
            Else
                lblLevel4Percent.Text = 0
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The first False flag picks the level and its speeds. Level 1 moves every 4 ms with a spawn
    ''' every 1700 ms, level 2 every 2 ms with 1750 ms, and levels 3 and 4 every 1 ms with 1750 and
    ''' 1800 ms. All True marks level 4 finished. The mblnLevelNFinished fields are neither read nor
    ''' set here.
    ''' </summary>
    Private Sub SetLevelStars(ByVal blnLevel1Finished As Boolean, ByVal blnLevel2Finished As Boolean, ByVal blnLevel3Finished As Boolean, ByVal blnLevel4Finished As Boolean)
        ' Sets Stars for each Level
        If blnLevel1Finished = False Then
            mintLevel = 1
            ' tmrFly moves each diver one pixel per tick, so a smaller interval means a faster
            ' fall.
            tmrFly.Interval = 4
            tmrSpawnDiver.Interval = 1700
            picLevel1_Current.BringToFront()
        ElseIf blnLevel2Finished = False Then
            mintLevel = 2
            tmrFly.Interval = 2
            tmrSpawnDiver.Interval = 1750
            picLevel2_Current.BringToFront()
            ' The previous level's finished image is brought in front of its current image.
            picLevel1_Finished.BringToFront()
        ElseIf blnLevel3Finished = False Then
            mintLevel = 3
            tmrFly.Interval = 1
            tmrSpawnDiver.Interval = 1750
            picLevel3_Current.BringToFront()
            picLevel2_Finished.BringToFront()
        ElseIf blnLevel4Finished = False Then
            mintLevel = 4
            tmrFly.Interval = 1
            tmrSpawnDiver.Interval = 1800
            picLevel4_Current.BringToFront()
            picLevel3_Finished.BringToFront()
        Else
            ' Only the finished image for level 4 changes; intervals and mintLevel are left as
            ' they were.
            picLevel4_Finished.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Extends mstrEnteredWord by one upper-case letter when the released key matches the next
    ''' letter of the active word, ignoring case. Wrong keys are dropped, so the entered text is
    ''' always a prefix of the word. What txtEntry itself shows plays no part in the match.
    ''' </summary>
    Private Sub txtEntry_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEntry.KeyUp
        Try
            Dim strCurrentCharacter As String
            Dim intLenOfCurrent As Integer

            ' TranslateKeyToCharacter turns the key code into the character that is compared.
            strCurrentCharacter = TranslateKeyToCharacter(e.KeyValue, True)

            If IsNothing(mstrEnteredWord) Then
                mstrEnteredWord = ""
                txtEntry.Text = ""
            End If

            ' The typed length is the index of the next expected letter. Example: with word "DOG"
            ' and "D" typed, Mid(word, 2, 1) is "O", so an o key makes "DO".
            intLenOfCurrent = Len(mstrEnteredWord)

            If intLenOfCurrent > 0 Then
                If strCurrentCharacter.ToUpper = Mid(mstrCurrentWord, intLenOfCurrent + 1, 1).ToUpper Then
                    mstrEnteredWord = mstrEnteredWord & strCurrentCharacter.ToUpper
                End If
            Else
                If strCurrentCharacter.ToUpper = Mid(mstrCurrentWord, 1, 1).ToUpper Then
                    mstrEnteredWord = mstrEnteredWord & strCurrentCharacter.ToUpper
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Losing focus pauses every timer. The mblnStopGame check keeps this silent once a game has
    ''' ended. Yes restarts tmrBetweenLevels if a level change was under way, and otherwise spawning
    ''' and the level clock.
    ''' </summary>
    Private Sub txtEntry_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEntry.LostFocus
        Try
            Dim intResult As Integer

            ' Every timer stops before the prompt, so nothing moves while the box is open.
            ElapsedTime.Stop()
            tmrSpawnDiver.Stop()
            tmrFly.Stop()
            tmrBetweenLevels.Stop()
            tmrBlinkLevel.Stop()

            If mblnStopGame = False Then
                ' Yes always restarts tmrFly. The other timers restart according to whether a
                ' countdown was running.
                intResult = CInt(MsgBox("The game has been paused." & vbCrLf & vbCrLf & "Would you like to continue?", MsgBoxStyle.YesNo, "Paused"))
                If intResult = CInt(MsgBoxResult.Yes) Then
                    tmrFly.Start()
                    If mblnBetweenLevels = True Then
                        tmrBetweenLevels.Start()
                    Else
                        ElapsedTime.Start()
                        tmrSpawnDiver.Start()
                    End If
                Else
                    ' No ends the game at once, and StopGame saves the result as the Stop button
                    ' does.
                    mblnStopGame = True

                    StopGame()
                    cmdStartGame.Focus()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each one-second tick waits until the sky is empty, then counts four ticks of blinking title.
    ''' A level therefore starts about four seconds after the last diver lands. mblnBetweenLevels is
    ''' set when the countdown starts and on every tick, so a pause can restart this timer.
    ''' </summary>
    Private Sub tmrBetweenLevels_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrBetweenLevels.Tick
        Try
            ' Runs from StartGame and from each level end until the countdown completes.
            mblnBetweenLevels = True

            If mblnStopGame Then
                ' Do nothing
            Else
                ' While the sky still holds divers, the count does not advance. When mobjDivers is
                ' Nothing, the countdown runs the same way but leaves the level speeds unchanged.
                If Not IsNothing(mobjDivers) Then
                    If mobjDivers.Count = 0 Then
                        tmrBlinkLevel.Start()
                        mintBetweenLevelCount += 1
                        lblLevelBlink.BringToFront()

                        ' The levels before mintLevel are passed as True, so the first False falls
                        ' on mintLevel. Example: mintLevel 3 gives (True, True, False, False),
                        ' which sets tmrFly to 1 ms and spawns to 1750 ms.
                        If mintBetweenLevelCount = 4 Then
                            Select Case mintLevel
                                Case 1
                                    SetLevelStars(False, False, False, False)
                                Case 2
                                    SetLevelStars(True, False, False, False)
                                Case 3
                                    SetLevelStars(True, True, False, False)
                                Case 4
                                    SetLevelStars(True, True, True, False)
                            End Select
                            ' Clears leftover input and the shown word, and restarts the level
                            ' clock, before spawning resumes.
                            txtEntry.Text = ""
                            mstrEnteredWord = ""
                            rtfCurrentWord.Text = ""
                            mlngElapsedTime = 0
                            mintBetweenLevelCount = 0
                            mblnBetweenLevels = False
                            tmrSpawnDiver.Start()
                            ElapsedTime.Start()
                            tmrBetweenLevels.Stop()

                            tmrBlinkLevel.Stop()
                            lblLevelBlink.SendToBack()
                            rtfCurrentWord.BringToFront()
                        End If
                    Else
                        lblLevelBlink.SendToBack()
                        rtfCurrentWord.BringToFront()
                    End If
                Else
                    tmrBlinkLevel.Start()
                    mintBetweenLevelCount += 1
                    lblLevelBlink.BringToFront()

                    If mintBetweenLevelCount = 4 Then
                        txtEntry.Text = ""
                        mstrEnteredWord = ""
                        rtfCurrentWord.Text = ""
                        mlngElapsedTime = 0
                        mintBetweenLevelCount = 0
                        mblnBetweenLevels = False
                        tmrSpawnDiver.Start()
                        ElapsedTime.Start()
                        tmrBetweenLevels.Stop()

                        tmrBlinkLevel.Stop()
                        lblLevelBlink.SendToBack()
                        rtfCurrentWord.BringToFront()
                    Else
                        ' The word box is sent behind while the level label blinks in front of it.
                        rtfCurrentWord.SendToBack()
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Alternates the level label between maroon and blue on each tick while a countdown shows it.
    ''' </summary>
    Private Sub tmrBlinkLevel_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrBlinkLevel.Tick
        Try
            If mblnStopGame = True Then
                ' Do nothing
            Else
                If mblnBlink = True Then
                    lblLevelBlink.ForeColor = Color.Maroon
                    mblnBlink = False
                Else
                    lblLevelBlink.ForeColor = Color.Blue
                    mblnBlink = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Closing runs the Closing handler, which stops the timers and disposes the form.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks a random word whose length is the current level plus one. It avoids repeating the
    ''' previous index when more than one word qualifies. If no word of that length exists it stops
    ''' the game and returns Nothing.
    ''' </summary>
    Private Function GenerateWord() As String
        Dim intRandom As Integer
        Dim intLen As Integer

        Try
            If mblnStopGame = True Then
                ' Do nothing
            Else
                ' Level 1 to 4 maps to a word length of 2 to 5.
                Select Case mintLevel
                    Case 1
                        intLen = 2
                    Case 2
                        intLen = 3
                    Case 3
                        intLen = 4
                    Case 4
                        intLen = 5
                End Select

                'Use the word dictionary to get words based on the level
                Dim drWords As DataRow() = mobjWords.Words.Select("Length=" & CStr(intLen))

                ' An empty selection means no word of this length, which ends the game through
                ' StopGame.
                If drWords.Length > 0 Then
                    'Get a random word within the array of words returned

                    Randomize()

                    ' Int(count * Rnd()) runs from 0 to count - 1. Example: 5 matching rows give
                    ' an index from 0 to 4.
                    intRandom = CInt(0 + Int((drWords.Length - 1 - 0 + 1) * Rnd()))  ' From 0 to drWords.Length - 1

                    ' The index is drawn again while it equals the previous one. With a single
                    ' matching row it can only be 0, so the loop is skipped.
                    Do While intRandom = mintLastWordPosition And drWords.Length > 1
                        Randomize()
                        intRandom = CInt(0 + Int((drWords.Length - 1 - 0 + 1) * Rnd())) ' From 0 to drWords.Length - 1
                    Loop

                    If intRandom >= 0 Then
                        GenerateWord = CType(drWords(intRandom), WordsRow).Word
                    End If

                    ' The index is shared across all word lengths, so after a level change the
                    ' first pick only avoids the previous level's index.
                    mintLastWordPosition = intRandom
                Else
                    StopGame()
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class

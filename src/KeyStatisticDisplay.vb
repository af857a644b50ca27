' Shows typing accuracy for each key on a keyboard laid out as labels. When the pointer moves over
' a key label, its MouseMove handler reads that key's correct and total counts from the
' CharacterPercentages object in mobjCharPercentages. It builds a line such as "Key A   45/50 -
' 90.00%" with GetPercentage, turns the label red and writes the line to lblPercentDisplay. The
' matching MouseLeave handler blanks lblPercentDisplay and turns the label black again. Counts
' must be supplied through Character_Percentages first; while it is Nothing, or a key's count is
' zero, hovering changes nothing, and any exception raised while building the text is shown in a
' message box.
#Region "Imports"
Imports System.ComponentModel
Imports System.Resources
#End Region

Partial Public Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Container that Dispose releases when it is not Nothing; no code in this class adds anything
    ''' to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Statistics source for every key handler, read fresh at each mouse move. It stays Nothing
    ''' until Character_Percentages is assigned, and each MouseMove handler checks for that before
    ''' touching any count.
    ''' </summary>
    Private mobjCharPercentages As CharacterPercentages

    ''' <summary>
    ''' Runs MyBase.New and then InitializeComponent, so the key labels and their Handles wiring
    ''' exist before any mouse event can arrive. mobjCharPercentages is not set here, so hovering
    ''' shows nothing until a caller assigns Character_Percentages.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, so the
        ' component container is released only in that case.
        If disposing Then
            ' Guards against calling Dispose on a container that was never created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base UserControl cleanup runs last, after this class has released its own
        ' components, whichever way Dispose was reached.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to the labels; Panel2, Label64
    ''' and GroupBox3 have no handlers in this class.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblEqual As System.Windows.Forms.Label
    Friend WithEvents lblLeftApostrophe As System.Windows.Forms.Label
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblJ As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents lblBackSlash As System.Windows.Forms.Label
    Friend WithEvents lblRightBracket As System.Windows.Forms.Label
    Friend WithEvents lblTab As System.Windows.Forms.Label
    Friend WithEvents lblLeftBracket As System.Windows.Forms.Label
    Friend WithEvents lblY As System.Windows.Forms.Label
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents lblE As System.Windows.Forms.Label
    Friend WithEvents lblW As System.Windows.Forms.Label
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblO As System.Windows.Forms.Label
    Friend WithEvents lblP As System.Windows.Forms.Label
    ''' <summary>
    ''' lblControl2 and lblControl1 both show the same Control_Count and Control_Correct figures
    ''' when hovered.
    ''' </summary>
    Friend WithEvents lblControl2 As System.Windows.Forms.Label
    Friend WithEvents lblControl1 As System.Windows.Forms.Label
    Friend WithEvents lblSpace As System.Windows.Forms.Label
    ''' <summary>
    ''' lblAlt1 and lblAlt2 share the Alt_Count and Alt_Correct figures.
    ''' </summary>
    Friend WithEvents lblAlt1 As System.Windows.Forms.Label
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents lblAlt2 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblShift2 and lblShift1 both report the single pair of Shift counts; the statistics do not
    ''' tell the two Shift keys apart.
    ''' </summary>
    Friend WithEvents lblShift2 As System.Windows.Forms.Label
    Friend WithEvents lblShift1 As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblComma As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents lblV As System.Windows.Forms.Label
    Friend WithEvents lblZ As System.Windows.Forms.Label
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents lblForwardSlash As System.Windows.Forms.Label
    Friend WithEvents lblEnter As System.Windows.Forms.Label
    Friend WithEvents lblCaps As System.Windows.Forms.Label
    Friend WithEvents lblApostrophe As System.Windows.Forms.Label
    Friend WithEvents lblH As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblF As System.Windows.Forms.Label


#Region " Windows Form Designer generated code "

#End Region


#Region " Member variables "

#End Region

#Region " Public Interfaces "

    ''' <summary>
    ''' Entry point for the statistics. A caller assigns the CharacterPercentages object here before
    ''' the user hovers over keys. Nothing is redrawn on assignment; the new counts appear on the
    ''' next MouseMove over a key.
    ''' </summary>
    Public Property Character_Percentages() As CharacterPercentages
        Get
            ' Returns the object currently held in mobjCharPercentages, which is Nothing if no
            ' value has been assigned yet.
            Return mobjCharPercentages
        End Get
        Set(ByVal objPercentages As CharacterPercentages)
            ' Replaces the held object outright. Assigning Nothing makes every MouseMove handler
            ' skip its work, so hovering no longer highlights keys or writes text.
            Me.mobjCharPercentages = objPercentages
        End Set
    End Property

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Builds the accuracy part of a key's display line. Dividing two Long values with / yields a
    ''' Double, and the "%" in the format string multiplies by 100 before two decimals are shown.
    ''' For example, Correct 7 and Count 8 give 0.875, which formats as "87.50%" and returns "-
    ''' 87.50%"; 1 of 3 gives "- 33.33%", 0 of 5 gives "- 0.00%" and 5 of 5 gives "- 100.00%".
    ''' </summary>
    Private Function GetPercentage(ByVal Correct As Long, ByVal Count As Long) As String

        ' Any failure is handed on to the calling handler instead of being shown here.
        Try

            ' Dividing only when Count is positive keeps a zero count from reaching the division.
            ' The handlers in this class call this function only after their own Count > 0 check,
            ' so they receive the percentage form.
            If Count > 0 Then
                ' The leading "- " separates the percentage from the "correct/count" text that
                ' callers place before it.
                Return "- " & Format(Correct / Count, "##0.00%")
            Else
                ' Text returned for a key with no recorded attempts, in place of a percentage.
                Return "- Not tested."
            End If

        Catch ex As Exception
            ' Passes the exception to the caller, whose Catch block shows it in a message box.
            Throw ex
        End Try

    End Function

#End Region

#Region " Key mouse move event handlers "

    ''' <summary>
    ''' Shows the A key's figures while the pointer is over lblA. MouseMove fires repeatedly while
    ''' the pointer moves, and each call rebuilds the text from the current counts, so changes made
    ''' to the statistics object show up without leaving the label.
    ''' </summary>
    Private Sub lblA_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblA.MouseMove

        Dim strDisplay As String

        Try
            ' AndAlso short-circuits, so A_Count is never read when no statistics object has been
            ' assigned. When the count is zero, the label colour and the display text are left as
            ' they are.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.A_Count > 0 Then
                ' With A_Correct 45 and A_Count 50 this gives "Key A   45/50 - 90.00%". The three
                ' spaces after the key name separate it from the raw counts.
                strDisplay = "Key A   " & mobjCharPercentages.A_Correct & "/" & mobjCharPercentages.A_Count _
                             & " " & GetPercentage(mobjCharPercentages.A_Correct, mobjCharPercentages.A_Count)
                ' Red marks the key being reported; it stays red until lblA_MouseLeave resets it.
                Me.lblA.ForeColor = Drawing.Color.Red
                ' lblPercentDisplay is the single shared readout, so whichever key the pointer
                ' last moved over with recorded data is the one it shows.
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            ' Shows the full exception text, including its stack trace, and then returns normally,
            ' so the error does not propagate out of the event.
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Runs even if the MouseMove handler never highlighted the key, so it unconditionally blanks
    ''' the readout and restores black.
    ''' </summary>
    Private Sub lblA_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblA.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblA.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports S_Correct over S_Count for the S key. Example: 12 of 16 gives "Key S   12/16 -
    ''' 75.00%". Nothing happens when no statistics object is held or S_Count is zero.
    ''' </summary>
    Private Sub lblS_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.S_Count > 0 Then
                strDisplay = "Key S   " & mobjCharPercentages.S_Correct & "/" & mobjCharPercentages.S_Count _
                             & " " & GetPercentage(mobjCharPercentages.S_Correct, mobjCharPercentages.S_Count)
                ' The highlight lasts until lblS_MouseLeave runs.
                Me.lblS.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            ' The exception text goes to a message box and the handler ends, leaving whatever
            ' colour and text were already set.
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the shared readout and returns lblS to black when the pointer leaves.
    ''' </summary>
    Private Sub lblS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblS.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblS.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the D key from D_Correct and D_Count. For 3 correct out of 7 the readout is "Key D
    ''' 3/7 - 42.86%", with the percentage rounded to two places.
    ''' </summary>
    Private Sub lblD_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblD.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.D_Count > 0 Then
                strDisplay = "Key D   " & mobjCharPercentages.D_Correct & "/" & mobjCharPercentages.D_Count _
                             & " " & GetPercentage(mobjCharPercentages.D_Correct, mobjCharPercentages.D_Count)
                ' Red until lblD_MouseLeave resets the colour.
                Me.lblD.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Empties lblPercentDisplay and restores lblD's black foreground.
    ''' </summary>
    Private Sub lblD_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblD.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblD.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the F key from F_Correct and F_Count. Example: 20 of 20 gives "Key F   20/20 -
    ''' 100.00%". A zero count leaves the readout untouched.
    ''' </summary>
    Private Sub lblF_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblF.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.F_Count > 0 Then
                strDisplay = "Key F   " & mobjCharPercentages.F_Correct & "/" & mobjCharPercentages.F_Count _
                             & " " & GetPercentage(mobjCharPercentages.F_Correct, mobjCharPercentages.F_Count)
                ' The colour change happens only once a text line has been built, so an exception
                ' in the formatting leaves the label black.
                Me.lblF.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the highlight and the readout set by lblF_MouseMove.
    ''' </summary>
    Private Sub lblF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblF.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblF.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Shows G_Correct/G_Count for the G key. With 5 correct of 8 the readout is "Key G   5/8 -
    ''' 62.50%".
    ''' </summary>
    Private Sub lblG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblG.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.G_Count > 0 Then
                strDisplay = "Key G   " & mobjCharPercentages.G_Correct & "/" & mobjCharPercentages.G_Count _
                             & " " & GetPercentage(mobjCharPercentages.G_Correct, mobjCharPercentages.G_Count)
                ' Stays red while the pointer remains over lblG.
                Me.lblG.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Resets lblG to black and blanks the readout on exit.
    ''' </summary>
    Private Sub lblG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblG.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblG.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the H key. Example: H_Correct 7, H_Count 9 produce "Key H   7/9 - 77.78%".
    ''' </summary>
    Private Sub lblH_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblH.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.H_Count > 0 Then
                strDisplay = "Key H   " & mobjCharPercentages.H_Correct & "/" & mobjCharPercentages.H_Count _
                             & " " & GetPercentage(mobjCharPercentages.H_Correct, mobjCharPercentages.H_Count)
                ' Highlight that lblH_MouseLeave undoes.
                Me.lblH.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and recolours lblH black.
    ''' </summary>
    Private Sub lblH_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblH.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblH.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the J key from J_Correct and J_Count. Example: 11 of 12 shows "Key J   11/12 -
    ''' 91.67%".
    ''' </summary>
    Private Sub lblJ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblJ.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.J_Count > 0 Then
                strDisplay = "Key J   " & mobjCharPercentages.J_Correct & "/" & mobjCharPercentages.J_Count _
                             & " " & GetPercentage(mobjCharPercentages.J_Correct, mobjCharPercentages.J_Count)
                ' Marked red only when J_Count is above zero.
                Me.lblJ.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Blanks lblPercentDisplay and sets lblJ back to black.
    ''' </summary>
    Private Sub lblJ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJ.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblJ.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the K key. Example: 0 correct of 4 attempts still passes the count check and shows
    ''' "Key K   0/4 - 0.00%"; only a zero count suppresses the display.
    ''' </summary>
    Private Sub lblK_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblK.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.K_Count > 0 Then
                strDisplay = "Key K   " & mobjCharPercentages.K_Correct & "/" & mobjCharPercentages.K_Count _
                             & " " & GetPercentage(mobjCharPercentages.K_Correct, mobjCharPercentages.K_Count)
                ' Red until the pointer leaves lblK.
                Me.lblK.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Resets the K key's colour and blanks the readout.
    ''' </summary>
    Private Sub lblK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblK.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblK.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the L key from L_Correct over L_Count. Example: 9 of 10 shows "Key L   9/10 -
    ''' 90.00%".
    ''' </summary>
    Private Sub lblL_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblL.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.L_Count > 0 Then
                strDisplay = "Key L   " & mobjCharPercentages.L_Correct & "/" & mobjCharPercentages.L_Count _
                             & " " & GetPercentage(mobjCharPercentages.L_Correct, mobjCharPercentages.L_Count)
                ' Highlight cleared by lblL_MouseLeave.
                Me.lblL.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the readout and restores black to lblL.
    ''' </summary>
    Private Sub lblL_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblL.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblL.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the semicolon key, labelled ";" in the readout and fed by the Semi_Correct and
    ''' Semi_Count members. Example: 2 of 4 gives "Key ;   2/4 - 50.00%".
    ''' </summary>
    Private Sub lblSemiColon_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSemiColon.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Semi_Count > 0 Then
                strDisplay = "Key ;   " & mobjCharPercentages.Semi_Correct & "/" & mobjCharPercentages.Semi_Count _
                             & " " & GetPercentage(mobjCharPercentages.Semi_Correct, mobjCharPercentages.Semi_Count)
                ' Red while the pointer stays over lblSemiColon.
                Me.lblSemiColon.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and returns lblSemiColon to black.
    ''' </summary>
    Private Sub lblSemiColon_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSemiColon.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblSemiColon.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the apostrophe key, shown as "'" in the readout, from Apostrophe_Correct and
    ''' Apostrophe_Count. Example: 1 of 3 gives "Key '   1/3 - 33.33%".
    ''' </summary>
    Private Sub lblApostrophe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblApostrophe.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Apostrophe_Count > 0 Then
                strDisplay = "Key '   " & mobjCharPercentages.Apostrophe_Correct & "/" & mobjCharPercentages.Apostrophe_Count _
                             & " " & GetPercentage(mobjCharPercentages.Apostrophe_Correct, mobjCharPercentages.Apostrophe_Count)
                ' Red until lblApostrophe_MouseLeave.
                Me.lblApostrophe.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the apostrophe key's highlight and readout.
    ''' </summary>
    Private Sub lblApostrophe_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblApostrophe.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblApostrophe.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the Enter key by its word name rather than a symbol, using Enter_Correct and
    ''' Enter_Count. Example: 6 of 6 gives "Key Enter   6/6 - 100.00%".
    ''' </summary>
    Private Sub lblEnter_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblEnter.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Enter_Count > 0 Then
                strDisplay = "Key Enter   " & mobjCharPercentages.Enter_Correct & "/" & mobjCharPercentages.Enter_Count _
                             & " " & GetPercentage(mobjCharPercentages.Enter_Correct, mobjCharPercentages.Enter_Count)
                ' Highlight reset by lblEnter_MouseLeave.
                Me.lblEnter.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the readout and restores lblEnter to black.
    ''' </summary>
    Private Sub lblEnter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEnter.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblEnter.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the Caps Lock key, written as "CAPS" in the readout, from CAPS_Correct and
    ''' CAPS_Count. Example: 3 of 5 gives "Key CAPS   3/5 - 60.00%".
    ''' </summary>
    Private Sub lblCaps_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblCaps.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.CAPS_Count > 0 Then
                strDisplay = "Key CAPS   " & mobjCharPercentages.CAPS_Correct & "/" & mobjCharPercentages.CAPS_Count _
                             & " " & GetPercentage(mobjCharPercentages.CAPS_Correct, mobjCharPercentages.CAPS_Count)
                ' Red until the pointer leaves lblCaps.
                Me.lblCaps.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and recolours lblCaps black.
    ''' </summary>
    Private Sub lblCaps_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCaps.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblCaps.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the Tab key from Tab_Correct and Tab_Count. Example: 4 of 8 gives "Key Tab   4/8 -
    ''' 50.00%".
    ''' </summary>
    Private Sub lblTab_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTab.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Tab_Count > 0 Then
                strDisplay = "Key Tab   " & mobjCharPercentages.Tab_Correct & "/" & mobjCharPercentages.Tab_Count _
                             & " " & GetPercentage(mobjCharPercentages.Tab_Correct, mobjCharPercentages.Tab_Count)
                ' Highlight reset by lblTab_MouseLeave.
                Me.lblTab.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the readout and returns lblTab to black.
    ''' </summary>
    Private Sub lblTab_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTab.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblTab.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the Q key. Example: Q_Correct 1, Q_Count 2 produce "Key Q   1/2 - 50.00%".
    ''' </summary>
    Private Sub lblQ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblQ.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Q_Count > 0 Then
                strDisplay = "Key Q   " & mobjCharPercentages.Q_Correct & "/" & mobjCharPercentages.Q_Count _
                             & " " & GetPercentage(mobjCharPercentages.Q_Correct, mobjCharPercentages.Q_Count)
                ' Red while the pointer remains over lblQ.
                Me.lblQ.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores lblQ's colour.
    ''' </summary>
    Private Sub lblQ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblQ.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblQ.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the W key from W_Correct and W_Count. Example: 14 of 15 shows "Key W   14/15 -
    ''' 93.33%".
    ''' </summary>
    Private Sub lblW_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblW.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.W_Count > 0 Then
                strDisplay = "Key W   " & mobjCharPercentages.W_Correct & "/" & mobjCharPercentages.W_Count _
                             & " " & GetPercentage(mobjCharPercentages.W_Correct, mobjCharPercentages.W_Count)
                ' Highlight undone by lblW_MouseLeave.
                Me.lblW.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the readout and sets lblW back to black.
    ''' </summary>
    Private Sub lblW_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblW.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblW.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the E key. Example: 48 of 50 shows "Key E   48/50 - 96.00%".
    ''' </summary>
    Private Sub lblE_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblE.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.E_Count > 0 Then
                strDisplay = "Key E   " & mobjCharPercentages.E_Correct & "/" & mobjCharPercentages.E_Count _
                             & " " & GetPercentage(mobjCharPercentages.E_Correct, mobjCharPercentages.E_Count)
                ' Red until the pointer leaves lblE.
                Me.lblE.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores black to lblE.
    ''' </summary>
    Private Sub lblE_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblE.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblE.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the R key from R_Correct and R_Count. Example: 17 of 20 gives "Key R   17/20 -
    ''' 85.00%".
    ''' </summary>
    Private Sub lblR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblR.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.R_Count > 0 Then
                strDisplay = "Key R   " & mobjCharPercentages.R_Correct & "/" & mobjCharPercentages.R_Count _
                             & " " & GetPercentage(mobjCharPercentages.R_Correct, mobjCharPercentages.R_Count)
                ' Highlight reset by lblR_MouseLeave.
                Me.lblR.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Blanks lblPercentDisplay and returns lblR to black.
    ''' </summary>
    Private Sub lblR_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblR.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblR.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Reports the T key. Example: T_Correct 19, T_Count 25 give "Key T   19/25 - 76.00%".
    ''' </summary>
    Private Sub lblT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblT.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.T_Count > 0 Then
                strDisplay = "Key T   " & mobjCharPercentages.T_Correct & "/" & mobjCharPercentages.T_Count _
                             & " " & GetPercentage(mobjCharPercentages.T_Correct, mobjCharPercentages.T_Count)
                ' Red while the pointer stays over lblT.
                Me.lblT.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and recolours lblT black.
    ''' </summary>
    Private Sub lblT_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblT.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblT.ForeColor = Drawing.Color.Black
    End Sub

#End Region


    '------------------------------------------------------------
    Private Sub lblY_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblY.MouseMove
        '------------------------------------------------------------

        Dim strOutput As String

        ' The Y key handler uses nested If blocks instead of AndAlso, with the same effect:
        ' Y_Count is read only after the object is known to be assigned. Example: 8 of 10 shows
        ' "Key Y   8/10 - 80.00%".
        Try
            ' The outer test must come first; reading Y_Count on a missing object would raise an
            ' exception that the Catch block would then show.
            If Not IsNothing(mobjCharPercentages) Then
                ' A zero count leaves lblY and the readout unchanged, so untested keys never turn
                ' red.
                If mobjCharPercentages.Y_Count > 0 Then
                    ' The line continuation joins the counts and GetPercentage's "- nn.nn%" text
                    ' into one readout line.
                    strOutput = "Key Y   " & mobjCharPercentages.Y_Correct & "/" & mobjCharPercentages.Y_Count & " " &
                                GetPercentage(mobjCharPercentages.Y_Correct, mobjCharPercentages.Y_Count)

                    ' Color here is the same System.Drawing.Color that the earlier handlers reach
                    ' through Drawing.Color.
                    Me.lblY.ForeColor = Color.Red

                    ' Overwrites whatever another key last wrote to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception and lets the event finish without passing it on.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblY_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblY.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Follows the blanking of the readout above and restores lblY's normal black text.
        Me.lblY.ForeColor = Color.Black

    End Sub

    '------------------------------------------------------------
    Private Sub lblU_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblU.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the U key through nested checks on the object and U_Count. Example: 13 of 13
        ' shows "Key U   13/13 - 100.00%".
        Try
            ' Prevents any member access while no statistics object has been assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' Only keys with at least one recorded attempt produce output.
                If mobjCharPercentages.U_Count > 0 Then
                    ' For U_Correct 6 and U_Count 9 this builds "Key U   6/9 - 66.67%".
                    strOutput = "Key U   " & mobjCharPercentages.U_Correct & "/" & mobjCharPercentages.U_Count & " " &
                                GetPercentage(mobjCharPercentages.U_Correct, mobjCharPercentages.U_Count)

                    ' Red until lblU_MouseLeave.
                    Me.lblU.ForeColor = Color.Red
                    ' The readout is shared by all key labels.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Reports the exception text in a message box.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblU_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblU.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores black after the readout has been blanked.
        Me.lblU.ForeColor = Color.Black
    End Sub


    '------------------------------------------------------------
    Private Sub lblI_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblI.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            ' Skips everything when no statistics object has been assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' A key with no attempts leaves the display untouched.
                If mobjCharPercentages.I_Count > 0 Then
                    ' For I_Correct 3 and I_Count 4 this gives "Key I   3/4 - 75.00%".
                    strOutput = "Key I   " & mobjCharPercentages.I_Correct & "/" & mobjCharPercentages.I_Count & " " &
                                GetPercentage(mobjCharPercentages.I_Correct, mobjCharPercentages.I_Count)

                    ' Highlight undone by lblI_MouseLeave.
                    Me.lblI.ForeColor = Color.Red
                    ' Writes the built line to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Message box with the exception's full text.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblI_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblI.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblI to black once the pointer has left.
        Me.lblI.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblO_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblO.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the O key. Example: O_Correct 21, O_Count 30 show "Key O   21/30 - 70.00%".
        Try
            ' Guards every later member access on the statistics object.
            If Not IsNothing(mobjCharPercentages) Then
                ' Zero attempts means no highlight and no text.
                If mobjCharPercentages.O_Count > 0 Then
                    ' The percentage text comes from GetPercentage and already starts with "- ".
                    strOutput = "Key O   " & mobjCharPercentages.O_Correct & "/" & mobjCharPercentages.O_Count & " " &
                                GetPercentage(mobjCharPercentages.O_Correct, mobjCharPercentages.O_Count)

                    ' Red until the pointer leaves lblO.
                    Me.lblO.ForeColor = Color.Red
                    ' Replaces the previous key's line in the readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception instead of letting it escape the event.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblO_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblO.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores black to lblO after the readout is cleared.
        Me.lblO.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblP.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the P key from P_Correct and P_Count. Example: 2 of 5 shows "Key P   2/5 -
        ' 40.00%".
        Try
            ' Nothing is read from the object until it is known to be assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' Untested keys produce no output.
                If mobjCharPercentages.P_Count > 0 Then
                    ' For P_Correct 4 and P_Count 6 this gives "Key P   4/6 - 66.67%".
                    strOutput = "Key P   " & mobjCharPercentages.P_Correct & "/" & mobjCharPercentages.P_Count & " " &
                                GetPercentage(mobjCharPercentages.P_Correct, mobjCharPercentages.P_Count)

                    ' Highlight lasts until lblP_MouseLeave.
                    Me.lblP.ForeColor = Color.Red
                    ' Sets the shared readout to this key's line.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Displays the exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblP.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblP to black after the readout has been cleared.
        Me.lblP.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblLeftBracket_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblLeftBracket.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the "[" key from LeftBracket_Correct and LeftBracket_Count. Example: 1 of 4
        ' shows "Key [   1/4 - 25.00%".
        Try
            ' Skips the handler while no statistics object has been assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' A zero bracket count leaves the display unchanged.
                If mobjCharPercentages.LeftBracket_Count > 0 Then
                    ' The readout shows the bracket symbol itself rather than its name.
                    strOutput = "Key [   " & mobjCharPercentages.LeftBracket_Correct & "/" & mobjCharPercentages.LeftBracket_Count & " " &
                                GetPercentage(mobjCharPercentages.LeftBracket_Correct, mobjCharPercentages.LeftBracket_Count)

                    ' Red until lblLeftBracket_MouseLeave.
                    Me.lblLeftBracket.ForeColor = Color.Red
                    ' Writes the "[" line to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception in a message box.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblLeftBracket_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLeftBracket.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores lblLeftBracket to black after the readout is blanked.
        Me.lblLeftBracket.ForeColor = Color.Black
    End Sub
    '------------------------------------------------------------
    Private Sub lblRightBracket_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblRightBracket.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the "]" key from RightBracket_Correct and RightBracket_Count. Example: 3 of 4
        ' shows "Key ]   3/4 - 75.00%".
        Try
            ' Guards access to the statistics object.
            If Not IsNothing(mobjCharPercentages) Then
                ' Keys with no attempts are not highlighted.
                If mobjCharPercentages.RightBracket_Count > 0 Then
                    ' Combines the symbol, the raw counts and the percentage into a single line.
                    strOutput = "Key ]   " & mobjCharPercentages.RightBracket_Correct & "/" & mobjCharPercentages.RightBracket_Count & " " &
                                GetPercentage(mobjCharPercentages.RightBracket_Correct, mobjCharPercentages.RightBracket_Count)

                    ' Highlight reset by lblRightBracket_MouseLeave.
                    Me.lblRightBracket.ForeColor = Color.Red
                    ' Replaces the readout text.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception's text.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblRightBracket_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRightBracket.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblRightBracket to black.
        Me.lblRightBracket.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblBackSlash_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblBackSlash.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the backslash key, shown as "\" in the readout, from BackSlash_Correct and
        ' BackSlash_Count. Example: 2 of 2 gives "Key \   2/2 - 100.00%".
        Try
            ' Nothing happens before statistics are assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' Zero attempts means no output for this key.
                If mobjCharPercentages.BackSlash_Count > 0 Then
                    ' The backslash needs no escaping in a Visual Basic string literal, so it
                    ' appears as written.
                    strOutput = "Key \   " & mobjCharPercentages.BackSlash_Correct & "/" & mobjCharPercentages.BackSlash_Count & " " &
                                GetPercentage(mobjCharPercentages.BackSlash_Correct, mobjCharPercentages.BackSlash_Count)

                    ' Red until the pointer leaves lblBackSlash.
                    Me.lblBackSlash.ForeColor = Color.Red
                    ' Writes the line to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Reports any failure in a message box.
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblBackSlash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBackSlash.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores black to lblBackSlash after the readout has been cleared.
        Me.lblBackSlash.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblShift1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblShift1.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the left-hand Shift label from the shared Shift_Correct and Shift_Count figures.
        ' lblShift2 shows exactly the same numbers.
        Try
            ' Guards against a missing statistics object.
            If Not IsNothing(mobjCharPercentages) Then

                ' One Shift count covers both Shift labels, so a zero here suppresses output for
                ' both of them.
                If mobjCharPercentages.Shift_Count > 0 Then
                    ' Example: 30 of 40 gives "Key Shift   30/40 - 75.00%" on either Shift label.
                    strOutput = "Key Shift   " & mobjCharPercentages.Shift_Correct & "/" & mobjCharPercentages.Shift_Count & " " &
                                GetPercentage(mobjCharPercentages.Shift_Correct, mobjCharPercentages.Shift_Count)
                    ' Only this label turns red, even though the figures also belong to lblShift2.
                    Me.lblShift1.ForeColor = Color.Red
                    ' Writes the Shift line to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and returns lblShift1 to black; lblShift2's colour is handled by its own
    ''' handler.
    ''' </summary>
    Private Sub lblShift1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShift1.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblShift1.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblShift2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblShift2.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Mirror of the lblShift1 handler for the second Shift label, reading the same Shift
        ' counts.
        Try
            ' Skipped while no statistics object has been assigned.
            If Not IsNothing(mobjCharPercentages) Then

                ' Same Shift_Count test as lblShift1, so both labels show or hide together.
                If mobjCharPercentages.Shift_Count > 0 Then
                    ' Produces text identical to lblShift1's, such as "Key Shift   30/40 -
                    ' 75.00%".
                    strOutput = "Key Shift   " & mobjCharPercentages.Shift_Correct & "/" & mobjCharPercentages.Shift_Count & " " &
                                GetPercentage(mobjCharPercentages.Shift_Correct, mobjCharPercentages.Shift_Count)

                    ' Highlights only lblShift2.
                    Me.lblShift2.ForeColor = Color.Red
                    ' Sets the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Message box with the exception details.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblShift2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShift2.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblShift2 to black after the readout has been cleared.
        Me.lblShift2.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblZ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblZ.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the Z key from Z_Correct and Z_Count. Example: 1 of 5 shows "Key Z   1/5 -
        ' 20.00%".
        Try
            ' No statistics object means no output.
            If Not IsNothing(mobjCharPercentages) Then
                ' A zero count leaves the key unhighlighted.
                If mobjCharPercentages.Z_Count > 0 Then
                    ' For Z_Correct 7 and Z_Count 7 this gives "Key Z   7/7 - 100.00%".
                    strOutput = "Key Z   " & mobjCharPercentages.Z_Correct & "/" & mobjCharPercentages.Z_Count & " " &
                                GetPercentage(mobjCharPercentages.Z_Correct, mobjCharPercentages.Z_Count)

                    ' Red until lblZ_MouseLeave.
                    Me.lblZ.ForeColor = Color.Red
                    ' Replaces the shared readout text.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception instead of rethrowing it.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblZ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZ.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores black to lblZ.
        Me.lblZ.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblX_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblX.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the X key. Example: X_Correct 5, X_Count 6 give "Key X   5/6 - 83.33%".
        Try
            ' Guards all reads of the statistics object.
            If Not IsNothing(mobjCharPercentages) Then
                ' Only keys with attempts produce a line.
                If mobjCharPercentages.X_Count > 0 Then
                    ' Builds the key name, the counts and the percentage in that order.
                    strOutput = "Key X   " & mobjCharPercentages.X_Correct & "/" & mobjCharPercentages.X_Count & " " &
                                GetPercentage(mobjCharPercentages.X_Correct, mobjCharPercentages.X_Count)

                    ' Highlight undone by lblX_MouseLeave.
                    Me.lblX.ForeColor = Color.Red
                    ' Writes to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Displays the exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblX.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblX to black after the readout is blanked.
        Me.lblX.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblC_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblC.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the C key from C_Correct and C_Count. Example: 9 of 12 shows "Key C   9/12 -
        ' 75.00%".
        Try
            ' Skips work until statistics are assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' Zero attempts means no highlight.
                If mobjCharPercentages.C_Count > 0 Then
                    ' For C_Correct 2 and C_Count 3 this gives "Key C   2/3 - 66.67%".
                    strOutput = "Key C   " & mobjCharPercentages.C_Correct & "/" & mobjCharPercentages.C_Count & " " &
                                GetPercentage(mobjCharPercentages.C_Correct, mobjCharPercentages.C_Count)

                    ' Red while the pointer stays over lblC.
                    Me.lblC.ForeColor = Color.Red
                    ' Sets the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Reports the exception in a message box.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblC_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblC.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores lblC to black.
        Me.lblC.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblV_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblV.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the V key. Example: V_Correct 4, V_Count 5 give "Key V   4/5 - 80.00%".
        Try
            ' Guards against a missing statistics object.
            If Not IsNothing(mobjCharPercentages) Then
                ' A key with no attempts shows nothing.
                If mobjCharPercentages.V_Count > 0 Then
                    ' The combined line uses the same layout as every other key.
                    strOutput = "Key V   " & mobjCharPercentages.V_Correct & "/" & mobjCharPercentages.V_Count & " " &
                                GetPercentage(mobjCharPercentages.V_Correct, mobjCharPercentages.V_Count)

                    ' Red until lblV_MouseLeave.
                    Me.lblV.ForeColor = Color.Red
                    ' Overwrites the previous key's text.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblV_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblV to black.
        Me.lblV.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblB_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblB.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the B key from B_Correct and B_Count. Example: 6 of 10 shows "Key B   6/10 -
        ' 60.00%".
        Try
            ' Nothing is read before statistics are assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' No output for untested keys.
                If mobjCharPercentages.B_Count > 0 Then
                    ' For B_Correct 1 and B_Count 8 this gives "Key B   1/8 - 12.50%".
                    strOutput = "Key B   " & mobjCharPercentages.B_Correct & "/" & mobjCharPercentages.B_Count & " " &
                                GetPercentage(mobjCharPercentages.B_Correct, mobjCharPercentages.B_Count)

                    ' Highlight reset on leave.
                    Me.lblB.ForeColor = Color.Red
                    ' Writes the line to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Message box with the exception details.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblB_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblB.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores lblB to black after the readout is cleared.
        Me.lblB.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblN_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblN.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the N key. Example: N_Correct 22, N_Count 25 give "Key N   22/25 - 88.00%".
        Try
            ' Guards reads of the statistics object.
            If Not IsNothing(mobjCharPercentages) Then
                ' A zero count leaves lblN black and the readout unchanged.
                If mobjCharPercentages.N_Count > 0 Then
                    ' Assembles the readout line for N.
                    strOutput = "Key N   " & mobjCharPercentages.N_Correct & "/" & mobjCharPercentages.N_Count & " " &
                                GetPercentage(mobjCharPercentages.N_Correct, mobjCharPercentages.N_Count)

                    ' Red until the pointer leaves.
                    Me.lblN.ForeColor = Color.Red
                    ' Sets the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception and returns.
            MsgBox(ex.ToString)
        End Try

    End Sub

    '------------------------------------------------------------
    Private Sub lblN_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblN.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblN to black.
        Me.lblN.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblM_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblM.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the M key from M_Correct and M_Count. Example: 3 of 9 shows "Key M   3/9 -
        ' 33.33%".
        Try
            ' Skipped while no statistics object has been assigned.
            If Not IsNothing(mobjCharPercentages) Then
                ' Untested keys produce nothing.
                If mobjCharPercentages.M_Count > 0 Then
                    ' For M_Correct 8 and M_Count 8 this gives "Key M   8/8 - 100.00%".
                    strOutput = "Key M   " & mobjCharPercentages.M_Correct & "/" & mobjCharPercentages.M_Count & " " &
                                GetPercentage(mobjCharPercentages.M_Correct, mobjCharPercentages.M_Count)

                    ' Highlight undone by lblM_MouseLeave.
                    Me.lblM.ForeColor = Color.Red
                    ' Writes to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Displays the exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblM_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblM.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores lblM to black.
        Me.lblM.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblComma_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblComma.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the comma key by name, as "Comma", from Comma_Correct and Comma_Count. Example:
        ' 5 of 10 shows "Key Comma   5/10 - 50.00%".
        Try
            ' Guards against a missing statistics object.
            If Not IsNothing(mobjCharPercentages) Then
                ' Zero attempts leaves the key unhighlighted.
                If mobjCharPercentages.Comma_Count > 0 Then
                    ' The word is used rather than the symbol, so the key name is not confused
                    ' with punctuation in the line.
                    strOutput = "Key Comma   " & mobjCharPercentages.Comma_Correct & "/" & mobjCharPercentages.Comma_Count & " " &
                                GetPercentage(mobjCharPercentages.Comma_Correct, mobjCharPercentages.Comma_Count)

                    ' Red until lblComma_MouseLeave.
                    Me.lblComma.ForeColor = Color.Red
                    ' Sets the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception in a message box.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblComma_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblComma.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Returns lblComma to black.
        Me.lblComma.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblPeriod_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPeriod.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        ' Reports the period key by name from Period_Correct and Period_Count. Example: 7 of 8
        ' shows "Key Period   7/8 - 87.50%".
        Try
            ' No statistics object means no output.
            If Not IsNothing(mobjCharPercentages) Then
                ' A zero count suppresses the display.
                If mobjCharPercentages.Period_Count > 0 Then
                    ' Like Comma, the key is named in words rather than shown as a symbol.
                    strOutput = "Key Period   " & mobjCharPercentages.Period_Correct & "/" & mobjCharPercentages.Period_Count & " " &
                                GetPercentage(mobjCharPercentages.Period_Correct, mobjCharPercentages.Period_Count)

                    ' Highlight reset on leave.
                    Me.lblPeriod.ForeColor = Color.Red
                    ' Writes to the shared readout.
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Shows the exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblPeriod_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPeriod.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' Restores lblPeriod to black.
        Me.lblPeriod.ForeColor = Color.Black
    End Sub


    ''' <summary>
    ''' Reports the "/" key from ForwardSlash_Correct and ForwardSlash_Count, building the text in a
    ''' local declared inside the If. Example: 3 of 6 shows "Key /   3/6 - 50.00%"; the first slash
    ''' is the key symbol and the second separates correct from total.
    ''' </summary>
    Private Sub lblForwardSlash_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblForwardSlash.MouseMove
        Try
            ' AndAlso keeps ForwardSlash_Count from being read when no object has been assigned.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.ForwardSlash_Count > 0 Then
                Dim strPercentInfo As String = "Key /   " & mobjCharPercentages.ForwardSlash_Correct & "/" & mobjCharPercentages.ForwardSlash_Count & " " & GetPercentage(mobjCharPercentages.ForwardSlash_Correct, mobjCharPercentages.ForwardSlash_Count)

                ' Red until lblForwardSlash_MouseLeave.
                lblForwardSlash.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' The exception variable differs in name from the earlier handlers, but the behaviour
            ' is the same: show the text and return.
            MsgBox(expError.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the readout and restores lblForwardSlash to black.
    ''' </summary>
    Private Sub lblForwardSlash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblForwardSlash.MouseLeave
        lblPercentDisplay.Text = ""
        lblForwardSlash.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the first Control label from the shared Control_Correct and Control_Count.
    ''' lblControl2 shows identical figures. Example: 10 of 12 gives "Key Control   10/12 - 83.33%".
    ''' </summary>
    Private Sub lblControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblControl1.MouseMove
        Try
            ' A zero Control_Count hides the figures for both Control labels.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Control_Count > 0 Then
                Dim strPercentInfo As String = "Key Control   " & mobjCharPercentages.Control_Correct & "/" & mobjCharPercentages.Control_Count & " " & GetPercentage(mobjCharPercentages.Control_Correct, mobjCharPercentages.Control_Count)

                ' Only this label is highlighted, even though the counts are shared with
                ' lblControl2.
                lblControl1.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception in a message box.
            MsgBox(expError.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the readout and returns lblControl1 to black.
    ''' </summary>
    Private Sub lblControl1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblControl1.MouseLeave
        lblPercentDisplay.Text = ""
        lblControl1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Second Control label, reading the same Control counts as lblControl1 and producing the same
    ''' text.
    ''' </summary>
    Private Sub lblControl2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblControl2.MouseMove
        Try
            ' Same guard and count test as lblControl1.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Control_Count > 0 Then
                Dim strPercentInfo As String = "Key Control   " & mobjCharPercentages.Control_Correct & "/" & mobjCharPercentages.Control_Count & " " & GetPercentage(mobjCharPercentages.Control_Correct, mobjCharPercentages.Control_Count)

                ' Highlights lblControl2 only.
                lblControl2.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Displays the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lblControl2 and blanks the readout.
    ''' </summary>
    Private Sub lblControl2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblControl2.MouseLeave
        lblPercentDisplay.Text = ""
        lblControl2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the first Alt label from the shared Alt_Correct and Alt_Count. Example: 4 of 5 gives
    ''' "Key Alt   4/5 - 80.00%", the same line that lblAlt2 shows.
    ''' </summary>
    Private Sub lblAlt1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAlt1.MouseMove
        Try
            ' A zero Alt_Count suppresses both Alt labels.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Alt_Count > 0 Then
                Dim strPercentInfo As String = "Key Alt   " & mobjCharPercentages.Alt_Correct & "/" & mobjCharPercentages.Alt_Count & " " & GetPercentage(mobjCharPercentages.Alt_Correct, mobjCharPercentages.Alt_Count)

                ' Only lblAlt1 turns red.
                lblAlt1.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores lblAlt1.
    ''' </summary>
    Private Sub lblAlt1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAlt1.MouseLeave
        lblPercentDisplay.Text = ""
        lblAlt1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Second Alt label, reading the same Alt counts as lblAlt1.
    ''' </summary>
    Private Sub lblAlt2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAlt2.MouseMove
        Try
            ' Identical guard to lblAlt1's.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Alt_Count > 0 Then
                Dim strPercentInfo As String = "Key Alt   " & mobjCharPercentages.Alt_Correct & "/" & mobjCharPercentages.Alt_Count & " " & GetPercentage(mobjCharPercentages.Alt_Correct, mobjCharPercentages.Alt_Count)

                ' Highlights lblAlt2 alone.
                lblAlt2.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Message box with the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lblAlt2 and clears the readout.
    ''' </summary>
    Private Sub lblAlt2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAlt2.MouseLeave
        lblPercentDisplay.Text = ""
        lblAlt2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the space bar by name from Space_Correct and Space_Count. Example: 95 of 100 shows
    ''' "Key Space   95/100 - 95.00%".
    ''' </summary>
    Private Sub lblSpace_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSpace.MouseMove
        Try
            ' Guards against a missing object and a zero count.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Space_Count > 0 Then
                Dim strPercentInfo As String = "Key Space   " & mobjCharPercentages.Space_Correct & "/" & mobjCharPercentages.Space_Count & " " & GetPercentage(mobjCharPercentages.Space_Correct, mobjCharPercentages.Space_Count)

                ' Red until lblSpace_MouseLeave.
                lblSpace.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and recolours lblSpace black.
    ''' </summary>
    Private Sub lblSpace_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpace.MouseLeave
        lblPercentDisplay.Text = ""
        lblSpace.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the backquote key, shown as "`", from LeftApostrophe_Correct and
    ''' LeftApostrophe_Count. Example: 0 of 2 shows "Key `   0/2 - 0.00%".
    ''' </summary>
    Private Sub lblLeftApostrophe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblLeftApostrophe.MouseMove
        Try
            ' A zero count leaves the key unhighlighted.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.LeftApostrophe_Count > 0 Then
                Dim strPercentInfo As String = "Key `   " & mobjCharPercentages.LeftApostrophe_Correct & "/" & mobjCharPercentages.LeftApostrophe_Count & " " & GetPercentage(mobjCharPercentages.LeftApostrophe_Correct, mobjCharPercentages.LeftApostrophe_Count)

                ' Highlight reset on leave.
                lblLeftApostrophe.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Displays the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lblLeftApostrophe to black.
    ''' </summary>
    Private Sub lblLeftApostrophe_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLeftApostrophe.MouseLeave
        lblPercentDisplay.Text = ""
        lblLeftApostrophe.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 1 key, held in the One_Correct and One_Count members. Example: 6 of 8 gives "Key
    ''' 1   6/8 - 75.00%".
    ''' </summary>
    Private Sub lbl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl1.MouseMove
        Try
            ' Guards against a missing object and zero attempts.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.One_Count > 0 Then
                Dim strPercentInfo As String = "Key 1   " & mobjCharPercentages.One_Correct & "/" & mobjCharPercentages.One_Count & " " & GetPercentage(mobjCharPercentages.One_Correct, mobjCharPercentages.One_Count)

                ' Red until lbl1_MouseLeave.
                lbl1.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores lbl1.
    ''' </summary>
    Private Sub lbl1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1.MouseLeave
        lblPercentDisplay.Text = ""
        lbl1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 2 key from Two_Correct and Two_Count. Example: 2 of 3 gives "Key 2   2/3 -
    ''' 66.67%".
    ''' </summary>
    Private Sub lbl2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl2.MouseMove
        Try
            ' No output without an object or without attempts.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Two_Count > 0 Then
                Dim strPercentInfo As String = "Key 2   " & mobjCharPercentages.Two_Correct & "/" & mobjCharPercentages.Two_Count & " " & GetPercentage(mobjCharPercentages.Two_Correct, mobjCharPercentages.Two_Count)

                ' Highlight lasts until the pointer leaves.
                lbl2.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Message box with the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lbl2 and blanks the readout.
    ''' </summary>
    Private Sub lbl2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl2.MouseLeave
        lblPercentDisplay.Text = ""
        lbl2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 3 key from Three_Correct and Three_Count. Example: 9 of 9 gives "Key 3   9/9 -
    ''' 100.00%".
    ''' </summary>
    Private Sub lbl3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl3.MouseMove
        Try
            ' Same guard as the other number keys.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Three_Count > 0 Then
                Dim strPercentInfo As String = "Key 3   " & mobjCharPercentages.Three_Correct & "/" & mobjCharPercentages.Three_Count & " " & GetPercentage(mobjCharPercentages.Three_Correct, mobjCharPercentages.Three_Count)

                ' Red until lbl3_MouseLeave.
                lbl3.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and recolours lbl3 black.
    ''' </summary>
    Private Sub lbl3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl3.MouseLeave
        lblPercentDisplay.Text = ""
        lbl3.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 4 key from Four_Correct and Four_Count. Example: 1 of 4 gives "Key 4   1/4 -
    ''' 25.00%".
    ''' </summary>
    Private Sub lbl4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl4.MouseMove
        Try
            ' Skips a missing object or a zero count.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Four_Count > 0 Then
                Dim strPercentInfo As String = "Key 4   " & mobjCharPercentages.Four_Correct & "/" & mobjCharPercentages.Four_Count & " " & GetPercentage(mobjCharPercentages.Four_Correct, mobjCharPercentages.Four_Count)

                ' Highlight reset on leave.
                lbl4.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Displays the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lbl4.
    ''' </summary>
    Private Sub lbl4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl4.MouseLeave
        lblPercentDisplay.Text = ""
        lbl4.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 5 key from Five_Correct and Five_Count. Example: 3 of 5 gives "Key 5   3/5 -
    ''' 60.00%".
    ''' </summary>
    Private Sub lbl5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl5.MouseMove
        Try
            ' Guards reads of Five_Count.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Five_Count > 0 Then
                Dim strPercentInfo As String = "Key 5   " & mobjCharPercentages.Five_Correct & "/" & mobjCharPercentages.Five_Count & " " & GetPercentage(mobjCharPercentages.Five_Correct, mobjCharPercentages.Five_Count)

                ' Red until lbl5_MouseLeave.
                lbl5.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Message box with the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores lbl5.
    ''' </summary>
    Private Sub lbl5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl5.MouseLeave
        lblPercentDisplay.Text = ""
        lbl5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 6 key from Six_Correct and Six_Count. Example: 5 of 7 gives "Key 6   5/7 -
    ''' 71.43%".
    ''' </summary>
    Private Sub lbl6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl6.MouseMove
        Try
            ' No output without an object or attempts.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Six_Count > 0 Then
                Dim strPercentInfo As String = "Key 6   " & mobjCharPercentages.Six_Correct & "/" & mobjCharPercentages.Six_Count & " " & GetPercentage(mobjCharPercentages.Six_Correct, mobjCharPercentages.Six_Count)

                ' Highlight reset on leave.
                lbl6.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lbl6 to black.
    ''' </summary>
    Private Sub lbl6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl6.MouseLeave
        lblPercentDisplay.Text = ""
        lbl6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 7 key from Seven_Correct and Seven_Count. Example: 4 of 10 gives "Key 7   4/10 -
    ''' 40.00%".
    ''' </summary>
    Private Sub lbl7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl7.MouseMove
        Try
            ' Guards the Seven_Count read.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Seven_Count > 0 Then
                Dim strPercentInfo As String = "Key 7   " & mobjCharPercentages.Seven_Correct & "/" & mobjCharPercentages.Seven_Count & " " & GetPercentage(mobjCharPercentages.Seven_Correct, mobjCharPercentages.Seven_Count)

                ' Red until lbl7_MouseLeave.
                lbl7.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Displays the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores lbl7.
    ''' </summary>
    Private Sub lbl7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl7.MouseLeave
        lblPercentDisplay.Text = ""
        lbl7.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 8 key from Eight_Correct and Eight_Count. Example: 7 of 8 gives "Key 8   7/8 -
    ''' 87.50%".
    ''' </summary>
    Private Sub lbl8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl8.MouseMove
        Try
            ' Skips a missing object or a zero count.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Eight_Count > 0 Then
                Dim strPercentInfo As String = "Key 8   " & mobjCharPercentages.Eight_Correct & "/" & mobjCharPercentages.Eight_Count & " " & GetPercentage(mobjCharPercentages.Eight_Correct, mobjCharPercentages.Eight_Count)

                ' Highlight reset on leave.
                lbl8.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Message box with the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lbl8 to black.
    ''' </summary>
    Private Sub lbl8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl8.MouseLeave
        lblPercentDisplay.Text = ""
        lbl8.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 9 key from Nine_Correct and Nine_Count. Example: 8 of 9 gives "Key 9   8/9 -
    ''' 88.89%".
    ''' </summary>
    Private Sub lbl9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl9.MouseMove
        Try
            ' Guards the Nine_Count read.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Nine_Count > 0 Then
                Dim strPercentInfo As String = "Key 9   " & mobjCharPercentages.Nine_Correct & "/" & mobjCharPercentages.Nine_Count & " " & GetPercentage(mobjCharPercentages.Nine_Correct, mobjCharPercentages.Nine_Count)

                ' Red until lbl9_MouseLeave.
                lbl9.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and restores lbl9.
    ''' </summary>
    Private Sub lbl9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl9.MouseLeave
        lblPercentDisplay.Text = ""
        lbl9.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the 0 key from Zero_Correct and Zero_Count. Example: 4 of 6 gives "Key 0   4/6 -
    ''' 66.67%".
    ''' </summary>
    Private Sub lbl0_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl0.MouseMove
        Try
            ' A zero Zero_Count suppresses the display like any other untested key.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Zero_Count > 0 Then
                Dim strPercentInfo As String = "Key 0   " & mobjCharPercentages.Zero_Correct & "/" & mobjCharPercentages.Zero_Count & " " & GetPercentage(mobjCharPercentages.Zero_Correct, mobjCharPercentages.Zero_Count)

                ' Highlight reset on leave.
                lbl0.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Displays the exception.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Restores lbl0 to black.
    ''' </summary>
    Private Sub lbl0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl0.MouseLeave
        lblPercentDisplay.Text = ""
        lbl0.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the minus key, named "Dash (-)" in the readout, from Dash_Correct and Dash_Count.
    ''' Example: 2 of 5 gives "Key Dash (-)   2/5 - 40.00%".
    ''' </summary>
    Private Sub lblDash_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDash.MouseMove
        Try
            ' Guards against a missing object and zero attempts.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Dash_Count > 0 Then
                Dim strPercentInfo As String = "Key Dash (-)   " & mobjCharPercentages.Dash_Correct & "/" & mobjCharPercentages.Dash_Count & " " & GetPercentage(mobjCharPercentages.Dash_Correct, mobjCharPercentages.Dash_Count)

                ' Red until lblDash_MouseLeave.
                lblDash.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Shows the exception text.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the readout and recolours lblDash black.
    ''' </summary>
    Private Sub lblDash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDash.MouseLeave
        lblPercentDisplay.Text = ""
        lblDash.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reports the equals key, named "Equal (=)" in the readout, from Equal_Correct and
    ''' Equal_Count. Example: 3 of 4 gives "Key Equal (=)   3/4 - 75.00%".
    ''' </summary>
    Private Sub lblEqual_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblEqual.MouseMove
        Try
            ' Skips a missing object or a zero count.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Equal_Count > 0 Then
                Dim strPercentInfo As String = "Key Equal (=)   " & mobjCharPercentages.Equal_Correct & "/" & mobjCharPercentages.Equal_Count & " " & GetPercentage(mobjCharPercentages.Equal_Correct, mobjCharPercentages.Equal_Count)

                ' Highlight reset on leave.
                lblEqual.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Message box with the exception details.
            MsgBox(expError.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the readout and returns lblEqual to black.
    ''' </summary>
    Private Sub lblEqual_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEqual.MouseLeave
        lblPercentDisplay.Text = ""
        lblEqual.ForeColor = Color.Black
    End Sub

End Class

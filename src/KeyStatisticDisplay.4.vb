Partial Public Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

#Region " Member variables "

#End Region

#Region " Public Interfaces "

    ''' <summary>
    ''' A new object takes effect at the next mouse move over a key. Text already in the readout
    ''' stays until the pointer leaves that key.
    ''' </summary>
    Public Property Character_Percentages() As CharacterPercentages
        Get
            Return mobjCharPercentages
        End Get
        Set(ByVal objPercentages As CharacterPercentages)
            Me.mobjCharPercentages = objPercentages
        End Set
    End Property

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Builds the rate part of the hover text, always starting with "- ", so the caller only adds a
    ''' separating space.
    ''' </summary>
    Private Function GetPercentage(ByVal Correct As Long, ByVal Count As Long) As String

        Try

            If Count > 0 Then
                ' Format with a trailing % multiplies by 100, and VB's / divides in floating point
                ' even for Long operands. So 7 correct of 8 gives 0.875 and shows as "- 87.50%",
                ' and 1 of 3 shows "- 33.33%". The decimal separator follows the current culture.
                Return "- " & Format(Correct / Count, "##0.00%")
            Else
                ' This branch keeps a zero Count from reaching the division. Every key handler
                ' checks Count > 0 before calling, so none of them ever shows this text.
                Return "- Not tested."
            End If

        Catch ex As Exception
            ' The exception goes on to the calling key handler, whose own catch shows it in a
            ' message box.
            Throw ex
        End Try

    End Function

#End Region

#Region " Key mouse move event handlers "

    ''' <summary>
    ''' MouseMove keeps firing while the pointer moves over the key, so the text and color are
    ''' rebuilt on each event. The counts are read from the assigned statistics each time, so
    ''' changes to them show on the next move without leaving the key.
    ''' </summary>
    Private Sub lblA_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblA.MouseMove

        Dim strDisplay As String

        Try
            ' The Nothing test has to come first. AndAlso short-circuits, so A_Count is not read
            ' when no statistics are assigned. With no object or a zero count the handler does
            ' nothing: the key stays black and the readout is left as it is, which is how untested
            ' keys show nothing.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.A_Count > 0 Then
                ' With A_Correct 7 and A_Count 8 this gives "Key A   7/8 - 87.50%". Every key's
                ' text uses the same name, three spaces, then the count pair.
                strDisplay = "Key A   " & mobjCharPercentages.A_Correct & "/" & mobjCharPercentages.A_Count _
                             & " " & GetPercentage(mobjCharPercentages.A_Correct, mobjCharPercentages.A_Count)
                ' Red marks the hovered key. Only the key's own MouseLeave sets it back.
                Me.lblA.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            ' Shows the full exception text to the user instead of letting it leave the event
            ' handler.
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every exit, whether or not the key showed anything, and always resets to an
    ''' empty readout and a black key. The readout is shared, so leaving any key blanks it.
    ''' </summary>
    Private Sub lblA_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblA.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblA.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using S_Correct and S_Count.
    ''' </summary>
    Private Sub lblS_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.S_Count > 0 Then
                strDisplay = "Key S   " & mobjCharPercentages.S_Correct & "/" & mobjCharPercentages.S_Count _
                             & " " & GetPercentage(mobjCharPercentages.S_Correct, mobjCharPercentages.S_Count)
                Me.lblS.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblS.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblS.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using D_Correct and D_Count.
    ''' </summary>
    Private Sub lblD_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblD.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.D_Count > 0 Then
                strDisplay = "Key D   " & mobjCharPercentages.D_Correct & "/" & mobjCharPercentages.D_Count _
                             & " " & GetPercentage(mobjCharPercentages.D_Correct, mobjCharPercentages.D_Count)
                Me.lblD.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblD_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblD.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblD.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using F_Correct and F_Count.
    ''' </summary>
    Private Sub lblF_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblF.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.F_Count > 0 Then
                strDisplay = "Key F   " & mobjCharPercentages.F_Correct & "/" & mobjCharPercentages.F_Count _
                             & " " & GetPercentage(mobjCharPercentages.F_Correct, mobjCharPercentages.F_Count)
                Me.lblF.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblF.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblF.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using G_Correct and G_Count.
    ''' </summary>
    Private Sub lblG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblG.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.G_Count > 0 Then
                strDisplay = "Key G   " & mobjCharPercentages.G_Correct & "/" & mobjCharPercentages.G_Count _
                             & " " & GetPercentage(mobjCharPercentages.G_Correct, mobjCharPercentages.G_Count)
                Me.lblG.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblG.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblG.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using H_Correct and H_Count.
    ''' </summary>
    Private Sub lblH_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblH.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.H_Count > 0 Then
                strDisplay = "Key H   " & mobjCharPercentages.H_Correct & "/" & mobjCharPercentages.H_Count _
                             & " " & GetPercentage(mobjCharPercentages.H_Correct, mobjCharPercentages.H_Count)
                Me.lblH.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblH_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblH.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblH.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using J_Correct and J_Count.
    ''' </summary>
    Private Sub lblJ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblJ.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.J_Count > 0 Then
                strDisplay = "Key J   " & mobjCharPercentages.J_Correct & "/" & mobjCharPercentages.J_Count _
                             & " " & GetPercentage(mobjCharPercentages.J_Correct, mobjCharPercentages.J_Count)
                Me.lblJ.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblJ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJ.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblJ.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using K_Correct and K_Count.
    ''' </summary>
    Private Sub lblK_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblK.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.K_Count > 0 Then
                strDisplay = "Key K   " & mobjCharPercentages.K_Correct & "/" & mobjCharPercentages.K_Count _
                             & " " & GetPercentage(mobjCharPercentages.K_Correct, mobjCharPercentages.K_Count)
                Me.lblK.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblK.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblK.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using L_Correct and L_Count.
    ''' </summary>
    Private Sub lblL_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblL.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.L_Count > 0 Then
                strDisplay = "Key L   " & mobjCharPercentages.L_Correct & "/" & mobjCharPercentages.L_Count _
                             & " " & GetPercentage(mobjCharPercentages.L_Correct, mobjCharPercentages.L_Count)
                Me.lblL.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblL_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblL.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblL.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' The semicolon key reads the Semi_ pair and shows the character itself, for example "Key ;
    ''' 3/4 - 75.00%".
    ''' </summary>
    Private Sub lblSemiColon_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSemiColon.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Semi_Count > 0 Then
                strDisplay = "Key ;   " & mobjCharPercentages.Semi_Correct & "/" & mobjCharPercentages.Semi_Count _
                             & " " & GetPercentage(mobjCharPercentages.Semi_Correct, mobjCharPercentages.Semi_Count)
                Me.lblSemiColon.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblSemiColon_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSemiColon.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblSemiColon.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' The apostrophe key reads the Apostrophe_ pair and shows the character itself as its name.
    ''' </summary>
    Private Sub lblApostrophe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblApostrophe.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Apostrophe_Count > 0 Then
                strDisplay = "Key '   " & mobjCharPercentages.Apostrophe_Correct & "/" & mobjCharPercentages.Apostrophe_Count _
                             & " " & GetPercentage(mobjCharPercentages.Apostrophe_Correct, mobjCharPercentages.Apostrophe_Count)
                Me.lblApostrophe.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblApostrophe_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblApostrophe.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblApostrophe.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' The Enter key reads the Enter_ pair and shows the word "Enter" rather than a character.
    ''' </summary>
    Private Sub lblEnter_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblEnter.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Enter_Count > 0 Then
                strDisplay = "Key Enter   " & mobjCharPercentages.Enter_Correct & "/" & mobjCharPercentages.Enter_Count _
                             & " " & GetPercentage(mobjCharPercentages.Enter_Correct, mobjCharPercentages.Enter_Count)
                Me.lblEnter.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblEnter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEnter.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblEnter.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' The Caps key reads the CAPS_ pair and shows "CAPS" in upper case, whatever the label says.
    ''' </summary>
    Private Sub lblCaps_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblCaps.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.CAPS_Count > 0 Then
                strDisplay = "Key CAPS   " & mobjCharPercentages.CAPS_Correct & "/" & mobjCharPercentages.CAPS_Count _
                             & " " & GetPercentage(mobjCharPercentages.CAPS_Correct, mobjCharPercentages.CAPS_Count)
                Me.lblCaps.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblCaps_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCaps.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblCaps.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' The Tab key reads the Tab_ pair and shows the word "Tab".
    ''' </summary>
    Private Sub lblTab_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTab.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Tab_Count > 0 Then
                strDisplay = "Key Tab   " & mobjCharPercentages.Tab_Correct & "/" & mobjCharPercentages.Tab_Count _
                             & " " & GetPercentage(mobjCharPercentages.Tab_Correct, mobjCharPercentages.Tab_Count)
                Me.lblTab.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblTab_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTab.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblTab.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using Q_Correct and Q_Count.
    ''' </summary>
    Private Sub lblQ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblQ.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Q_Count > 0 Then
                strDisplay = "Key Q   " & mobjCharPercentages.Q_Correct & "/" & mobjCharPercentages.Q_Count _
                             & " " & GetPercentage(mobjCharPercentages.Q_Correct, mobjCharPercentages.Q_Count)
                Me.lblQ.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblQ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblQ.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblQ.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using W_Correct and W_Count.
    ''' </summary>
    Private Sub lblW_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblW.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.W_Count > 0 Then
                strDisplay = "Key W   " & mobjCharPercentages.W_Correct & "/" & mobjCharPercentages.W_Count _
                             & " " & GetPercentage(mobjCharPercentages.W_Correct, mobjCharPercentages.W_Count)
                Me.lblW.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblW_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblW.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblW.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using E_Correct and E_Count.
    ''' </summary>
    Private Sub lblE_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblE.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.E_Count > 0 Then
                strDisplay = "Key E   " & mobjCharPercentages.E_Correct & "/" & mobjCharPercentages.E_Count _
                             & " " & GetPercentage(mobjCharPercentages.E_Correct, mobjCharPercentages.E_Count)
                Me.lblE.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblE_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblE.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblE.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using R_Correct and R_Count.
    ''' </summary>
    Private Sub lblR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblR.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.R_Count > 0 Then
                strDisplay = "Key R   " & mobjCharPercentages.R_Correct & "/" & mobjCharPercentages.R_Count _
                             & " " & GetPercentage(mobjCharPercentages.R_Correct, mobjCharPercentages.R_Count)
                Me.lblR.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblR_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblR.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblR.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This follows the same rule as the A key, using T_Correct and T_Count.
    ''' </summary>
    Private Sub lblT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblT.MouseMove

        Dim strDisplay As String

        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.T_Count > 0 Then
                strDisplay = "Key T   " & mobjCharPercentages.T_Correct & "/" & mobjCharPercentages.T_Count _
                             & " " & GetPercentage(mobjCharPercentages.T_Correct, mobjCharPercentages.T_Count)
                Me.lblT.ForeColor = Drawing.Color.Red
                Me.lblPercentDisplay.Text = strDisplay
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub lblT_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblT.MouseLeave
        Me.lblPercentDisplay.Text = ""
        Me.lblT.ForeColor = Drawing.Color.Black
    End Sub

#End Region

End Class

Partial Public Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

    '------------------------------------------------------------
    Private Sub lblY_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblY.MouseMove
        '------------------------------------------------------------

        Dim strOutput As String

        ' Reading the counts from mobjCharPercentages is inside the Try, so a failure there also
        ' ends in the message box rather than leaving the handler.
        Try
            ' Until mobjCharPercentages is set, moving over any key does nothing, and no exception
            ' is raised for the missing object.
            If Not IsNothing(mobjCharPercentages) Then
                ' With zero tries nothing happens. GetPercentage is never called, the key stays
                ' black, and the caption keeps whatever it had, normally empty after the last
                ' MouseLeave.
                If mobjCharPercentages.Y_Count > 0 Then
                    ' The text is built before the colour or caption changes, so if building it
                    ' throws, the key does not turn red and the caption is left as it was. For
                    ' example, Y_Correct 3 and Y_Count 4 give "Key Y   3/4 " followed by what
                    ' GetPercentage returns.
                    strOutput = "Key Y   " & mobjCharPercentages.Y_Correct & "/" & mobjCharPercentages.Y_Count & " " &
                                GetPercentage(mobjCharPercentages.Y_Correct, mobjCharPercentages.Y_Count)

                    ' MouseMove fires on every pointer movement over the label, so this colour and
                    ' the caption below are set again and again. Setting them repeatedly has no
                    ' further effect.
                    Me.lblY.ForeColor = Color.Red

                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            ' Any exception raised while reading the counts, building the text or showing it is
            ' reported in a modal message box instead of leaving the event handler.
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblY_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblY.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        ' MouseLeave runs whether or not MouseMove showed anything, so the caption is cleared and
        ' the key set to black even for a key with zero tries. The colour is always black, not
        ' whatever colour the label had before.
        Me.lblY.ForeColor = Color.Black

    End Sub

    '------------------------------------------------------------
    Private Sub lblU_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblU.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                ' The rule is the same as for every key: a zero count leaves the key black and the
                ' caption as it was.
                If mobjCharPercentages.U_Count > 0 Then
                    strOutput = "Key U   " & mobjCharPercentages.U_Correct & "/" & mobjCharPercentages.U_Count & " " &
                                GetPercentage(mobjCharPercentages.U_Correct, mobjCharPercentages.U_Count)

                    Me.lblU.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblU_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblU.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblU.ForeColor = Color.Black
    End Sub


    '------------------------------------------------------------
    Private Sub lblI_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblI.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.I_Count > 0 Then
                    strOutput = "Key I   " & mobjCharPercentages.I_Correct & "/" & mobjCharPercentages.I_Count & " " &
                                GetPercentage(mobjCharPercentages.I_Correct, mobjCharPercentages.I_Count)

                    Me.lblI.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblI_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblI.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblI.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblO_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblO.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.O_Count > 0 Then
                    strOutput = "Key O   " & mobjCharPercentages.O_Correct & "/" & mobjCharPercentages.O_Count & " " &
                                GetPercentage(mobjCharPercentages.O_Correct, mobjCharPercentages.O_Count)

                    Me.lblO.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblO_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblO.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblO.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblP.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.P_Count > 0 Then
                    strOutput = "Key P   " & mobjCharPercentages.P_Correct & "/" & mobjCharPercentages.P_Count & " " &
                                GetPercentage(mobjCharPercentages.P_Correct, mobjCharPercentages.P_Count)

                    Me.lblP.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblP.MouseLeave
        '-----------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblP.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblLeftBracket_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblLeftBracket.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.LeftBracket_Count > 0 Then
                    ' The bracket keys show their own character in the caption, while Comma and
                    ' Period are spelled out as words.
                    strOutput = "Key [   " & mobjCharPercentages.LeftBracket_Correct & "/" & mobjCharPercentages.LeftBracket_Count & " " &
                                GetPercentage(mobjCharPercentages.LeftBracket_Correct, mobjCharPercentages.LeftBracket_Count)

                    Me.lblLeftBracket.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblLeftBracket_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLeftBracket.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblLeftBracket.ForeColor = Color.Black
    End Sub
    '------------------------------------------------------------
    Private Sub lblRightBracket_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblRightBracket.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.RightBracket_Count > 0 Then
                    strOutput = "Key ]   " & mobjCharPercentages.RightBracket_Correct & "/" & mobjCharPercentages.RightBracket_Count & " " &
                                GetPercentage(mobjCharPercentages.RightBracket_Correct, mobjCharPercentages.RightBracket_Count)

                    Me.lblRightBracket.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblRightBracket_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRightBracket.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblRightBracket.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblBackSlash_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblBackSlash.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.BackSlash_Count > 0 Then
                    ' A backslash in a Visual Basic string literal has no escape meaning, so this
                    ' caption shows a single backslash.
                    strOutput = "Key \   " & mobjCharPercentages.BackSlash_Correct & "/" & mobjCharPercentages.BackSlash_Count & " " &
                                GetPercentage(mobjCharPercentages.BackSlash_Correct, mobjCharPercentages.BackSlash_Count)

                    Me.lblBackSlash.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    '------------------------------------------------------------
    Private Sub lblBackSlash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBackSlash.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblBackSlash.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblShift1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblShift1.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then

                ' Both Shift labels read the same Shift_Count and Shift_Correct, so hovering
                ' either one shows identical numbers. Only the hovered label turns red.
                If mobjCharPercentages.Shift_Count > 0 Then
                    ' The caption says "Key Shift" for both Shift labels, so the text alone does
                    ' not tell which Shift is under the pointer.
                    strOutput = "Key Shift   " & mobjCharPercentages.Shift_Correct & "/" & mobjCharPercentages.Shift_Count & " " &
                                GetPercentage(mobjCharPercentages.Shift_Correct, mobjCharPercentages.Shift_Count)
                    Me.lblShift1.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub lblShift1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShift1.MouseLeave
        Me.lblPercentDisplay.Text = ""
        ' Setting black here undoes the red from lblShift1_MouseMove only. Leaving one Shift label
        ' for the other clears the caption, and then the other label's MouseMove fills it again
        ' with the same shared numbers.
        Me.lblShift1.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblShift2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblShift2.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then

                ' This uses the same shared Shift tally as lblShift1, so any change to which Shift
                ' values are shown must be made in both handlers.
                If mobjCharPercentages.Shift_Count > 0 Then
                    strOutput = "Key Shift   " & mobjCharPercentages.Shift_Correct & "/" & mobjCharPercentages.Shift_Count & " " &
                                GetPercentage(mobjCharPercentages.Shift_Correct, mobjCharPercentages.Shift_Count)

                    Me.lblShift2.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblShift2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShift2.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblShift2.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblZ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblZ.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.Z_Count > 0 Then
                    strOutput = "Key Z   " & mobjCharPercentages.Z_Correct & "/" & mobjCharPercentages.Z_Count & " " &
                                GetPercentage(mobjCharPercentages.Z_Correct, mobjCharPercentages.Z_Count)

                    Me.lblZ.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblZ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZ.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblZ.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblX_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblX.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.X_Count > 0 Then
                    strOutput = "Key X   " & mobjCharPercentages.X_Correct & "/" & mobjCharPercentages.X_Count & " " &
                                GetPercentage(mobjCharPercentages.X_Correct, mobjCharPercentages.X_Count)

                    Me.lblX.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblX.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblX.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblC_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblC.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.C_Count > 0 Then
                    strOutput = "Key C   " & mobjCharPercentages.C_Correct & "/" & mobjCharPercentages.C_Count & " " &
                                GetPercentage(mobjCharPercentages.C_Correct, mobjCharPercentages.C_Count)

                    Me.lblC.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblC_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblC.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblC.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblV_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblV.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.V_Count > 0 Then
                    strOutput = "Key V   " & mobjCharPercentages.V_Correct & "/" & mobjCharPercentages.V_Count & " " &
                                GetPercentage(mobjCharPercentages.V_Correct, mobjCharPercentages.V_Count)

                    Me.lblV.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblV_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblV.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblB_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblB.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.B_Count > 0 Then
                    strOutput = "Key B   " & mobjCharPercentages.B_Correct & "/" & mobjCharPercentages.B_Count & " " &
                                GetPercentage(mobjCharPercentages.B_Correct, mobjCharPercentages.B_Count)

                    Me.lblB.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblB_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblB.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblB.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblN_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblN.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.N_Count > 0 Then
                    strOutput = "Key N   " & mobjCharPercentages.N_Correct & "/" & mobjCharPercentages.N_Count & " " &
                                GetPercentage(mobjCharPercentages.N_Correct, mobjCharPercentages.N_Count)

                    Me.lblN.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    '------------------------------------------------------------
    Private Sub lblN_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblN.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblN.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblM_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblM.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.M_Count > 0 Then
                    strOutput = "Key M   " & mobjCharPercentages.M_Correct & "/" & mobjCharPercentages.M_Count & " " &
                                GetPercentage(mobjCharPercentages.M_Correct, mobjCharPercentages.M_Count)

                    Me.lblM.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblM_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblM.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblM.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblComma_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblComma.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.Comma_Count > 0 Then
                    ' This key is spelled out as "Comma", unlike the bracket and backslash keys,
                    ' which show the character itself.
                    strOutput = "Key Comma   " & mobjCharPercentages.Comma_Correct & "/" & mobjCharPercentages.Comma_Count & " " &
                                GetPercentage(mobjCharPercentages.Comma_Correct, mobjCharPercentages.Comma_Count)

                    Me.lblComma.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblComma_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblComma.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblComma.ForeColor = Color.Black
    End Sub

    '------------------------------------------------------------
    Private Sub lblPeriod_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPeriod.MouseMove
        '------------------------------------------------------------
        Dim strOutput As String

        Try
            If Not IsNothing(mobjCharPercentages) Then
                If mobjCharPercentages.Period_Count > 0 Then
                    ' This key is spelled out as "Period", so the caption reads "Key Period   "
                    ' followed by the correct count, a slash, the try count, a space and the
                    ' percentage.
                    strOutput = "Key Period   " & mobjCharPercentages.Period_Correct & "/" & mobjCharPercentages.Period_Count & " " &
                                GetPercentage(mobjCharPercentages.Period_Correct, mobjCharPercentages.Period_Count)

                    Me.lblPeriod.ForeColor = Color.Red
                    lblPercentDisplay.Text = strOutput
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '------------------------------------------------------------
    Private Sub lblPeriod_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPeriod.MouseLeave
        '------------------------------------------------------------
        Me.lblPercentDisplay.Text = ""
        Me.lblPeriod.ForeColor = Color.Black
    End Sub

End Class

Partial Public Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' MouseMove fires again with each pointer movement over the label, so the text is rebuilt from
    ''' the current counts every time. Counts that change while the pointer rests on a key appear on
    ''' the next movement.
    ''' </summary>
    Private Sub lblForwardSlash_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblForwardSlash.MouseMove
        Try
            ' AndAlso short-circuits, so the count is never read while the object is Nothing. A
            ' key with no presses keeps its colour and leaves the readout as it was, and
            ' GetPercentage is never called with a zero count.
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.ForwardSlash_Count > 0 Then
                ' With ForwardSlash_Correct = 8 and ForwardSlash_Count = 10 this gives "Key /
                ' 8/10 " followed by GetPercentage(8, 10). Every handler uses this layout: name,
                ' three spaces, correct/total, one space, percentage.
                Dim strPercentInfo As String = "Key /   " & mobjCharPercentages.ForwardSlash_Correct & "/" & mobjCharPercentages.ForwardSlash_Count & " " & GetPercentage(mobjCharPercentages.ForwardSlash_Correct, mobjCharPercentages.ForwardSlash_Count)

                ' The colour and the text change together, and only after the string is fully
                ' built. An exception while building it therefore leaves the display unchanged.
                lblForwardSlash.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            ' Any exception, from property reads or GetPercentage, is reported as a message box
            ' with the full exception text instead of propagating out of the event handler.
            MsgBox(expError.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' This runs whether or not MouseMove showed anything; clearing an empty readout or
    ''' re-blackening a black label is harmless. When the pointer crosses straight from one key to
    ''' the next, the next key's MouseMove rewrites the readout on its following movement even if
    ''' this clear lands after it.
    ''' </summary>
    Private Sub lblForwardSlash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblForwardSlash.MouseLeave
        lblPercentDisplay.Text = ""
        lblForwardSlash.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Both Control labels read Control_Correct and Control_Count, so they always show identical
    ''' figures. The statistics do not tell the two labels apart.
    ''' </summary>
    Private Sub lblControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblControl1.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Control_Count > 0 Then
                Dim strPercentInfo As String = "Key Control   " & mobjCharPercentages.Control_Correct & "/" & mobjCharPercentages.Control_Count & " " & GetPercentage(mobjCharPercentages.Control_Correct, mobjCharPercentages.Control_Count)

                lblControl1.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try

    End Sub

    Private Sub lblControl1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblControl1.MouseLeave
        lblPercentDisplay.Text = ""
        lblControl1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same figures as lblControl1; only the label that turns red differs.
    ''' </summary>
    Private Sub lblControl2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblControl2.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Control_Count > 0 Then
                Dim strPercentInfo As String = "Key Control   " & mobjCharPercentages.Control_Correct & "/" & mobjCharPercentages.Control_Count & " " & GetPercentage(mobjCharPercentages.Control_Correct, mobjCharPercentages.Control_Count)

                lblControl2.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblControl2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblControl2.MouseLeave
        lblPercentDisplay.Text = ""
        lblControl2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Both Alt labels share Alt_Correct and Alt_Count, so their readouts are always identical.
    ''' </summary>
    Private Sub lblAlt1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAlt1.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Alt_Count > 0 Then
                Dim strPercentInfo As String = "Key Alt   " & mobjCharPercentages.Alt_Correct & "/" & mobjCharPercentages.Alt_Count & " " & GetPercentage(mobjCharPercentages.Alt_Correct, mobjCharPercentages.Alt_Count)

                lblAlt1.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblAlt1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAlt1.MouseLeave
        lblPercentDisplay.Text = ""
        lblAlt1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same figures as lblAlt1; only the highlighted label differs.
    ''' </summary>
    Private Sub lblAlt2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAlt2.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Alt_Count > 0 Then
                Dim strPercentInfo As String = "Key Alt   " & mobjCharPercentages.Alt_Correct & "/" & mobjCharPercentages.Alt_Count & " " & GetPercentage(mobjCharPercentages.Alt_Correct, mobjCharPercentages.Alt_Count)

                lblAlt2.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblAlt2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAlt2.MouseLeave
        lblPercentDisplay.Text = ""
        lblAlt2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The readout spells out "Space" because the character itself would not be visible in the
    ''' text.
    ''' </summary>
    Private Sub lblSpace_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSpace.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Space_Count > 0 Then
                Dim strPercentInfo As String = "Key Space   " & mobjCharPercentages.Space_Correct & "/" & mobjCharPercentages.Space_Count & " " & GetPercentage(mobjCharPercentages.Space_Correct, mobjCharPercentages.Space_Count)

                lblSpace.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblSpace_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpace.MouseLeave
        lblPercentDisplay.Text = ""
        lblSpace.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The readout shows this key as the backtick character rather than the field name.
    ''' </summary>
    Private Sub lblLeftApostrophe_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblLeftApostrophe.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.LeftApostrophe_Count > 0 Then
                Dim strPercentInfo As String = "Key `   " & mobjCharPercentages.LeftApostrophe_Correct & "/" & mobjCharPercentages.LeftApostrophe_Count & " " & GetPercentage(mobjCharPercentages.LeftApostrophe_Correct, mobjCharPercentages.LeftApostrophe_Count)

                lblLeftApostrophe.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblLeftApostrophe_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLeftApostrophe.MouseLeave
        lblPercentDisplay.Text = ""
        lblLeftApostrophe.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The digit labels map to word-named properties, lbl1 to One_ through lbl0 to Zero_. A
    ''' mismatch here would silently show another key's figures.
    ''' </summary>
    Private Sub lbl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl1.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.One_Count > 0 Then
                Dim strPercentInfo As String = "Key 1   " & mobjCharPercentages.One_Correct & "/" & mobjCharPercentages.One_Count & " " & GetPercentage(mobjCharPercentages.One_Correct, mobjCharPercentages.One_Count)

                lbl1.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1.MouseLeave
        lblPercentDisplay.Text = ""
        lbl1.ForeColor = Color.Black
    End Sub

    Private Sub lbl2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl2.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Two_Count > 0 Then
                Dim strPercentInfo As String = "Key 2   " & mobjCharPercentages.Two_Correct & "/" & mobjCharPercentages.Two_Count & " " & GetPercentage(mobjCharPercentages.Two_Correct, mobjCharPercentages.Two_Count)

                lbl2.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl2.MouseLeave
        lblPercentDisplay.Text = ""
        lbl2.ForeColor = Color.Black
    End Sub

    Private Sub lbl3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl3.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Three_Count > 0 Then
                Dim strPercentInfo As String = "Key 3   " & mobjCharPercentages.Three_Correct & "/" & mobjCharPercentages.Three_Count & " " & GetPercentage(mobjCharPercentages.Three_Correct, mobjCharPercentages.Three_Count)

                lbl3.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl3.MouseLeave
        lblPercentDisplay.Text = ""
        lbl3.ForeColor = Color.Black
    End Sub

    Private Sub lbl4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl4.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Four_Count > 0 Then
                Dim strPercentInfo As String = "Key 4   " & mobjCharPercentages.Four_Correct & "/" & mobjCharPercentages.Four_Count & " " & GetPercentage(mobjCharPercentages.Four_Correct, mobjCharPercentages.Four_Count)

                lbl4.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl4.MouseLeave
        lblPercentDisplay.Text = ""
        lbl4.ForeColor = Color.Black
    End Sub

    Private Sub lbl5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl5.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Five_Count > 0 Then
                Dim strPercentInfo As String = "Key 5   " & mobjCharPercentages.Five_Correct & "/" & mobjCharPercentages.Five_Count & " " & GetPercentage(mobjCharPercentages.Five_Correct, mobjCharPercentages.Five_Count)

                lbl5.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl5.MouseLeave
        lblPercentDisplay.Text = ""
        lbl5.ForeColor = Color.Black
    End Sub

    Private Sub lbl6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl6.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Six_Count > 0 Then
                Dim strPercentInfo As String = "Key 6   " & mobjCharPercentages.Six_Correct & "/" & mobjCharPercentages.Six_Count & " " & GetPercentage(mobjCharPercentages.Six_Correct, mobjCharPercentages.Six_Count)

                lbl6.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl6.MouseLeave
        lblPercentDisplay.Text = ""
        lbl6.ForeColor = Color.Black
    End Sub

    Private Sub lbl7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl7.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Seven_Count > 0 Then
                Dim strPercentInfo As String = "Key 7   " & mobjCharPercentages.Seven_Correct & "/" & mobjCharPercentages.Seven_Count & " " & GetPercentage(mobjCharPercentages.Seven_Correct, mobjCharPercentages.Seven_Count)

                lbl7.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl7.MouseLeave
        lblPercentDisplay.Text = ""
        lbl7.ForeColor = Color.Black
    End Sub

    Private Sub lbl8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl8.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Eight_Count > 0 Then
                Dim strPercentInfo As String = "Key 8   " & mobjCharPercentages.Eight_Correct & "/" & mobjCharPercentages.Eight_Count & " " & GetPercentage(mobjCharPercentages.Eight_Correct, mobjCharPercentages.Eight_Count)

                lbl8.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl8.MouseLeave
        lblPercentDisplay.Text = ""
        lbl8.ForeColor = Color.Black
    End Sub

    Private Sub lbl9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl9.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Nine_Count > 0 Then
                Dim strPercentInfo As String = "Key 9   " & mobjCharPercentages.Nine_Correct & "/" & mobjCharPercentages.Nine_Count & " " & GetPercentage(mobjCharPercentages.Nine_Correct, mobjCharPercentages.Nine_Count)

                lbl9.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl9.MouseLeave
        lblPercentDisplay.Text = ""
        lbl9.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' lbl0 reads the Zero_ properties; the 0 label has its own handler like the other digits.
    ''' </summary>
    Private Sub lbl0_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl0.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Zero_Count > 0 Then
                Dim strPercentInfo As String = "Key 0   " & mobjCharPercentages.Zero_Correct & "/" & mobjCharPercentages.Zero_Count & " " & GetPercentage(mobjCharPercentages.Zero_Correct, mobjCharPercentages.Zero_Count)

                lbl0.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lbl0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl0.MouseLeave
        lblPercentDisplay.Text = ""
        lbl0.ForeColor = Color.Black
    End Sub

    Private Sub lblDash_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDash.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Dash_Count > 0 Then
                ' Dash and Equal give both the name and the symbol in parentheses, unlike the
                ' digits, which show only the character.
                Dim strPercentInfo As String = "Key Dash (-)   " & mobjCharPercentages.Dash_Correct & "/" & mobjCharPercentages.Dash_Count & " " & GetPercentage(mobjCharPercentages.Dash_Correct, mobjCharPercentages.Dash_Count)

                lblDash.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblDash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDash.MouseLeave
        lblPercentDisplay.Text = ""
        lblDash.ForeColor = Color.Black
    End Sub

    Private Sub lblEqual_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblEqual.MouseMove
        Try
            If Not IsNothing(mobjCharPercentages) AndAlso mobjCharPercentages.Equal_Count > 0 Then
                ' Same layout as the Dash readout, with the symbol in parentheses after the name.
                Dim strPercentInfo As String = "Key Equal (=)   " & mobjCharPercentages.Equal_Correct & "/" & mobjCharPercentages.Equal_Count & " " & GetPercentage(mobjCharPercentages.Equal_Correct, mobjCharPercentages.Equal_Count)

                lblEqual.ForeColor = Color.Red
                lblPercentDisplay.Text = strPercentInfo
            End If
        Catch expError As Exception
            MsgBox(expError.ToString)
        End Try
    End Sub

    Private Sub lblEqual_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEqual.MouseLeave
        lblPercentDisplay.Text = ""
        lblEqual.ForeColor = Color.Black
    End Sub

End Class

''' <summary>
''' Shared helpers for the forms of a typing program. A module-level list records which forms are
''' open, by name. Key codes are turned into display text, and finger hint images are chosen from an
''' XML file. The module also styles result grids, computes a words-per-minute figure and turns a
''' bitmap into a window region. AddForm, FormLoaded and RemoveForm share mFormsCollection, which
''' stays Nothing until the first AddForm, so the other two treat Nothing as an empty list. The
''' other routines use no module state, and every Try block here only rethrows.
''' </summary>
Module Common

    Public objManageForms As ManageForms

    ''' <summary>
    ''' Created lazily by AddForm; entries are matched only by Form.Name, so two different form
    ''' instances with the same name count as the same form.
    ''' </summary>
    Private mFormsCollection As ManageForms.Forms

    ''' <summary>
    ''' Returns True on the first name match; with no collection or no match the function falls
    ''' through and returns the Boolean default, False.
    ''' </summary>
    Public Function FormLoaded(ByVal frm As Windows.Forms.Form) As Boolean

        Try

            If Not IsNothing(mFormsCollection) Then

                For Each objSingleForm As ManageForms.SingleForm In mFormsCollection

                    If frm.Name = objSingleForm.FormName Then
                        FormLoaded = True
                        Exit Function
                    End If

                Next

            End If


        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Duplicates are not checked, so adding the same form name twice stores two entries, and
    ''' RemoveForm would then have to be called twice before FormLoaded reports False.
    ''' </summary>
    Public Function AddForm(ByVal frm As Windows.Forms.Form)

        Try
            If IsNothing(mFormsCollection) Then
                mFormsCollection = New ManageForms.Forms
            End If

            Dim objSingleForm As New ManageForms.SingleForm
            objSingleForm.FormName = frm.Name
            mFormsCollection.Add(objSingleForm)

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Removes at most one entry, the first with a matching name; an unknown form or an absent
    ''' collection leaves everything unchanged.
    ''' </summary>
    Public Function RemoveForm(ByVal frm As Windows.Forms.Form)

        Try
            If Not IsNothing(mFormsCollection) Then

                For Each objSingleForm As ManageForms.SingleForm In mFormsCollection

                    If frm.Name = objSingleForm.FormName Then
                        ' Exit Function right after Remove ends the For Each before it steps on
                        ' over the collection it has just changed.
                        mFormsCollection.Remove(objSingleForm)
                        Exit Function
                    End If

                Next

            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Maps a key code to the text shown to the user. The named cases are checked first, in order,
    ''' and the first match wins. Shift changes the result only for letters and the 1 key; other
    ''' digits and punctuation come back in their unshifted form.
    ''' </summary>
    Public Function TranslateKeyToCharacter(ByVal intAscii As Integer, ByVal ShiftKey As Boolean) As String

        Try

            Select Case intAscii

                Case CONST_TAB
                    Return "TAB"

                Case CONST_ENTER
                    Return "Enter"

                Case CONST_SHIFT
                    Return "Shift"

                Case CONST_CTRL
                    Return "Control"

                Case CONST_ALT
                    Return "Alt"

                Case CONST_CAPS
                    Return "Caps Lock"

                Case CONST_SPACE
                    Return "Space Bar"

                ' Shift is honoured only for the 1 key, giving "!"; every other digit returns the
                ' digit itself whether or not Shift is held.
                Case CONST_NUMERIC_ZERO To CONST_NUMERIC_NINE

                    If intAscii = CONST_NUMERIC_ONE Then 'One

                        If ShiftKey = True Then

                            Return "!"

                        Else

                            Return "1"

                        End If

                    ElseIf intAscii = CONST_NUMERIC_TWO Then 'Two

                        Return "2"

                    ElseIf intAscii = CONST_NUMERIC_THREE Then 'Three

                        Return "3"

                    ElseIf intAscii = CONST_NUMERIC_FOUR Then 'Four

                        Return "4"

                    ElseIf intAscii = CONST_NUMERIC_FIVE Then 'Five

                        Return "5"

                    ElseIf intAscii = CONST_NUMERIC_SIX Then 'Six

                        Return "6"

                    ElseIf intAscii = CONST_NUMERIC_SEVEN Then 'Seven

                        Return "7"

                    ElseIf intAscii = CONST_NUMERIC_EIGHT Then 'Eight

                        Return "8"

                    ElseIf intAscii = CONST_NUMERIC_NINE Then 'Nine

                        Return "9"

                    ElseIf intAscii = CONST_NUMERIC_ZERO Then 'Zero

                        Return "0"

                    End If


                Case CONST_SEMICOLON

                    Return ";" ' semi-colon

                Case CONST_EQUAL

                    Return "=" ' equal sign

                Case CONST_DASH

                    Return "-" ' hyphen

                Case CONST_LEFT_APOSTROPHE

                    Return "`" ' grave accent

                Case CONST_LEFT_SQUARE_BRACKET

                    Return "[" ' Open Bracket

                Case CONST_RIGHT_SQUARE_BRACKET

                    Return "]" 'close bracket

                Case CONST_APOSTROPHE

                    Return "'" 'Single Quote

                Case CONST_FORWARDSLASH

                    Return "/" ' Forward slash

                Case CONST_BACKSLASH

                    Return "\" ' Back Slash

                Case CONST_PERIOD

                    Return "." ' period

                Case CONST_COMMA

                    Return "," 'comma

                ' Key codes 65 to 90 are the letters A to Z, and they equal the uppercase ASCII
                ' codes. With Shift, 65 gives "A"; without Shift, 32 is added, so 65 becomes 97,
                ' which gives "a".
                Case 65 To 90

                    If ShiftKey Then

                        Return Chr(intAscii)

                    Else

                        Return Chr(intAscii + 32)

                    End If

                ' Any other key, such as Backspace, an arrow or a keypad digit, gives its key name,
                ' for example "Back" or "NumPad1".
                Case Else

                    Return CType(intAscii, Windows.Forms.Keys).ToString

            End Select

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Reloads Config.xml from the Configuration folder under the startup path on every call. It
    ''' selects the FingerPositions rows whose Key equals pAsciiValue and shows the image for the
    ''' finger named in each row. If several rows match, the last one sets the final image. If there
    ''' is no row, or the Finger value is not listed, the picture box keeps its current image.
    ''' </summary>
    Public Sub Set_FingerPosition(ByRef pFingerPos As Windows.Forms.PictureBox, ByVal pImageList As Windows.Forms.ImageList, ByVal pAsciiValue As String)

        Dim objFingerPostions As FingerPositions
        Dim objFingerPositionsRow As FingerPositions.FingerPositionsRow

        Dim drFingerRows() As DataRow

        Try

            If System.IO.File.Exists(Application.StartupPath & "\Configuration\Config.xml") Then

                objFingerPostions = New FingerPositions

                objFingerPostions.ReadXml(Application.StartupPath & "\Configuration\Config.xml")

                ' Doubling each single quote keeps it literal inside the quoted filter value, so a
                ' key of ' becomes the filter Key=''''.
                drFingerRows = objFingerPostions.FingerPositions.Select("Key='" & Replace(pAsciiValue, "'", "''") & "'")

                For Each objFingerPositionsRow In drFingerRows

                    ' The image list order must match these fixed indexes, which are not
                    ' sequential for the combined entries: Left1Right5 uses 10, Left5Right1 uses
                    ' 11 and Left2Right4 uses 12.
                    Select Case objFingerPositionsRow.Finger

                        Case "Left1"

                            pFingerPos.Image = pImageList.Images(0)

                        Case "Left2"

                            pFingerPos.Image = pImageList.Images(1)

                        Case "Left3"

                            pFingerPos.Image = pImageList.Images(2)

                        Case "Left4"

                            pFingerPos.Image = pImageList.Images(3)

                        Case "Left5"

                            pFingerPos.Image = pImageList.Images(4)

                        Case "Left5Right1"

                            pFingerPos.Image = pImageList.Images(11)

                        Case "Right1"

                            pFingerPos.Image = pImageList.Images(5)

                        Case "Right2"

                            pFingerPos.Image = pImageList.Images(6)

                        Case "Right3"

                            pFingerPos.Image = pImageList.Images(7)

                        Case "Right4"

                            pFingerPos.Image = pImageList.Images(8)

                        Case "Right5"

                            pFingerPos.Image = pImageList.Images(9)

                        Case "Left1Right5"

                            pFingerPos.Image = pImageList.Images(10)

                        Case "Left2Right4"

                            pFingerPos.Image = pImageList.Images(12)

                    End Select

                Next

            Else

                ' A missing file only shows a message; the image is left as it was and no
                ' exception is raised.
                MsgBox("Finger Positioning XML file is missing.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Besides toggling Enabled, sets the back colour to White or Gainsboro so the state stays
    ''' visible.
    ''' </summary>
    Public Sub Enable_Disable_Textbox(ByVal txt As Windows.Forms.TextBox, ByVal Enabled As Boolean)

        Try

            If Enabled = True Then

                txt.Enabled = True
                txt.BackColor = Color.White

            Else

                txt.Enabled = False
                txt.BackColor = Color.Gainsboro

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Adds a read-only, yellow-highlight table style for MappingTableName only if the grid has no
    ''' style with that mapping name yet; an existing style is left untouched. The column settings
    ''' index 0 and 1, so the style must hold at least two column styles once it has been added to
    ''' the grid.
    ''' </summary>
    Public Sub FormatWordSummaryGrid(ByRef pDatagrid As Windows.Forms.DataGrid, ByVal MappingTableName As String, Optional ByVal blnFromPracticeScreen As Boolean = False)

        Dim objDatagridGridTableStyle, objDatagridGridTableStyleTemp As Windows.Forms.DataGridTableStyle
        Dim blnTableStyle As Boolean

        Try

            objDatagridGridTableStyleTemp = New Windows.Forms.DataGridTableStyle

            For Each objDatagridGridTableStyle In pDatagrid.TableStyles

                If objDatagridGridTableStyle.MappingName = MappingTableName Then
                    blnTableStyle = True
                End If

            Next

            If blnTableStyle = False Then

                objDatagridGridTableStyleTemp.MappingName = MappingTableName

                ' The style is added before its column styles are read, because the column
                ' indexing below needs column styles already present in the style.
                pDatagrid.TableStyles.Add(objDatagridGridTableStyleTemp)

                objDatagridGridTableStyleTemp.SelectionBackColor = System.Drawing.Color.Yellow
                objDatagridGridTableStyleTemp.SelectionForeColor = System.Drawing.Color.Black
                objDatagridGridTableStyleTemp.AlternatingBackColor = System.Drawing.Color.LightYellow
                objDatagridGridTableStyleTemp.ReadOnly = True

                ' The two branches differ only in the Word column width: 86 pixels by default, 85
                ' pixels when called from the practice screen.
                If blnFromPracticeScreen = False Then

                    objDatagridGridTableStyleTemp.GridColumnStyles(0).HeaderText = "Word"
                    objDatagridGridTableStyleTemp.GridColumnStyles(0).Width = 86
                    objDatagridGridTableStyleTemp.GridColumnStyles(0).Alignment = Windows.Forms.HorizontalAlignment.Left

                    objDatagridGridTableStyleTemp.GridColumnStyles(1).HeaderText = "Result"
                    objDatagridGridTableStyleTemp.GridColumnStyles(1).Width = 44
                    objDatagridGridTableStyleTemp.GridColumnStyles(1).Alignment = Windows.Forms.HorizontalAlignment.Center

                Else

                    objDatagridGridTableStyleTemp.GridColumnStyles(0).HeaderText = "Word"
                    objDatagridGridTableStyleTemp.GridColumnStyles(0).Width = 85
                    objDatagridGridTableStyleTemp.GridColumnStyles(0).Alignment = Windows.Forms.HorizontalAlignment.Left

                    objDatagridGridTableStyleTemp.GridColumnStyles(1).HeaderText = "Result"
                    objDatagridGridTableStyleTemp.GridColumnStyles(1).Width = 44
                    objDatagridGridTableStyleTemp.GridColumnStyles(1).Alignment = Windows.Forms.HorizontalAlignment.Center

                End If


            End If


        Catch ex As Exception
            Throw ex
        Finally

            ' Only a style that was not added is disposed; an added one stays in use by the grid.
            If Not IsNothing(objDatagridGridTableStyleTemp) And blnTableStyle Then
                objDatagridGridTableStyleTemp.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as FormatWordSummaryGrid, with an 82-pixel Word column; blnFromPracticeScreen
    ''' is accepted but does not change the result.
    ''' </summary>
    Public Sub FormatParagraphWordSummaryGrid(ByRef pDatagrid As Windows.Forms.DataGrid, ByVal MappingTableName As String, Optional ByVal blnFromPracticeScreen As Boolean = False)

        Dim objDatagridGridTableStyle, objDatagridGridTableStyleTemp As Windows.Forms.DataGridTableStyle
        Dim blnTableStyle As Boolean

        Try

            objDatagridGridTableStyleTemp = New Windows.Forms.DataGridTableStyle

            For Each objDatagridGridTableStyle In pDatagrid.TableStyles

                If objDatagridGridTableStyle.MappingName = MappingTableName Then
                    blnTableStyle = True
                End If

            Next

            If blnTableStyle = False Then

                objDatagridGridTableStyleTemp.MappingName = MappingTableName

                pDatagrid.TableStyles.Add(objDatagridGridTableStyleTemp)

                objDatagridGridTableStyleTemp.SelectionBackColor = System.Drawing.Color.Yellow
                objDatagridGridTableStyleTemp.SelectionForeColor = System.Drawing.Color.Black
                objDatagridGridTableStyleTemp.AlternatingBackColor = System.Drawing.Color.LightYellow
                objDatagridGridTableStyleTemp.ReadOnly = True

                objDatagridGridTableStyleTemp.GridColumnStyles(0).HeaderText = "Word"
                objDatagridGridTableStyleTemp.GridColumnStyles(0).Width = 82
                objDatagridGridTableStyleTemp.GridColumnStyles(0).Alignment = Windows.Forms.HorizontalAlignment.Left

                objDatagridGridTableStyleTemp.GridColumnStyles(1).HeaderText = "Result"
                objDatagridGridTableStyleTemp.GridColumnStyles(1).Width = 44
                objDatagridGridTableStyleTemp.GridColumnStyles(1).Alignment = Windows.Forms.HorizontalAlignment.Center

            End If


        Catch ex As Exception
            Throw ex
        Finally

            ' Only a style that was not added is disposed; an added one stays in use by the grid.
            If Not IsNothing(objDatagridGridTableStyleTemp) And blnTableStyle Then
                objDatagridGridTableStyleTemp.Dispose()
            End If

        End Try

    End Sub

    Public Function Calculate_SkillLevel()

        Try

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Counts five expected characters as one word, subtracts one whole word per error, and scales
    ''' by 60 divided by dblSentenceTime, treating that time as seconds. Example: 50 characters, 2
    ''' errors and 30 seconds give (10 - 2) * 2 = 16. More errors than words gives a negative
    ''' result. A time of zero makes the factor infinite, and CInt then throws an OverflowException.
    ''' </summary>
    Public Function Calculate_WPM(ByVal intExpectedCharLength As Integer, ByVal intErrorCount As Integer, ByVal dblSentenceTime As Double) As Integer
        ' Description: To calculate the words per minute for a sentence
        Try

            Return CInt((((intExpectedCharLength / 5) - intErrorCount) * (60 / dblSentenceTime)))

        Catch ex As Exception
            Throw ex
        End Try

    End Function


    ''' <summary>
    ''' Each call creates a new ToolTip component, so calling it again on the same control attaches
    ''' another ToolTip instead of replacing the first text.
    ''' </summary>
    Public Sub SetToolTip(ByVal objControl As Windows.Forms.Control, ByVal strToolTip As String)

        Try
            Dim ttpToolTip As New Windows.Forms.ToolTip
            ttpToolTip.SetToolTip(objControl, strToolTip)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub


    ''' <summary>
    ''' Builds a region that covers every pixel differing from bg_color. Each row is scanned left to
    ''' right, and each unbroken run of such pixels is unioned in as a rectangle one pixel high. A
    ''' bitmap made entirely of bg_color gives an empty region.
    ''' </summary>
    Public Function GetRegion(ByVal bm As Bitmap, ByVal bg_color As Color) As Region

        Dim reg As New Region
        reg.MakeEmpty()

        Dim run_rect As New Rectangle
        Dim in_run As Boolean = False
        Dim x As Integer
        Dim y As Integer

        For y = 0 To bm.Height - 1

            For x = 0 To bm.Width - 1

                ' in_run is True while scanning a run of pixels that differ from bg_color.
                If Not in_run Then

                    If Not bm.GetPixel(x, y).Equals(bg_color) Then

                        in_run = True

                        run_rect.X = x
                        run_rect.Y = y
                        run_rect.Height = 1

                    End If

                Else

                    If bm.GetPixel(x, y).Equals(bg_color) Then

                        in_run = False

                        ' The run ends at the first background pixel, so its width excludes that
                        ' pixel. Example: a run from x=1 ending at background x=4 gives X=1,
                        ' Width=3.
                        run_rect.Width = x - run_rect.X
                        reg.Union(run_rect)

                    End If

                End If

            Next x

            ' A run that reaches the right edge has no background pixel to close it, so it is
            ' closed here with width bm.Width - X before the next row starts.
            If in_run Then

                in_run = False
                run_rect.Width = bm.Width - run_rect.X
                reg.Union(run_rect)

            End If

        Next y

        Return reg

    End Function

End Module

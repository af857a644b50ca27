''' <summary>
''' The saved-results screen's "Overall Progress" graphs: each practice's value, in practice order, as a
''' line over a ten-by-ten grid. Width and Height are the graph's drawing scale, fitted to the picture box.
''' </summary>
Public Module ManageGraph

    Public Sub WriteGraphData(ByVal pic As PictureBox, ByVal Width As Integer, ByVal Height As Integer, ByVal GridPen As Pen, ByVal LinePen As Pen, ByVal Table As SavedPracticeDisplay.SavedPracticeDataTable)
        Dim values As New ArrayList
        For Each r As SavedPracticeDisplay.SavedPracticeRow In Table.Rows
            values.Add(Val(Replace(r.Accuracy, "%", "")))  '"94.00%" is 94
        Next
        DrawGraph(pic, Width, Height, GridPen, LinePen, values, 100, "%")
    End Sub

    Public Sub WriteSentenceGraphData(ByVal pic As PictureBox, ByVal Width As Integer, ByVal Height As Integer, ByVal GridPen As Pen, ByVal LinePen As Pen, ByVal Table As SavedSentencePracticeDisplay.SavedSentencePracticeDataTable)
        Dim values As New ArrayList
        For Each r As SavedSentencePracticeDisplay.SavedSentencePracticeRow In Table.Rows
            values.Add(CDbl(r.WPM))
        Next
        DrawGraph(pic, Width, Height, GridPen, LinePen, values, 125, " WPM")
    End Sub

    Public Sub WriteParagraphGraphData(ByVal pic As PictureBox, ByVal Width As Integer, ByVal Height As Integer, ByVal GridPen As Pen, ByVal LinePen As Pen, ByVal Table As SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayDataTable)
        Dim values As New ArrayList
        For Each r As SavedParagraphPracticeDisplay.SavedParagraphPracticeDisplayRow In Table.Rows
            If IsNumeric(r.WPM) Then values.Add(CDbl(r.WPM)) 'a practice saved with "N/A" has no point
        Next
        DrawGraph(pic, Width, Height, GridPen, LinePen, values, 125, " WPM")
    End Sub

    ''' <summary>
    ''' The scale runs from 0 to Max (or to the highest value, if higher); the top value is written in
    ''' the corner.
    ''' </summary>
    Private Sub DrawGraph(ByVal pic As PictureBox, ByVal w As Integer, ByVal h As Integer, ByVal GridPen As Pen, ByVal LinePen As Pen, ByVal values As ArrayList, ByVal Max As Double, ByVal Unit As String)
        Const MARGIN As Single = 4
        Dim bmp As New Bitmap(pic.ClientSize.Width, pic.ClientSize.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim pts(values.Count - 1) As PointF
        Dim i As Integer

        For Each v As Double In values
            If v > Max Then Max = v
        Next
        g.ScaleTransform(CSng(bmp.Width / w), CSng(bmp.Height / h))
        For i = 0 To 10
            g.DrawLine(GridPen, MARGIN, MARGIN + i * (h - 2 * MARGIN) / 10, w - MARGIN, MARGIN + i * (h - 2 * MARGIN) / 10)
            g.DrawLine(GridPen, MARGIN + i * (w - 2 * MARGIN) / 10, MARGIN, MARGIN + i * (w - 2 * MARGIN) / 10, h - MARGIN)
        Next
        For i = 0 To values.Count - 1
            pts(i) = New PointF(CSng(MARGIN + IIf(values.Count = 1, (w - 2 * MARGIN) / 2, i * (w - 2 * MARGIN) / Math.Max(values.Count - 1, 1))), _
                                CSng(h - MARGIN - values(i) / Max * (h - 2 * MARGIN)))
        Next
        If values.Count = 1 Then
            g.DrawEllipse(LinePen, pts(0).X - 2, pts(0).Y - 2, 4, 4)
        ElseIf values.Count > 1 Then
            g.DrawLines(LinePen, pts)
        End If
        g.ResetTransform()
        g.DrawString(Max & Unit, pic.Font, Brushes.DimGray, MARGIN, MARGIN)
        g.Dispose()

        If Not IsNothing(pic.Image) Then pic.Image.Dispose()
        pic.Image = bmp
    End Sub

End Module

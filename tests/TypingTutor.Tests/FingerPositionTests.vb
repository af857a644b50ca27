''' <summary>
''' The finger table (Configuration\Config.xml), the finger pictures and the Review Finger Positioning screen.
''' </summary>
Public Class FingerPositionTests

    ''' <summary>
    ''' Copies both images into Bitmaps and compares them pixel by pixel. Images of different sizes
    ''' fail at once, so the stored list image and the one on screen match only when every pixel
    ''' colour is equal.
    ''' </summary>
    Private Shared Function SameImage(ByVal a As Image, ByVal b As Image) As Boolean
        Dim x As New Bitmap(a), y As New Bitmap(b)
        If x.Size <> y.Size Then Return False
        For i As Integer = 0 To x.Width - 1
            For j As Integer = 0 To x.Height - 1
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact()>
    Public Sub EachKeyShowsItsNameFingerAndKeyboardMark()
        Dim main As frmMain = NewMainWindow("")
        main.mnuReviewFingerPositions.PerformClick()
        Dim frm As frmReviewFingerPositions = main.MdiChildren.OfType(Of frmReviewFingerPositions).Single
        Assert.Equal(14, frm.ilFingerPositioning.Images.Count)
        ' Before any key is pressed, the placement picture already equals the last image in the
        ' list, index 13.
        Assert.True(SameImage(frm.ilFingerPositioning.Images(13), frm.pFingerPlacement.Image))

        Dim kb As KeyBoardDisplay = frm.KeyBoardDisplay
        ' Each case gives the key to press, the text txtKey should then show, the image index
        ' expected, and the names of the keyboard labels turned red. The names are space-joined in
        ' sorted order, so Shift lights both of its labels.
        Dim cases As Object()() = {New Object() {Keys.A, "A", 0, "lbl65"}, New Object() {Keys.J, "J", 6, "lbl74"}, _
            New Object() {Keys.Space, "SPACE BAR", 11, "lbl32"}, New Object() {Keys.ShiftKey, "SHIFT", 10, "lbl16 lbl16a"}}
        For Each c As Object() In cases
            PressKey(frm.txtKey, CType(c(0), Keys))
            Assert.Equal(c(1), frm.txtKey.Text)
            Assert.True(SameImage(frm.ilFingerPositioning.Images(CInt(c(2))), frm.pFingerPlacement.Image), CStr(c(1)))
            ' The red labels' names are sorted before joining, so the result does not depend on
            ' the order of the controls.
            Assert.Equal(c(3), String.Join(" ", kb.gbKeyboard.Controls.OfType(Of Label).Where(Function(l) l.ForeColor = Color.Red).Select(Function(l) l.Name).OrderBy(Function(n) n)))
        Next

        ' A key the screen does not take changes nothing.
        Dim img As Image = frm.pFingerPlacement.Image
        ' F1 is not taken, so the text left by the last case, SHIFT, remains and the very same
        ' Image object stays shown.
        PressKey(frm.txtKey, Keys.F1)
        Assert.Equal("SHIFT", frm.txtKey.Text)
        Assert.Same(img, frm.pFingerPlacement.Image)
        main.Close()
    End Sub

    <Fact()>
    Public Sub TheTableChoosesThePictureAndAKeyWithoutARowKeepsIt()
        Using frm As New frmReviewFingerPositions
            Dim pic As New PictureBox
            ' The finger table maps the key code "191" to image 9. "9" has no row, so the picture
            ' box keeps the same Image object.
            Common.Set_FingerPosition(pic, frm.ilFingerPositioning, "191")
            Assert.True(SameImage(frm.ilFingerPositioning.Images(9), pic.Image))
            Dim img As Image = pic.Image
            Common.Set_FingerPosition(pic, frm.ilFingerPositioning, "9")
            Assert.Same(img, pic.Image)
        End Using
    End Sub

End Class

''' <summary>
''' Adds a hidden progress bar and link label as child controls, then moves the progress bar over
''' any owner-drawn panel and shows it.
''' </summary>
Public Class CustomStatusBar
    Inherits StatusBar

    Public progressBar As New ProgressBar()
    Public WebAddress As New LinkLabel()

    Public Sub New()
        MyBase.New()

        progressBar.Hide()
        WebAddress.Hide()

        Controls.Add(progressBar)
        Controls.Add(WebAddress)
    End Sub

    ''' <summary>
    ''' With several owner-drawn panels, the bar ends over whichever panel was drawn last.
    ''' </summary>
    Private Sub Reposition(ByVal sender As Object, ByVal sbdevent As StatusBarDrawItemEventArgs) Handles MyBase.DrawItem
        progressBar.Location = New Point(sbdevent.Bounds.X, sbdevent.Bounds.Y)
        progressBar.Size = New Size(sbdevent.Bounds.Width, sbdevent.Bounds.Height)
        progressBar.Show()
    End Sub

End Class

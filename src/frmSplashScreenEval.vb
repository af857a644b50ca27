''' <summary>
''' Expired must be set before the form is shown, because Load reads it once to choose between the
''' trial-count display and the expired display.
''' </summary>
Public Class frmSplashScreenEval
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Counts timer ticks; the form closes itself on the fifth tick.
    ''' </summary>
    Private mlngCount As Long
    Private mblnExpired As Boolean
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Public Property Expired() As Boolean
        Get
            Return mblnExpired
        End Get
        Set(ByVal Value As Boolean)
            mblnExpired = Value
        End Set
    End Property

    Private Sub frmSplashScreenEval_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim lngTrialExecutionCount As Integer
            Dim objUtilities As New HS.Utilities.Shareware

            lblProgressBar_Top.Width = 0
            lblProgressBar_Back.Visible = True
            lblProgressBar_Top.Visible = True

            If Not (Expired) Then
                lngTrialExecutionCount = objUtilities.GetTrialExecutionCount
                lblTrialStatus.Text = "Trial Execution " & lngTrialExecutionCount & " of " & CStr(10)
                ' For example, a count of 3 gives "Trial Execution 3 of 10" and a top bar 30
                ' percent as wide as the back bar, so the bar fills as runs are used.
                lblProgressBar_Top.Width = CInt(lblProgressBar_Back.Width * (lngTrialExecutionCount / CDbl(10)))
                Me.Refresh()
                ' Only the non-expired path starts the timer, so an expired splash stays open
                ' until the user closes it.
                Timer.Start()
            Else
                lblTrialStatus.ForeColor = System.Drawing.Color.Red
                lblTrialStatus.Text = "Trial period has expired"
                ' A full bar signals that every trial run is used.
                lblProgressBar_Top.Width = lblProgressBar_Back.Width
                Me.Refresh()
            End If
        Catch excMain As Exception
            Throw excMain
        End Try
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        mlngCount = mlngCount + 1
        If (mlngCount = 5) Then Me.Close()
    End Sub


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPurchase.Click
        ' Opens the purchase page through the shell's default handler for web addresses.
        System.Diagnostics.Process.Start("http://www.vendor.example/TypingTutor.aspx")
    End Sub
End Class

''' <summary>
''' Shows a splash form whose 100 ms timer fades it in and keeps it on top with a marquee bar until
''' StopSplash is True. StopMe and closing the form stop the timer.
''' </summary>
Public NotInheritable Class SplashScreen1
    ''' <summary>
    ''' Counts ticks from 1 to 100 and wraps to 0, driving both opacity and the bar value.
    ''' </summary>
    Private Ticker As Integer = 0
    Public Mother As System.Windows.Forms.Form

    Private Sub SplashScreen1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        Dim Lp As Integer = 0

        Timer1.Enabled = False
        For Lp = CInt(Me.Opacity) To 0 Step -1
            Me.Opacity = 0
        Next

        Err.Clear()
    End Sub

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        Timer1.Enabled = False
        Timer1.Interval = 100

        ProgressBar1.Maximum = 100
        ProgressBar1.Minimum = 0
        ProgressBar1.MarqueeAnimationSpeed = 40
        ProgressBar1.Style = ProgressBarStyle.Marquee

        ' Centers the label; for example, a 400-wide form with a 150-wide label gives Left 125.
        Label1.Left = (Me.Width - Label1.Width) \ 2

        Timer1.Enabled = True
        Err.Clear()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next

        If StopSplash = True Then
            Me.TopMost = False
            Timer1.Enabled = False
        Else
            Ticker = Ticker + 1
            ' The wrap keeps Ticker inside the bar's 0 to 100 range set in Load.
            If Ticker > 100 Then Ticker = 0

            If Me.Opacity < 1 Then
                ' Opacity rises 0.01 per tick, so Ticker 50 gives 0.5.
                Me.Opacity = Ticker / 100
                If (Ticker Mod 10) = 0 Then Application.DoEvents()
            End If

            Me.BringToFront()
            Me.TopMost = True

            ProgressBar1.Value = Ticker
            If StopSplash = True Then
                Timer1.Enabled = False
            End If
        End If
        Err.Clear()
    End Sub

    Public Sub StopMe()
        On Error Resume Next
        Timer1.Enabled = False
        Err.Clear()
    End Sub

End Class

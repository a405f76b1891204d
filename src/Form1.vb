''' <summary>
''' Flies this form like a sleigh across the primary screen. Load records the screen size and the
''' Delay interval, places the form and starts Tmr. Each Tmr tick moves the form right and up until
''' it passes the right edge. Delay then waits once, places the form again and restarts Tmr unless
''' Pause is set.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Screenwidth = Screen.PrimaryScreen.Bounds.Width
        Screenheight = Screen.PrimaryScreen.Bounds.Height
        Delaytime = Delay.Interval
        PlaceSleigh()
        Form2.Show()
        Tmr.Start()
    End Sub

    ' Just off the left edge, at a random height that keeps the sleigh on the screen.
    Private Sub PlaceSleigh()
        Location = New Point(-Width, RandomH.Next(0, Screenheight - Height))
    End Sub

    Private Sub Tmr_Tick(sender As Object, e As EventArgs) Handles Tmr.Tick
        Left += SleighSpeed
        Top -= SleighClimbSpd
        ' The form started at -Width, so once Left is beyond Screenwidth it is fully off screen.
        If Left > Screenwidth Then
            Tmr.Stop()
            Delay.Start()
        End If
    End Sub

    Private Sub Delay_Tick(sender As Object, e As EventArgs) Handles Delay.Tick
        Delay.Stop()
        PlaceSleigh()
        If Pause = False Then Tmr.Start()
    End Sub

    Private Sub NotifyIcon1_Click(sender As Object, e As EventArgs) Handles NotifyIcon1.Click
        Form2.Opacity = 1
        Form2.Show()
    End Sub

End Class

''' <summary>
''' A control panel for a sleigh animation that runs on Form1. It changes the shared SleighSpeed and
''' Delaytime values from Module1, pauses or resumes Form1.Tmr, and pushes the delay into
''' Form1.Delay's interval. Load copies the current shared values into the controls, so the panel
''' shows state that may have been set elsewhere. The other handlers swap label colors and picture
''' images for hover and press feedback, and one fades the form out before hiding it.
''' </summary>
Public Class Form2

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim result As DialogResult
        result = MessageBox.Show("Exit application?", "Doom Sleigh", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' The tray icon is disposed before End so it leaves the notification area at once, because
        ' End stops the process without the normal form closing events.
        If result = DialogResult.Yes Then Form1.NotifyIcon1.Dispose() : End
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Process.Start("Iexplore.exe", "Http://www.sleighworks.example")
    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' A new local timer is made on every click, so repeated clicks start separate fades on the
        ' same form.
        Dim Timer1 = New Timer()
        ' Opacity is reset to fully opaque so each fade starts from the top; at 0.03 per 10 ms
        ' tick it takes about 34 ticks.
        Opacity = 1
        Timer1.Interval = 10
        Timer1.Start()

        AddHandler Timer1.Tick,
        Sub()
            Opacity -= 0.03
            If Opacity = 0 Then
                Timer1.Stop()
                Me.Hide()
            End If
        End Sub
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Speed is kept between 3 and 20. For example, 19 rises to 20 and shows MAX, and further
        ' clicks change nothing.
        If SleighSpeed < 20 Then
            SleighSpeed += 1
            If SleighSpeed = 20 Then
                Label2.Text = "MAX"
            Else
                Label2.Text = SleighSpeed
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This mirrors the upper bound: 4 drops to 3 and shows Min, and clicks at 3 change
        ' nothing.
        If SleighSpeed > 3 Then
            SleighSpeed -= 1
            If SleighSpeed = 3 Then
                Label2.Text = "Min"
            Else
                Label2.Text = SleighSpeed
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The shared flag must stay in step with whether Form1's main timer is running, since each
        ' click toggles between the two.
        If Pause = False Then
            Form1.Tmr.Stop()
            Pause = True
        Else
            Form1.Tmr.Start()
            Pause = False
        End If
    End Sub

    Private Sub DelaySet_ValueChanged(sender As Object, e As EventArgs) Handles DelaySet.ValueChanged
        ' The spinner holds whole seconds and Delaytime holds milliseconds, so a value of 2 sets a
        ' 2000 ms interval.
        Delaytime = DelaySet.Value * 1000
        Form1.Delay.Interval = Delaytime
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DelaySet.DecimalPlaces = 0
        ' When this differs from the spinner's current value, ValueChanged fires and writes the
        ' same delay back to Form1.Delay.
        DelaySet.Value = Delaytime / 1000
        Label2.Text = SleighSpeed
    End Sub


    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Label1.ForeColor = ColorTranslator.FromHtml("#00FF00")
        Label1.Text = "_"
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = ColorTranslator.FromHtml("#FFFFFF")
        Label1.Text = "O"
    End Sub

    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        Label1.ForeColor = ColorTranslator.FromHtml("#FF0000")
    End Sub

    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label1.MouseUp
        Label1.ForeColor = ColorTranslator.FromHtml("#FFFFFF")
    End Sub


    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        ' B1 is the resting image, B2 the hover image and B3 the pressed image; mouse-up and leave
        ' both return to B1.
        PictureBox2.BackgroundImage = My.Resources.B2
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackgroundImage = My.Resources.B1
    End Sub

    Private Sub PictureBox2_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.BackgroundImage = My.Resources.B1
    End Sub

    Private Sub PictureBox2_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.BackgroundImage = My.Resources.B3
    End Sub

End Class

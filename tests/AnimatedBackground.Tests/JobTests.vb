' Windows Forms wants one thread: every test runs on the same single worker thread, one at a time.
<Assembly: CollectionBehavior(MaxParallelThreads:=1)>

Public Class JobTests

    ''' <summary>
    ''' Every test shares these default instances, so each test puts back any setting it changes.
    ''' </summary>
    Private ReadOnly Sleigh As Form1 = Global.AnimatedBackground.My.Forms.Form1
    Private ReadOnly Panel As Form2 = Global.AnimatedBackground.My.Forms.Form2

    ''' <summary>
    ''' Showing Form1 the first time runs Load, which shows Form2 and starts Tmr.
    ''' </summary>
    Public Sub New()
        Sleigh.Show()
    End Sub

    ''' <summary>
    ''' Runs queued messages, timer ticks included, until done is true or five seconds pass. A
    ''' timeout surfaces as the caller's failing assertion.
    ''' </summary>
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(5)
        Do Until done() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' A click as the user's would raise it: Label and NotifyIcon have no public way to do so.
    Private Shared Sub ClickOn(target As Object)
        target.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Start_ShowsPanelTrayIconAndFlyingSleigh()
        Assert.True(Panel.Visible)
        Assert.True(Sleigh.NotifyIcon1.Visible)
        Assert.True(Sleigh.Tmr.Enabled)
        Assert.Equal(Sleigh.Delay.Interval, Delaytime)
        ' DelaySet holds seconds while Delaytime holds milliseconds, so a value of 7 matches 7000.
        Assert.Equal(Delaytime / 1000, Panel.DelaySet.Value)
    End Sub

    <Fact>
    Public Sub Speed_StopsAtMaxAndMin()
        ' From 18, one Button1 click gives 19 and two more stop at 20 showing MAX. From 4, Button2
        ' stops at 3 showing Min.
        SleighSpeed = 18
        Panel.Button1.PerformClick()
        Assert.Equal("19", Panel.Label2.Text)
        Panel.Button1.PerformClick()
        Panel.Button1.PerformClick()
        Assert.Equal(20, SleighSpeed)
        Assert.Equal("MAX", Panel.Label2.Text)
        SleighSpeed = 4
        Panel.Button2.PerformClick()
        Panel.Button2.PerformClick()
        Assert.Equal(3, SleighSpeed)
        Assert.Equal("Min", Panel.Label2.Text)
        SleighSpeed = 6
    End Sub

    <Fact>
    Public Sub Pause_StopsAndStartsTheFlight()
        Panel.Button3.PerformClick()
        Assert.False(Sleigh.Tmr.Enabled)
        Panel.Button3.PerformClick()
        Assert.True(Sleigh.Tmr.Enabled)
    End Sub

    <Fact>
    Public Sub DelaySet_SecondsReachDelayInterval()
        Panel.DelaySet.Value = 7
        Assert.Equal(7000, Sleigh.Delay.Interval)
        Panel.DelaySet.Value = 5
    End Sub

    <Fact>
    Public Sub Flight_MovesRightAndUpThenWaitsAndStartsAgainUnlessPaused()
        Sleigh.Location = New Drawing.Point(0, 400)
        PumpUntil(Function() Sleigh.Left > 0)
        Assert.True(Sleigh.Left > 0)
        Assert.True(Sleigh.Top < 400)

        ' The next tick pushes the form past the edge, handing over from Tmr to Delay.
        Sleigh.Left = Screenwidth
        PumpUntil(Function() Not Sleigh.Tmr.Enabled)
        Assert.True(Sleigh.Delay.Enabled)

        ' Pausing before Delay fires checks that the form is placed again but stays still.
        Panel.Button3.PerformClick()
        Sleigh.Delay.Interval = 50
        PumpUntil(Function() Not Sleigh.Delay.Enabled)
        Assert.Equal(-Sleigh.Width, Sleigh.Left)
        Assert.InRange(Sleigh.Top, 0, Screenheight - Sleigh.Height)
        Assert.False(Sleigh.Tmr.Enabled)

        ' Unpausing and restoring the interval leave the state Load set up.
        Panel.Button3.PerformClick()
        Sleigh.Delay.Interval = Delaytime
    End Sub

    <Fact>
    Public Sub Label1_FadesPanelAwayAndTrayIconBringsItBack()
        ' Label1 fades the panel until it is hidden at zero opacity. The tray icon click restores
        ' it at once, with no pumping.
        ClickOn(Panel.Label1)
        PumpUntil(Function() Not Panel.Visible)
        Assert.False(Panel.Visible)
        Assert.Equal(0, Panel.Opacity)

        ClickOn(Sleigh.NotifyIcon1)
        Assert.True(Panel.Visible)
        Assert.Equal(1, Panel.Opacity)
    End Sub

End Class

''' <summary>
''' Checks that the big-screen window, opened from the menu during a countdown, carries on from the
''' main window's time left on its own timer counter2 and halts at zero; every tick is raised by
''' hand through Tick.
''' </summary>
Public Class BigScreenTests

    <Fact>
    Public Sub BigScreenCountsDownFromTheRemainingTimeAndStopsAtZero()
        Run(Sub()
                Main.Show()
                MainWindowTests.SetTime(0, 1, 30)
                Main.start_pause_continue_b.PerformClick()
                Tick(Main.counter)
                Tick(Main.counter)
                Assert.Equal(1, During("BigForm", AddressOf Main.GrootSchermToolStripMenuItem.PerformClick,
                                       Sub(f)
                                           Dim big = DirectCast(f, BigForm)
                                           Dim shown = Function() big.BigLab_hr.Text & ":" & big.Biglab_mn.Text & ":" & big.Biglab_se.Text
                                           Assert.True(big.counter2.Enabled)
                                           Tick(big.counter2)
                                           ' The countdown starts at 1:30, which is 90 s, and the
                                           ' two main ticks leave 88 s, so one tick here must show
                                           ' 87 s.
                                           Assert.Equal("00:01:27", shown())
                                           ' Only 87 ticks reach zero, so 90 also checks that the
                                           ' display does not count past it.
                                           For count = 1 To 90
                                               Tick(big.counter2)
                                           Next
                                           Assert.Equal("00:00:00", shown())
                                       End Sub))
            End Sub)
    End Sub

End Class

Imports System.IO

Public Class MainWindowTests

    ''' <summary>
    ''' Both the Afsluiten menu item and closing the window are expected to show exactly this text,
    ''' compared character for character.
    ''' </summary>
    Private Const CloseQuestion As String = "Weet je zeker dat je af wilt sluiten?"

    ''' <summary>Enters a time in the main window and clicks OK; returns the MsgBox texts.</summary>
    Friend Shared Function SetTime(hours As Integer, minutes As Integer, seconds As Integer) As List(Of String)
        Main.hr.Value = hours
        Main.mn.Value = minutes
        Main.se.Value = seconds
        ' No answers are passed, so any box the OK click raises is answered Cancel; an empty list
        ' means the time was taken without a message.
        Return MsgBoxTexts(AddressOf Main.set_b.PerformClick)
    End Function

    ''' <summary>
    ''' The tests expect two-digit labels, so 1 h 2 min 3 s reads "01:02:03".
    ''' </summary>
    Friend Shared Function Shown() As String
        Return Main.hr_l.Text & ":" & Main.mn_l.Text & ":" & Main.se_l.Text
    End Function

    <Fact>
    Public Sub OkShowsTimeAndLocksFields()
        Run(Sub()
                Main.Show()
                Assert.Empty(SetTime(1, 2, 3))
                Assert.Equal("01:02:03", Shown())
                ' Or over the four Enabled flags is False only when all three fields and OK are
                ' locked.
                Assert.False(Main.hr.Enabled Or Main.mn.Enabled Or Main.se.Enabled Or Main.set_b.Enabled)
                Assert.True(Main.start_pause_continue_b.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' An all-zero time and a field above 60 (61 minutes) both give the same message, and the
    ''' fields are reset to zero.
    ''' </summary>
    <Theory>
    <InlineData(0, 0, 0)>
    <InlineData(0, 61, 0)>
    Public Sub OkRejectsZeroAndFieldsAbove60(hours As Integer, minutes As Integer, seconds As Integer)
        Run(Sub()
                Main.Show()
                Assert.Equal({"U heeft geen geldige tijd ingevuld"}, SetTime(hours, minutes, seconds))
                ' NumericUpDown.Value is a Decimal, so the 0D literals make both arrays Decimal.
                Assert.Equal({0D, 0D, 0D}, {Main.hr.Value, Main.mn.Value, Main.se.Value})
                Assert.False(Main.start_pause_continue_b.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' From 3 s, each hand-raised tick takes one second off; the second click pauses and relabels
    ''' the button Doorgaan, and the third resumes, so the next tick gives 00:00:01.
    ''' </summary>
    <Fact>
    Public Sub StartPauseAndContinueCountDown()
        Run(Sub()
                Main.Show()
                SetTime(0, 0, 3)
                Main.start_pause_continue_b.PerformClick()
                Assert.True(Main.counter.Enabled)
                ' Reset is expected to be locked while the countdown runs.
                Assert.False(Main.reset_b.Enabled)
                Tick(Main.counter)
                Assert.Equal("00:00:02", Shown())
                Main.start_pause_continue_b.PerformClick()
                Assert.Equal("Doorgaan", Main.start_pause_continue_b.Text)
                Assert.False(Main.counter.Enabled)
                Main.start_pause_continue_b.PerformClick()
                Assert.True(Main.counter.Enabled)
                Tick(Main.counter)
                Assert.Equal("00:00:01", Shown())
            End Sub)
    End Sub

    ''' <summary>
    ''' With 1 s set, the first tick reaches 00:00:00 but the alarm starts only on the second: the
    ''' timer stops, SoundNow holds the default sms, and set and reset stay locked until alarm_uit
    ''' is clicked.
    ''' </summary>
    <Fact>
    Public Sub AlarmPlaysDefaultMelodyUntilSwitchedOff()
        Run(Sub()
                Main.Show()
                SetTime(0, 0, 1)
                Main.start_pause_continue_b.PerformClick()
                Tick(Main.counter)
                Assert.Equal("00:00:00", Shown())
                Assert.False(Main.alarm_uit.Visible)
                Tick(Main.counter)
                ' SoundNow is a private field of the form, read through Field by reflection.
                Assert.Equal("sms", Field(Main, "SoundNow"))
                Assert.False(Main.counter.Enabled)
                Assert.True(Main.alarm_uit.Visible And Main.alarm_uit.Enabled)
                Assert.False(Main.set_b.Enabled Or Main.reset_b.Enabled)
                Main.alarm_uit.PerformClick()
                Assert.False(Main.alarm_uit.Visible)
                Assert.True(Main.set_b.Enabled And Main.reset_b.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' Every name offered in the melody dialog (SoundBox1) and in the scheme editor
    ''' (ListSChemeSound) must load from the resources as a Stream; a name with no such resource
    ''' fails the test.
    ''' </summary>
    <Fact>
    Public Sub EveryMelodyOfferedIsASoundResource()
        Run(Sub()
                ' The two forms are reached through their default instances and are never shown
                ' here.
                Dim offered = WindowsApplication1.My.MyProject.Forms.CTgeluid.SoundBox1.Items.Cast(Of String).Concat(WindowsApplication1.My.MyProject.Forms.TimeReg.ListSChemeSound.Items.Cast(Of String))
                For Each melody In offered
                    Assert.IsAssignableFrom(Of Stream)(WindowsApplication1.My.Resources.ResourceManager.GetObject(melody))
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Stop after one tick of a 5 s countdown must show zero again, lock counter and start, and
    ''' free set and reset.
    ''' </summary>
    <Fact>
    Public Sub StopGoesBackToZero()
        Run(Sub()
                Main.Show()
                SetTime(0, 0, 5)
                Main.start_pause_continue_b.PerformClick()
                Tick(Main.counter)
                Main.stop_b.PerformClick()
                Assert.Equal("00:00:00", Shown())
                Assert.False(Main.counter.Enabled Or Main.start_pause_continue_b.Enabled)
                Assert.True(Main.set_b.Enabled And Main.reset_b.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' No must leave the window visible with the countdown running, Yes must dispose it; a second
    ''' question would be answered Cancel by MsgBoxTexts and add a second text, failing the one-item
    ''' check.
    ''' </summary>
    <Fact>
    Public Sub QuitAsksOnceAndNoKeepsTheCountdownRunning()
        Run(Sub()
                ' Main is kept in a local because a disposed default instance is replaced by a new
                ' form on the next access, and IsDisposed must be checked on the same object.
                Dim window = Main
                window.Show()
                SetTime(0, 0, 5)
                window.start_pause_continue_b.PerformClick()
                Assert.Equal({CloseQuestion}, MsgBoxTexts(AddressOf window.AfsluitenToolStripMenuItem.PerformClick, DialogResult.No))
                Assert.True(window.Visible And window.counter.Enabled)
                Assert.Equal({CloseQuestion}, MsgBoxTexts(AddressOf window.AfsluitenToolStripMenuItem.PerformClick, DialogResult.Yes))
                Assert.True(window.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowAsksOnce()
        Run(Sub()
                Dim window = Main
                window.Show()
                ' Close goes through the same single question as the menu item.
                Assert.Equal({CloseQuestion}, MsgBoxTexts(AddressOf window.Close, DialogResult.No))
                Assert.True(window.Visible)
                Assert.Equal({CloseQuestion}, MsgBoxTexts(AddressOf window.Close, DialogResult.Yes))
                Assert.True(window.IsDisposed)
            End Sub)
    End Sub

End Class

Imports System.IO

Public Class MelodyDialogTests

    ''' <summary>
    ''' Saving piano must write it to music.txt and make it the next countdown's melody; a second
    ''' visit picks heavy but cancels, and piano must survive both the cancel and a freshly built
    ''' main window.
    ''' </summary>
    <Fact>
    Public Sub SavedMelodyBecomesTheDefaultAndCancelKeepsIt()
        Run(Sub()
                Main.Show()
                During("CTgeluid", AddressOf Main.GeluidKiezenToolStripMenuItem.PerformClick,
                       Sub(f)
                           Dim dialog = DirectCast(f, CTgeluid)
                           Assert.Equal("sms", dialog.name_music_now.Text)
                           ' Nothing is selected yet, so play and save start disabled; choosing an
                           ' item frees play.
                           Assert.False(dialog.start_stop.Enabled Or dialog.opslaan_s.Enabled)
                           dialog.SoundBox1.SelectedItem = "piano"
                           Assert.True(dialog.start_stop.Enabled)
                           dialog.start_stop.PerformClick()
                           Assert.Equal("Stop", dialog.start_stop.Text)
                           ' While a melody plays, the button reads Stop and save and cancel are
                           ' locked.
                           Assert.False(dialog.opslaan_s.Enabled Or dialog.annuleren_s.Enabled)
                           dialog.start_stop.PerformClick()
                           Assert.Equal("Afspelen", dialog.start_stop.Text)
                           dialog.opslaan_s.PerformClick()
                           Assert.False(dialog.Visible)
                       End Sub)
                Assert.Equal("piano", File.ReadAllText(Path.Combine(DataFolder, "music.txt")))
                MainWindowTests.SetTime(0, 0, 1)
                ' SoundNow is read after a time is set, the point at which the test expects the
                ' default melody to be taken up.
                Assert.Equal("piano", Field(Main, "SoundNow"))

                During("CTgeluid", AddressOf Main.GeluidKiezenToolStripMenuItem.PerformClick,
                       Sub(f)
                           Dim dialog = DirectCast(f, CTgeluid)
                           Assert.Equal("piano", dialog.name_music_now.Text)
                           dialog.SoundBox1.SelectedItem = "heavy"
                           dialog.annuleren_s.PerformClick()
                           Assert.False(dialog.Visible)
                       End Sub)
                Assert.Equal("piano", Main.SoundStandard)

                ' Dispose then Show makes the default instance build a new main window, which must
                ' read piano back from music.txt.
                Main.Dispose()
                Main.Show()
                Assert.Equal("piano", Main.SoundStandard)
            End Sub)
    End Sub

End Class

Imports System.IO

Public Class StartTests

    ''' <summary>
    ''' Each Run starts with an empty temporary data folder, so the first Show must create
    ''' TimerCountdownData with music.txt holding sms.
    ''' </summary>
    <Fact>
    Public Sub FirstRunCreatesDataFolderWithDefaultMelody()
        Run(Sub()
                Main.Show()
                Assert.Equal("sms", File.ReadAllText(Path.Combine(DataFolder, "music.txt")))
                Assert.Equal("sms", Main.SoundStandard)
            End Sub)
    End Sub

    <Fact>
    Public Sub LaterRunReadsSavedMelody()
        Run(Sub()
                ' The file is written before the window is first shown, so loading must read piano
                ' rather than write the default.
                Directory.CreateDirectory(DataFolder)
                File.WriteAllText(Path.Combine(DataFolder, "music.txt"), "piano")
                Main.Show()
                Assert.Equal("piano", Main.SoundStandard)
            End Sub)
    End Sub

    <Fact>
    Public Sub InfoOpensAboutBoxWithProgramName()
        Run(Sub()
                Main.Show()
                Dim name As String = Nothing
                ' The name is copied out inside the callback, before During closes the box.
                Assert.Equal(1, During("AboutBox", AddressOf Main.InfoToolStripMenuItem.PerformClick, Sub(box) name = DirectCast(box, AboutBox).name_program.Text))
                Assert.Equal("Countdown Timer", name)
            End Sub)
    End Sub

End Class

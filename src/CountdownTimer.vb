Imports System.Media
Imports System.ComponentModel
Imports System.IO

Public Class CountdownTimer

    Public SoundStandard As String  'String that contains the standard music.
    Public SoundScheme As String    'String that contains the music of the scheme you selected.
    Public temp As Long             'Variable that is used in the timer.
    Public Path As String           'String that gives the music file of the default music.
    Public AppData As String        'String that gives the music file of the music you selected for the root.
    Public RootPath As String       'String that gives the music file of the default music in the root.
    Dim SoundNow As String          'String that will contain the selected music
    Dim CloseOrNot As String        'Variable that is used in the window asking if the user really wants to close the timer.
    Dim MusicFile As String         'String that contains the music file of the default music in string format.


    'Sub for when the timer is loading (running)
    Private Sub CountdownTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetDefaults()  'Sets some important information

        ' This is the per-user application data folder, so every Windows user keeps their own
        ' melody file.
        RootPath = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) 'RootPath will equal to a folder.
        RootPath += "\TimerCountdownData" 'The name of the folder will be added to the rootpatch. (The music will be stored in this folder.)

        If Directory.Exists(RootPath) Then      'If the folder already exists

        Else
            Directory.CreateDirectory(RootPath)  'If the folder doesn't exist yet, create it.
        End If

        ' Both labels start empty, so the first countdown uses the default melody.
        NameScheme.Text = ""        'NameScheme is empty
        NameSound.Text = ""         'NameSound is empty

        'The music file will exist if the user already ran the program before.
        'If not, it will automatically create the folder and the file if the user ever deleted it.
        'If the file doesn't exist yet in the root, it will automatically write the default music in the file.
        'It will create the file when the user hasn't ran the program before.
        Path = RootPath + "\music.txt"
        If My.Computer.FileSystem.FileExists(Path) Then 'check if the file exists (IN ROOT)
            ' The whole file text, including any line break, becomes the resource name played when
            ' the alarm goes off.
            MusicFile = My.Computer.FileSystem.ReadAllText(Path) 'read the root
            SoundStandard = MusicFile 'The default music is in the root
        Else

            Dim MyFileStream As FileStream  'Create file
            ' The file is closed straight away so that WriteAllText can open it.
            MyFileStream = File.Create(Path)
            MyFileStream.Close()
            ' The file is new and empty, so appending leaves exactly "sms" in it.
            My.Computer.FileSystem.WriteAllText(Path, "sms", True) 'writes the default music here
            MusicFile = "sms"
            SoundStandard = "sms"

        End If

    End Sub

    'This sub contains some code that has to run when the timer is reset or when it is opened.
    Private Sub SetDefaults()

        ' This runs on load, at the end of a countdown and on Stop. It does not change OK or
        ' Reset, so each caller sets those itself.
        Me.MaximizeBox = False 'disables maximizing the timer window
        counter.Enabled = False 'disables the timer
        start_pause_continue_b.Enabled = False 'disables the start, pause, continue button
        stop_b.Enabled = False 'disables the stop button
        hr.Enabled = True 'enables the input of hours
        mn.Enabled = True 'enables the input of minutes
        se.Enabled = True 'enables the input of seconds
        hr_l.Text = "00" 'displays the hours in the timer
        mn_l.Text = "00" 'displays the minutes in the timer
        se_l.Text = "00" 'displays the seconds in the timer
        temp = 0 'temp = 0
        ' The alarm button sits in the same place as the start button, so it must stay hidden
        ' except while the alarm plays.
        alarm_uit.Enabled = False 'The alarm button is inactive
        alarm_uit.Hide() 'The alarm button is hidden in the timer window
        start_pause_continue_b.Text = "Start" 'The text on the start pause continue button is Start

    End Sub

    'This sub contains some code that has to run when the user selects the time or when the timer ticks.
    Private Sub SetTime()

        ' Integer division splits the seconds, so 3723 shows as 1, 2 and 3 and is padded below to
        ' 01:02:03. Because each field may be 60, 0 h 60 min 0 s is carried over and shows as
        ' 01:00:00.
        hr_l.Text = temp \ 3600 'hr_l contains hours in whole numbers
        mn_l.Text = (temp Mod 3600) \ 60 'mn_l contains minutes in whole numbers
        se_l.Text = (temp Mod 3600) Mod 60 'se_l contains seconds in whole numbers

        If hr_l.Text.Length = 1 Then 'If the hours consist of just one digit
            hr_l.Text = "0" + hr_l.Text 'an extra 0 will be added in the timer  ("1" will become "01")
        End If

        If mn_l.Text.Length = 1 Then 'If the minutes consist of just one digit
            mn_l.Text = "0" + mn_l.Text 'an extra 0 will be added in the timer ("0" will become "00")
        End If

        If se_l.Text.Length = 1 Then 'If the seconds consist of just one digit
            se_l.Text = "0" + se_l.Text 'an extra 0 will be added in the timer ("1" will become "01")
        End If

    End Sub

    'This sub runs when the OK button is clicked
    Private Sub set_b_Click(sender As Object, e As EventArgs) Handles set_b.Click

        'When an invalid time as been selected or no time at all
        If (hr.Value = 0 And mn.Value = 0 And se.Value = 0) OrElse hr.Value > 60 Or mn.Value > 60 Or se.Value > 60 Then
            ' A total of zero or any field above 60 is rejected, and all three fields are set back
            ' to 0.
            MsgBox("U heeft geen geldige tijd ingevuld")
            hr.Value = 0
            mn.Value = 0
            se.Value = 0
            'When the time has been entered correctly
        Else
            ' Total length in seconds, for example 1 h 2 min 3 s gives 3600 + 120 + 3 = 3723.
            temp = CLng(hr.Value * 3600 + mn.Value * 60 + se.Value) 'temp will equal to the time
            SetTime() 'This code will run
            hr.Enabled = False 'disables input of hours
            mn.Enabled = False 'disables input of minutes
            se.Enabled = False 'disables input of seconds
            set_b.Enabled = False 'disables the OK button
            start_pause_continue_b.Enabled = True 'enables start, pause, continue button
            'This if statement checks whether a music for the selected scheme has been chosen.
            'If not, it will take the default music from now on.
            If NameSound.Text = "" Then
                SoundNow = SoundStandard
            Else
                SoundNow = SoundScheme
            End If

        End If

    End Sub

    'This sub runs when the timer ticks
    Private Sub counter_Tick(sender As Object, e As EventArgs) Handles counter.Tick

        ' Zero is tested before counting down, so the alarm starts one tick after 00:00:00
        ' appears. With 3 seconds the ticks show 02, 01 and 00, and the fourth tick sounds the
        ' alarm.
        If temp = 0 Then 'if the time has been completed
            ' This also turns the timer off, so the alarm starts only once. It hides the alarm
            ' button, so the Show call must come after it.
            SetDefaults() 'Sets some important information
            ' SoundNow is used as a resource name. The OK button always sets it before the start
            ' button can be enabled, so it is filled by the time a tick can reach here.
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject(SoundNow), AudioPlayMode.BackgroundLoop) 'Plays music in the background.
            alarm_uit.Enabled = True 'allows the user to turn off the music
            alarm_uit.Show() 'shows the alarm off button in the timer
            ' While the alarm plays, OK and Reset stay disabled, and only the alarm-off button
            ' enables them again.
            reset_b.Enabled = False 'disable the reset button
            set_b.Enabled = False 'disables the ok button
        Else
            temp = temp - 1 'every second the time will decrease by one
            SetTime() 'Setstime will run to display the time correctly
        End If

    End Sub

    'This sub runs when the start, pause, continue button will be clicked.
    Private Sub start_pause_continue_b_Click(sender As Object, e As EventArgs) Handles start_pause_continue_b.Click

        ' The caption is the pause state. These literals must match each other and the "Start"
        ' that SetDefaults restores.
        If start_pause_continue_b.Text = "Start" Then 'When the text on the button is Start
            counter.Enabled = True 'Enable the timer
            reset_b.Enabled = False 'Disable the reset button
            start_pause_continue_b.Text = "Pause" 'The text on the button is now Pause
            stop_b.Enabled = True 'Enables the stop button
        ElseIf start_pause_continue_b.Text = "Pause" Then 'When the text on the button is pause
            ' Pausing keeps the remaining seconds in temp, so continuing carries on from there.
            counter.Enabled = False 'Disable the timer
            start_pause_continue_b.Text = "Doorgaan" 'The text on the button is now Continue
        ElseIf start_pause_continue_b.Text = "Doorgaan" Then 'When the text of the button is continue
            start_pause_continue_b.Text = "Pause" 'The text on the button is now Pause
            counter.Enabled = True 'Enable the timer
        End If

    End Sub

    'This sub runs when the stop button is clicked
    Private Sub stop_b_Click(sender As Object, e As EventArgs) Handles stop_b.Click

        SetDefaults() 'Sets some important infomation
        ' Stop keeps the entered fields but sets temp to 0, so OK must be pressed again before
        ' Start.
        set_b.Enabled = True 'Enables the ok button
        reset_b.Enabled = True 'Enables the reset button

    End Sub

    'This sub runs when the timer form is being closes
    Private Sub Countdowntimer_closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing

        CloseOrNot = MsgBox("Weet je zeker dat je af wilt sluiten?", vbQuestion + vbYesNo, "Afsluiten") 'asks if the user really wants to close the countdown timer

        If CloseOrNot = vbYes Then  'if the user clicks yes
            ' The main window closes, and the application quits with it. Application.Exit here would
            ' raise Closing again under Mono and ask once more.
        Else
            ' Cancelling keeps the window open and the countdown running.
            e.Cancel = True 'The application will prevent the user to close the timer and keep running
        End If

    End Sub

    'This sub will run when the info button is clicked in the menu strip
    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click

        AboutBox.ShowDialog() 'A box with information about the program will open

    End Sub

    'This sub will run when the melodie alarm kiezen button is clicked in the menu strip.
    Private Sub GeluidKiezenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GeluidKiezenToolStripMenuItem.Click

        CTgeluid.ShowDialog() 'A window will open to change the music

    End Sub

    'This sub will run when reset is clicked
    Private Sub reset_b_Click(sender As Object, e As EventArgs) Handles reset_b.Click

        NameScheme.Text = "" 'The name of the scheme will be empty
        NameSound.Text = "" 'the name of the music will be empty
        ' Reset drops any scheme melody and goes back to the default.
        SoundNow = SoundStandard 'The standard sound will play
        hr.Enabled = True 'enable the input of hours
        mn.Enabled = True 'enable the input of minutes
        se.Enabled = True 'enable the input of seconds
        hr_l.Text = "00" 'The text in the timer will be 00 for the hours
        mn_l.Text = "00" 'The text in the timer will be 00 for the minutes
        se_l.Text = "00" 'The text in the timer will be 00 for the seconds
        hr.Value = 0 'The time selected in hours will be empty
        mn.Value = 0 'The time selected in minutes will be empty
        se.Value = 0 'The time selected in seconds will be empty
        temp = 0 'The time selected will be equal to 0
        set_b.Enabled = True 'The OK button will be enabled
        start_pause_continue_b.Enabled = False 'The start pause continue button will be disabled

    End Sub

    'This sub will open the big screen.
    Private Sub GrootSchermToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GrootSchermToolStripMenuItem.Click

        BigForm.ShowDialog()

    End Sub

    'This sub will run when the alarm uit button will be clicked
    Private Sub alarm_uit_Click(sender As Object, e As EventArgs) Handles alarm_uit.Click

        My.Computer.Audio.Stop() 'The sound will stop
        alarm_uit.Enabled = False 'The alarm button will be disabled
        alarm_uit.Hide() 'The alarm button will be hidden in the timer.
        set_b.Enabled = True 'The OK button will be enabled
        reset_b.Enabled = True 'The reset button will be enabled.

    End Sub

    Private Sub AfsluitenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfsluitenToolStripMenuItem.Click

        Me.Close() 'Closing asks if the user really wants to close the timer app, and quits if the user clicks yes

    End Sub

    'This sub will run when opening the time registration screen.
    Private Sub TijdschemabewerkenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TijdschemabewerkenToolStripMenuItem.Click

        TimeReg.ShowDialog()

    End Sub

    'This sub will run when opening the option to open a scheme that you setup.
    Private Sub TijdschemakiezenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TijdschemakiezenToolStripMenuItem.Click

        TimeSet.ShowDialog()

    End Sub
End Class

' Dialog for choosing the alarm sound. Picking a list item stores its name in SoundS_temp and
' enables preview and save. start_stop toggles a looping preview. Saving copies the name to
' CountdownTimer.SoundStandard and writes it to CountdownTimer.Path. Cancelling or closing stops
' any playback and leaves the stored choice as it was.
Imports System.ComponentModel

Public Class CTgeluid
    Dim SoundS_temp As String
    Private Sub CTgeluid_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CenterToParent()
        Me.ControlBox = False
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        SetDefaults()
    End Sub

    Private Sub SetDefaults()
        name_music_now.Text = CountdownTimer.SoundStandard
        start_stop.Enabled = False
        start_stop.Text = "Afspelen"
        name_music.Hide()
        opslaan_s.Enabled = False
        annuleren_s.Enabled = True
    End Sub


    Private Sub SoundBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SoundBox1.SelectedIndexChanged

        name_music.Show()
        ' A new selection ends any running preview and resets the caption, so the toggle and
        ' playback stay in step.
        My.Computer.Audio.Stop()
        start_stop.Text = "Afspelen"
        name_music.Text = SoundBox1.SelectedItem
        start_stop.Enabled = True
        SoundS_temp = SoundBox1.SelectedItem
        opslaan_s.Enabled = True
        annuleren_s.Enabled = True

    End Sub


    Private Sub start_stop_Click(sender As Object, e As EventArgs) Handles start_stop.Click
        ' The button caption doubles as the play state, so the two captions here must match those
        ' set elsewhere.
        If start_stop.Text = "Afspelen" Then
            ' The selected item text is used as the resource name. Save and cancel stay disabled
            ' until the preview is stopped.
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject(SoundS_temp), AudioPlayMode.BackgroundLoop)
            opslaan_s.Enabled = False
            annuleren_s.Enabled = False
            start_stop.Text = "Stop"

        ElseIf start_stop.Text = "Stop" Then
            My.Computer.Audio.Stop()
            opslaan_s.Enabled = True
            annuleren_s.Enabled = True
            start_stop.Text = "Afspelen"
            Return
        End If

    End Sub


    Private Sub CTgeluid_closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        My.Computer.Audio.Stop()

    End Sub

    Private Sub annuleren_s_Click(sender As Object, e As EventArgs) Handles annuleren_s.Click

        Me.Close()

    End Sub

    Private Sub opslaan_s_Click(sender As Object, e As EventArgs) Handles opslaan_s.Click
        CountdownTimer.SoundStandard = SoundS_temp
        ' False overwrites the file, leaving only the chosen sound name in it.
        My.Computer.FileSystem.WriteAllText(CountdownTimer.Path, SoundS_temp, False)
        Me.Close()

    End Sub

End Class

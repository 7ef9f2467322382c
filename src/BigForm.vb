''' <summary>
''' Shows the countdown in large labels. On load it copies the seconds left from
''' CountdownTimer.temp, draws them and starts counter2. Each tick takes one second off and redraws,
''' and the display stops at 00:00:00.
''' </summary>
Public Class BigForm
    Dim Temp2 As Long

    Private Sub BigForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Temp2 = CountdownTimer.temp
        SetTime2()
        counter2.Enabled = True
    End Sub
    Private Sub SetTime2()

        ' Temp2 holds whole seconds, e.g. 3725 gives 1, 2 and 5, shown as 01:02:05.
        BigLab_hr.Text = Temp2 \ 3600
        Biglab_mn.Text = (Temp2 Mod 3600) \ 60
        Biglab_se.Text = (Temp2 Mod 3600) Mod 60

        If BigLab_hr.Text.Length = 1 Then
            BigLab_hr.Text = "0" + BigLab_hr.Text
        End If
        If Biglab_mn.Text.Length = 1 Then
            Biglab_mn.Text = "0" + Biglab_mn.Text
        End If
        If Biglab_se.Text.Length = 1 Then
            Biglab_se.Text = "0" + Biglab_se.Text
        End If

    End Sub

    Private Sub counter2_Tick(sender As Object, e As EventArgs) Handles counter2.Tick

        ' At zero the timer keeps firing, but nothing changes, so the count never goes below zero.
        If Temp2 = 0 Then
            Return
        End If

        Temp2 = Temp2 - 1

        SetTime2()

    End Sub

End Class

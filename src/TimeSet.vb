''' <summary>
''' Loads saved time schemes from Timescheme.xml under CountdownTimer.RootPath into DsTimeScheme
''' when the dialog opens, leaving the dataset empty if the file is absent. The use action copies
''' the scheme shown in the labels (hours, minutes, seconds, name, sound) onto CountdownTimer and
''' then closes. The control box is hidden, so the dialog closes only through its own buttons.
''' </summary>
Public Class TimeSet
    Dim SchemePath As String
    Private Sub TimeSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CenterToParent()
        Me.ControlBox = False
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        ' ReadXml adds to the existing rows, so clearing first keeps a reopened dialog from
        ' showing every scheme twice.
        DsTimeScheme.Clear()
        SchemePath = CountdownTimer.RootPath & "\Timescheme.xml"
        If My.Computer.FileSystem.FileExists(SchemePath) Then
            DsTimeScheme.ReadXml(SchemePath)
        End If
    End Sub
    Private Sub MnSchemeLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnSchemeLabel1.Click

    End Sub

    Private Sub TsAfsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsAfsluiten.Click
        Me.Close()
    End Sub

    Private Sub TsGebruiken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsGebruiken.Click
        ' Val reads leading digits and gives 0 for empty or non-numeric text, so "12abc" becomes
        ' 12 and "" becomes 0.
        CountdownTimer.hr.Value = Val(HrSChemeLabel1.Text)
        CountdownTimer.mn.Value = Val(MnSchemeLabel1.Text)
        CountdownTimer.se.Value = Val(SeSchemeLabel1.Text)
        CountdownTimer.NameScheme.Text = "Naam schema : " & NameSchemeLabel1.Text
        CountdownTimer.NameSound.Text = "Alarmmelodie : " & TsSoundLabel1.Text
        CountdownTimer.NameScheme.Visible = True
        CountdownTimer.NameSound.Visible = True
        ' Unlike the visible caption, SoundScheme gets the bare sound text without the
        ' "Alarmmelodie : " prefix.
        CountdownTimer.SoundScheme = TsSoundLabel1.Text
        Me.Close()
    End Sub
End Class

''' <summary>
''' Edits a list of timer schemes held in the DsTimeScheme dataset, which is read from
''' Timescheme.xml under CountdownTimer.RootPath when the form loads and written back to that file
''' by SaveAsXML. The user enters a name, hours, minutes, seconds and an alarm sound.
''' Controleren_wr_Click checks these, shows a summary in three labels and enables the save button.
''' The sound is shown either in a text box holding the current record's value or in a selection
''' list: adding a record or ButChangeSound shows the list, and every navigation button brings back
''' the text box. SetDefaults clears the summary and disables saving again after load, save,
''' navigation and add.
''' </summary>
Public Class TimeReg
    Dim SchemePath As String
    Dim NameScheme As String
    Dim TimeScheme As String
    Dim TempTime As Long
    Dim ScSound As String
    Dim CloseOrNot As String
    Dim DeleteOrNot As String

    Private Sub Time_reg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToParent()
        Me.ControlBox = False
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        ListSChemeSound.Visible = False
        ButChangeSound.Visible = True
        TsSoundTextBox.Visible = True
        ' Clearing before ReadXml means the dataset holds only the rows from the file, not rows
        ' left over from earlier.
        DsTimeScheme.Clear()
        SchemePath = CountdownTimer.RootPath + "\Timescheme.xml"
        ' If the file is missing, the dataset stays empty and the first save creates the file.
        If My.Computer.FileSystem.FileExists(SchemePath) Then
            DsTimeScheme.ReadXml(SchemePath)
        End If
        SetDefaults()
    End Sub
    Private Sub SetDefaults()
        Name_Scheme.Text = ""
        Time_Scheme.Text = ""
        Sound_Scheme.Text = ""
        NameSchemeTextBox.Select()
        ' Saving stays off until a validation passes or a record is deleted.
        opslaan_wr.Enabled = False
    End Sub
    Private Sub Controleren_wr_Click(sender As Object, e As EventArgs) Handles Controleren_wr.Click
        ' Checks run in order (name, then time, then sound), and only the first failure is
        ' reported. A time fails when all three parts are 0 or any part exceeds 60: 0:0:0 and
        ' 1:61:0 are rejected, while 60:60:60 passes.
        If NameSchemeTextBox.Text = "" Then
            MsgBox("Je hebt geen naam ingevuld", MsgBoxStyle.Question)
        ElseIf (HrSChemeNumericUpDown.Value = 0 And MnSchemeNumericUpDown.Value = 0 And SeSchemeNumericUpDown.Value = 0) _
        Or HrSChemeNumericUpDown.Value > 60 Or MnSchemeNumericUpDown.Value > 60 Or SeSchemeNumericUpDown.Value > 60 Then
            MsgBox("Je hebt geen geldige tijd ingevuld", MsgBoxStyle.Question)
            HrSChemeNumericUpDown.Value = 0
            MnSchemeNumericUpDown.Value = 0
            SeSchemeNumericUpDown.Value = 0
            SetDefaults()
        ElseIf TsSoundTextBox.Visible = False And ListSChemeSound.Text = "" Then
            ' The sound is checked only while the list is shown. When the text box is visible its
            ' content is accepted as it is.
            MsgBox("Je hebt geen geldige alarmmelodie gekozen", MsgBoxStyle.Question)
        Else
            Name_Scheme.Text = "Naam schema: " + NameSchemeTextBox.Text
            Time_Scheme.Text = "Tijd: " & HrSChemeNumericUpDown.Value & " uur " & MnSchemeNumericUpDown.Value & " minuten en " & SeSchemeNumericUpDown.Value & " seconden"
            If TsSoundTextBox.Visible = True Then
                Sound_Scheme.Text = "Alarmmelodie: " + TsSoundTextBox.Text
            Else
                ' ScSound comes from the list's SelectedIndexChanged handler. Copying the list
                ' text into TsSoundTextBox makes the text box hold the chosen sound.
                Sound_Scheme.Text = "Alarmmelodie: " + ScSound
                TsSoundTextBox.Text = ListSChemeSound.Text
            End If
            opslaan_wr.Enabled = True
        End If
    End Sub

    Private Sub DtSchemeBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        SaveAsXML()
    End Sub

    Private Sub opslaan_wr_Click(sender As Object, e As EventArgs) Handles opslaan_wr.Click
        SaveAsXML()
        SetDefaults()
    End Sub
    Private Sub SaveAsXML()
        ' Validate and EndEdit commit pending control edits to the current row before WriteXml.
        ' Without them, the last edit could be left out of the file.
        Validate()
        DtSchemeBindingSource.EndEdit()
        Try
            DsTimeScheme.WriteXml(SchemePath)
            MsgBox("De gegevens zijn succesvol opgeslagen!")

        Catch ex As Exception
            ' On any write error the changes stay only in memory, and the message is the only
            ' feedback.
            MsgBox("De gegevens zijn niet opgeslagen!", , "Error!")
        End Try
    End Sub
    Private Sub NameSchemeTextBox_TextChanged(sender As Object, e As EventArgs)
        NameSchemeTextBox.MaxLength = 35
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' AddNew appends a blank row and MoveLast makes it current. A new row has no sound yet, so
        ' the list is shown instead of the text box.
        DtSchemeBindingSource.AddNew()
        DtSchemeBindingSource.MoveLast()
        ButChangeSound.Visible = False
        TsSoundTextBox.Visible = False
        ListSChemeSound.Visible = True
        SetDefaults()
    End Sub

    Private Sub annuleren_wr_Click(sender As Object, e As EventArgs)
        NameSchemeTextBox.Text = ""
        HrSChemeNumericUpDown.Value = 0
        MnSchemeNumericUpDown.Value = 0
        SeSchemeNumericUpDown.Value = 0
        SetDefaults()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Verwijderen_Click(sender As Object, e As EventArgs) Handles Verwijderen.Click
        DeleteOrNot = MsgBox("Je verwijdert de huidige tijdschema." + vbLf + "Is dat goed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Let op!")
        ' Position is -1 when there are no rows, so the check prevents RemoveAt on an empty list.
        If DeleteOrNot = vbYes AndAlso DtSchemeBindingSource.Position >= 0 Then
            DtSchemeBindingSource.RemoveAt(DtSchemeBindingSource.Position)
            SetDefaults()
            ' The removal changes only the dataset. Saving is enabled so that it can be written to
            ' the file.
            opslaan_wr.Enabled = True
        End If
    End Sub
    Private Sub ListSChemeSound_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListSChemeSound.SelectedIndexChanged
        ' This value is used in the summary label once validation passes.
        ScSound = ListSChemeSound.SelectedItem
    End Sub

    Private Sub NameSchemeTextBox_TextChanged_1(sender As Object, e As EventArgs) Handles NameSchemeTextBox.TextChanged
        ' MaxLength only limits further typing to 30 characters. It does not shorten text that is
        ' already longer.
        NameSchemeTextBox.MaxLength = 30
    End Sub

    Private Sub ButChangeSound_Click(sender As Object, e As EventArgs) Handles ButChangeSound.Click
        ButChangeSound.Visible = False
        TsSoundTextBox.Visible = False
        ListSChemeSound.Visible = True
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ' After a move, the text box shows the stored sound again and the summary is cleared, so
        ' the record must be checked again before it can be saved.
        ButChangeSound.Visible = True
        TsSoundTextBox.Visible = True
        ListSChemeSound.Visible = False
        SetDefaults()
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ButChangeSound.Visible = True
        TsSoundTextBox.Visible = True
        ListSChemeSound.Visible = False
        SetDefaults()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        ButChangeSound.Visible = True
        TsSoundTextBox.Visible = True
        ListSChemeSound.Visible = False
        SetDefaults()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveLastItem.Click
        ButChangeSound.Visible = True
        TsSoundTextBox.Visible = True
        ListSChemeSound.Visible = False
        SetDefaults()
    End Sub

    Private Sub TimeReg_closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub
    Private Sub Afsluiten_wr_Click(sender As Object, e As EventArgs) Handles Afsluiten_wr.Click
        ' Closing does not call SaveAsXML, so answering yes leaves unsaved changes out of the
        ' file.
        CloseOrNot = MsgBox("Weet je zeker dat je af wilt sluiten?" + vbLf + "Zijn de gegevens opgeslagen?" + vbLf + "Als je ze niet op wil slaan, kies dan ook voor `Ja`.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Afsluiten")
        If CloseOrNot = vbYes Then
            Me.Close()
        End If
    End Sub

End Class

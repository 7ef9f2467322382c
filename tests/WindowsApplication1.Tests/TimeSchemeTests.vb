Imports System.IO
Imports System.Xml.Linq

Public Class TimeSchemeTests

    ''' <summary>
    ''' Column names in DtScheme order; WritePresets and Presets match fields by position, so each
    ''' preset array lists its values in this order, and HrSCheme is spelled as the dataset declares
    ''' it.
    ''' </summary>
    Private Shared ReadOnly Columns As String() = {"NameScheme", "HrSCheme", "MnScheme", "SeScheme", "TsSound"}
    ''' <summary>
    ''' A 3 s preset with kerkklok, held as text as it appears in the XML.
    ''' </summary>
    Private Shared ReadOnly Eitjes As String() = {"Eitjes", "0", "0", "3", "kerkklok"}
    ''' <summary>
    ''' A 4 min preset with piano.
    ''' </summary>
    Private Shared ReadOnly Thee As String() = {"Thee", "0", "4", "0", "piano"}
    Private Const Saved As String = "De gegevens zijn succesvol opgeslagen!"

    Private Shared ReadOnly Property SchemeFile As String
        Get
            Return Path.Combine(DataFolder, "Timescheme.xml")
        End Get
    End Property

    ''' <summary>
    ''' Writes the file in the layout DataSet.WriteXml gives for dsTimeScheme: the root named after
    ''' the dataset, one DtScheme element per row, one child per column.
    ''' </summary>
    Private Shared Sub WritePresets(ParamArray presets As String()())
        Directory.CreateDirectory(DataFolder)
        ' Select with an index pairs each column with the value at the same position, so Eitjes
        ' gives HrSCheme 0, SeScheme 3 and TsSound kerkklok.
        Call New XElement("dsTimeScheme", presets.Select(Function(p) New XElement("DtScheme", Columns.Select(Function(c, i) New XElement(c, p(i)))))).Save(SchemeFile)
    End Sub

    ''' <summary>The presets in Timescheme.xml, each with its five fields (Nothing where one is missing).</summary>
    Private Shared Function Presets() As String()()
        ' ?.Value gives Nothing for a missing element, so a row saved without a field never equals
        ' a full preset.
        Return XDocument.Load(SchemeFile).Root.Elements("DtScheme").Select(Function(r) Columns.Select(Function(c) r.Element(c)?.Value).ToArray()).ToArray()
    End Function

    ''' <summary>Opens Tijdschema bewerken and runs inside while it is open.</summary>
    Private Shared Sub EditSchemes(inside As Action(Of TimeReg))
        ' Asserts the editor opened exactly once; During closes it afterwards if inside left it
        ' open.
        Assert.Equal(1, During("TimeReg", AddressOf Main.TijdschemabewerkenToolStripMenuItem.PerformClick, Sub(f) inside(DirectCast(f, TimeReg))))
    End Sub

    <Fact>
    Public Sub NewPresetIsCheckedAndSavedWithAllItsFields()
        Run(Sub()
                WritePresets(Eitjes)
                Main.Show()
                EditSchemes(Sub(reg)
                                ' A new row has no stored melody, so the list replaces the text
                                ' box, and saving stays locked until a check passes.
                                reg.BindingNavigatorAddNewItem.PerformClick()
                                Assert.True(reg.ListSChemeSound.Visible)
                                Assert.False(reg.TsSoundTextBox.Visible Or reg.opslaan_wr.Enabled)
                                reg.NameSchemeTextBox.Text = "Thee"
                                reg.MnSchemeNumericUpDown.Value = 4
                                reg.ListSChemeSound.SelectedItem = "piano"
                                ' With name, time and melody filled, the check raises no box and
                                ' fills the summary labels.
                                Assert.Empty(MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                Assert.Equal("Naam schema: Thee", reg.Name_Scheme.Text)
                                Assert.Equal("Alarmmelodie: piano", reg.Sound_Scheme.Text)
                                Assert.Equal({Saved}, MsgBoxTexts(AddressOf reg.opslaan_wr.PerformClick))
                                ' Afsluiten_wr asks one question, and Yes closes the editor.
                                Assert.Equal(1, MsgBoxTexts(AddressOf reg.Afsluiten_wr.PerformClick, DialogResult.Yes).Count)
                                Assert.False(reg.Visible)
                            End Sub)
                ' Rows keep their order in the file: the stored Eitjes first, the new Thee after
                ' it, with 0, 4 and 0 written as text.
                Assert.Equal({Eitjes, Thee}, Presets())
            End Sub)
    End Sub

    ''' <summary>
    ''' The check reports one fault per click, in the order name, time, melody, and saving stays
    ''' locked after each.
    ''' </summary>
    <Fact>
    Public Sub CheckRejectsMissingNameTimeAndMelodyInTurn()
        Run(Sub()
                Main.Show()
                EditSchemes(Sub(reg)
                                reg.BindingNavigatorAddNewItem.PerformClick()
                                Assert.Equal({"Je hebt geen naam ingevuld"}, MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                reg.NameSchemeTextBox.Text = "Thee"
                                Assert.Equal({"Je hebt geen geldige tijd ingevuld"}, MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                reg.HrSChemeNumericUpDown.Value = 1
                                ' 1 h with 61 min is refused for the minutes alone, yet all three
                                ' fields go back to zero.
                                reg.MnSchemeNumericUpDown.Value = 61
                                Assert.Equal({"Je hebt geen geldige tijd ingevuld"}, MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                Assert.Equal({0D, 0D, 0D}, {reg.HrSChemeNumericUpDown.Value, reg.MnSchemeNumericUpDown.Value, reg.SeSchemeNumericUpDown.Value})
                                ' Only the minutes are set again, so the time becomes 0:04:00 and
                                ' passes, leaving the missing melody as the last fault.
                                reg.MnSchemeNumericUpDown.Value = 4
                                Assert.Equal({"Je hebt geen geldige alarmmelodie gekozen"}, MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                Assert.False(reg.opslaan_wr.Enabled)
                            End Sub)
            End Sub)
    End Sub

    ''' <summary>
    ''' Opening shows the first stored row, whose melody is shown in the text box; an edit that
    ''' keeps it must save it unchanged.
    ''' </summary>
    <Fact>
    Public Sub StoredPresetKeepsItsMelodyWhenEdited()
        Run(Sub()
                WritePresets(Eitjes, Thee)
                Main.Show()
                EditSchemes(Sub(reg)
                                Assert.Equal("Eitjes", reg.NameSchemeTextBox.Text)
                                Assert.True(reg.TsSoundTextBox.Visible)
                                Assert.Equal("kerkklok", reg.TsSoundTextBox.Text)
                                reg.NameSchemeTextBox.Text = "Eieren"
                                reg.MnSchemeNumericUpDown.Value = 1
                                Assert.Empty(MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                Assert.Equal("Alarmmelodie: kerkklok", reg.Sound_Scheme.Text)
                                Assert.Equal({Saved}, MsgBoxTexts(AddressOf reg.opslaan_wr.PerformClick))
                            End Sub)
                ' Only the edited fields change: minutes 1 with the stored 3 s gives 0:01:03,
                ' still with kerkklok, and Thee is untouched.
                Assert.Equal({New String() {"Eieren", "0", "1", "3", "kerkklok"}, Thee}, Presets())
            End Sub)
    End Sub

    <Fact>
    Public Sub MovingShowsStoredPresetsAndAnotherMelodyCanBeChosen()
        Run(Sub()
                WritePresets(Eitjes, Thee)
                Main.Show()
                EditSchemes(Sub(reg)
                                ' A passed check on the first row frees save; moving on must lock
                                ' it again and clear the summary label, so a check does not carry
                                ' over to another row.
                                MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick)
                                Assert.True(reg.opslaan_wr.Enabled)
                                reg.BindingNavigatorMoveNextItem.PerformClick()
                                Assert.Equal({"Thee", "piano", ""}, {reg.NameSchemeTextBox.Text, reg.TsSoundTextBox.Text, reg.Name_Scheme.Text})
                                Assert.False(reg.opslaan_wr.Enabled)
                                ' ButChangeSound swaps the stored melody's text box for the list,
                                ' so another melody can be picked.
                                reg.ButChangeSound.PerformClick()
                                Assert.True(reg.ListSChemeSound.Visible)
                                Assert.False(reg.TsSoundTextBox.Visible)
                                reg.ListSChemeSound.SelectedItem = "sms"
                                Assert.Empty(MsgBoxTexts(AddressOf reg.Controleren_wr.PerformClick))
                                Assert.Equal({Saved}, MsgBoxTexts(AddressOf reg.opslaan_wr.PerformClick))
                                ' Back on Eitjes the text box shows kerkklok again, so the list
                                ' shown for Thee does not stay for other rows.
                                reg.BindingNavigatorMoveFirstItem.PerformClick()
                                Assert.Equal({"Eitjes", "kerkklok"}, {reg.NameSchemeTextBox.Text, reg.TsSoundTextBox.Text})
                                Assert.True(reg.TsSoundTextBox.Visible)
                            End Sub)
                ' Thee keeps 0:04:00 but now has sms.
                Assert.Equal({Eitjes, New String() {"Thee", "0", "4", "0", "sms"}}, Presets())
            End Sub)
    End Sub

    ''' <summary>
    ''' Verwijderen asks once and Yes removes the last row, Thee; after saving, reopening the editor
    ''' must show the one row left, not the file's rows added a second time.
    ''' </summary>
    <Fact>
    Public Sub DeletedPresetIsLeftOutOfTheFileAndReopeningListsPresetsOnce()
        Run(Sub()
                WritePresets(Eitjes, Thee)
                Main.Show()
                EditSchemes(Sub(reg)
                                reg.BindingNavigatorMoveLastItem.PerformClick()
                                Assert.Equal(1, MsgBoxTexts(AddressOf reg.Verwijderen.PerformClick, DialogResult.Yes).Count)
                                Assert.Equal({Saved}, MsgBoxTexts(AddressOf reg.opslaan_wr.PerformClick))
                            End Sub)
                Assert.Equal({Eitjes}, Presets())
                ' One row means the dataset was not filled on top of rows from the earlier visit.
                EditSchemes(Sub(reg) Assert.Equal(1, reg.DtSchemeBindingSource.Count))
            End Sub)
    End Sub

    ''' <summary>
    ''' The chooser lists both presets; TsGebruiken on the second must close it and show Thee and
    ''' piano on the main window, and OK then loads 00:04:00 without a message.
    ''' </summary>
    <Fact>
    Public Sub ChosenSchemeRunsWithItsMelodyAndResetGoesBackToTheDefault()
        Run(Sub()
                WritePresets(Eitjes, Thee)
                Main.Show()
                Assert.Equal(1, During("TimeSet", AddressOf Main.TijdschemakiezenToolStripMenuItem.PerformClick,
                                       Sub(f)
                                           Dim chooser = DirectCast(f, TimeSet)
                                           Assert.Equal(2, chooser.DtSchemeBindingSource.Count)
                                           chooser.BindingNavigatorMoveNextItem.PerformClick()
                                           chooser.TsGebruiken.PerformClick()
                                           Assert.False(chooser.Visible)
                                       End Sub))
                Assert.Equal({"Naam schema : Thee", "Alarmmelodie : piano"}, {Main.NameScheme.Text, Main.NameSound.Text})
                Assert.Empty(MsgBoxTexts(AddressOf Main.set_b.PerformClick))
                Assert.Equal("00:04:00", MainWindowTests.Shown())
                Main.start_pause_continue_b.PerformClick()
                ' As with the 1 s alarm, 240 ticks reach 00:00:00 and the 241st starts the alarm
                ' and stops the timer.
                While Main.counter.Enabled
                    Tick(Main.counter)
                End While
                Assert.Equal("piano", Field(Main, "SoundNow"))
                Main.alarm_uit.PerformClick()
                ' Reset must clear the scheme labels and fields and put SoundNow back to the
                ' default sms.
                Main.reset_b.PerformClick()
                Assert.Equal({"", ""}, {Main.NameScheme.Text, Main.NameSound.Text})
                Assert.Equal({0D, 0D, 0D}, {Main.hr.Value, Main.mn.Value, Main.se.Value})
                Assert.Equal("sms", Field(Main, "SoundNow"))
                Assert.Equal(1, During("TimeSet", AddressOf Main.TijdschemakiezenToolStripMenuItem.PerformClick,
                                       Sub(f)
                                           ' TsAfsluiten closes the chooser without applying a
                                           ' scheme, and During still counts the one opening.
                                           DirectCast(f, TimeSet).TsAfsluiten.PerformClick()
                                           Assert.False(f.Visible)
                                       End Sub))
            End Sub)
    End Sub

End Class

''' <summary>
''' Drives single controls of the options form and checks what they update: memory stops and the
''' manual memory box, key filtering, the map labels, the spawn-protection cap and the game mode
''' buttons. Scroll and KeyPress are raised through Ui.Raise, since setting a value in code does not
''' raise them.
''' </summary>
Public Class OptionsTests
    <Fact>
    Public Sub ScrollSetsTheMemoryLabelForTheStop()
        Ui.Run(
            Sub(ui)
                ui.Start()
                ' Stops 2, 4 and 6 read 1536, 2560 and 3584MB across these tests, 512MB a stop.
                ui.Options.MemTrackBar.Value = 6
                Ui.Raise(ui.Options.MemTrackBar, "Scroll", EventArgs.Empty)
                Assert.Equal("3584MB", ui.Options.SetMemLabel.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ManualMemorySnapsTheTrackBarAndFallsBackToTheDefault()
        Ui.Run(
            Sub(ui)
                ui.Start()
                Dim options As Form1 = ui.Options
                options.ManualMemCheckBox.Checked = True
                ' A typed 3000 moves the bar to stop 5, between 2560MB at stop 4 and 3584MB at
                ' stop 6, while the label keeps the typed value.
                options.ManualMemTextBox.Text = "3000"
                Assert.Equal(5, options.MemTrackBar.Value)
                Assert.Equal("3000MB", options.SetMemLabel.Text)

                ' An emptied box returns to the default stop 2, 1536MB.
                options.ManualMemTextBox.Text = ""
                Assert.Equal(2, options.MemTrackBar.Value)
                Assert.Equal("1536MB", options.SetMemLabel.Text)

                options.ManualMemTextBox.Text = "700"
                ' Unchecking drops the typed 700 in favour of the default, and it swaps which of
                ' the two controls is enabled.
                options.ManualMemCheckBox.Checked = False
                Assert.Equal(2, options.MemTrackBar.Value)
                Assert.Equal("1536MB", options.SetMemLabel.Text)
                Assert.True(options.MemTrackBar.Enabled)
                Assert.False(options.ManualMemTextBox.Enabled)

                ' Pasted text that isn't a number falls back to the default, unchecked or checked.
                options.ManualMemTextBox.Text = "Defau"
                options.ManualMemCheckBox.Checked = True
                Assert.Equal(2, options.MemTrackBar.Value)
                Assert.Equal("1536MB", options.SetMemLabel.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NumericBoxesDropLettersAndLetDigitsAndBackspaceThrough()
        Ui.Run(
            Sub(ui)
                ui.Start()
                ' ChrW(8) is backspace. Only the letter is marked handled, and so dropped.
                For Each key As Char In {"a"c, "7"c, ChrW(8)}
                    Dim press As New KeyPressEventArgs(key)
                    Ui.Raise(ui.Options.ManualMemTextBox, "KeyPress", press)
                    Assert.Equal(key = "a"c, press.Handled)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub CheckBoxesAndHeightSetTheirMapLabels()
        Ui.Run(
            Sub(ui)
                ui.Start()
                Dim options As Form1 = ui.Options
                Dim pairs = {Tuple.Create(options.AnimalsCheckBox, options.SetAnimalsLabel),
                             Tuple.Create(options.MonstersCheckBox, options.SetMonstersLabel),
                             Tuple.Create(options.NpcsCheckBox, options.SetNpcsLabel),
                             Tuple.Create(options.StructuresCheckBox, options.SetStructuresLabel)}
                For Each pair In pairs
                    ' Each map label follows its box both ways.
                    pair.Item1.Checked = False
                    Assert.Equal("Disabled", pair.Item2.Text)
                    pair.Item1.Checked = True
                    Assert.Equal("Enabled", pair.Item2.Text)
                Next
                options.HeightTextBox.Text = "128"
                Assert.Equal("128", options.SetHeightLabel.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SpawnProtectionIsCappedAtFifteen()
        Ui.Run(
            Sub(ui)
                ui.Start()
                ' A value over 15 is rewritten to 15, while 9 stays as typed.
                ui.Options.DistanceTextBox.Text = "40"
                Assert.Equal("15", ui.Options.DistanceTextBox.Text)
                ui.Options.DistanceTextBox.Text = "9"
                Assert.Equal("9", ui.Options.DistanceTextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CreativeAndSurvivalExcludeEachOther()
        Ui.Run(
            Sub(ui)
                ui.Start()
                ' Checking Creative clears Survival, and clearing Creative checks Survival, so
                ' exactly one of the two stays set.
                ui.Options.CreativeRadioButton.Checked = True
                Assert.False(ui.Options.SurvivalRadioButton.Checked)
                ui.Options.CreativeRadioButton.Checked = False
                Assert.True(ui.Options.SurvivalRadioButton.Checked)
            End Sub)
    End Sub
End Class

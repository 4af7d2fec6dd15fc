''' <summary>
''' Fills every field of the options form through the shared Generate helper, clicks Generate with a
''' chosen reply to its message box, and checks the server.properties that lands in the test's
''' working folder. The full expected file shows how each control maps to a line. The other cases
''' vary only the reply or the world type.
''' </summary>
Public Class GenerateTests
    Private Shared Function Generate(ByVal ui As Ui, ByVal answer As DialogResult, ByVal worldType As String) As String()
        ui.Start()
        Dim options As Form1 = ui.Options
        options.NetherCheckBox.Checked = False
        options.WorldNameTextBox.Text = "Castle"
        options.PortTextBox.Text = "25565"
        options.WorldTypeComboBox.Text = worldType
        options.HeightTextBox.Text = "128"
        options.AnimalsCheckBox.Checked = False
        options.PvpCheckBox.Checked = True
        options.DifficultyComboBox.Text = "Hard"
        options.CreativeRadioButton.Checked = True
        options.PlayersTextBox.Text = "20"
        options.DistanceTextBox.Text = "12"
        options.MotdTextBox.Text = "Hello"
        ' Ui answers the message box that Generate opens with this reply, and that reply decides
        ' the generate-ops line.
        ui.Answer = answer
        options.GenerateButton.PerformClick()
        Return File.ReadAllLines("server.properties")
    End Function

    <Fact>
    Public Sub YesWritesTheFormStateWithGenerateOps()
        Ui.Run(
            Sub(ui)
                ' Hard is written as difficulty=3, the Creative button as gamemode=1, and the
                ' unchecked nether and animal boxes as No.
                Assert.Equal({"# this is an example server properties file.",
                              "# according to the command line starting args use game mode 0 for survival and game mode 1 for creative",
                              "allow-nether=No", "world-name=Castle", "server-ip=localhost", "", "server-port=25565", "", "",
                              "max-build-height=128", "spawn-npcs=Yes", "generate-ops=Yes", "spawn-animals=No",
                              "online-mode=Yes", "pvp=Yes", "difficulty=3", "gamemode=1", "max-players=20",
                              "spawn-monsters=Yes", "structures=Yes", "spawn-protection=12", "motd=Hello"},
                             Generate(ui, DialogResult.Yes, "Large"))
                ' With a known world type, the generate-ops question is the only message box that
                ' opens.
                Assert.Single(ui.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoWritesGenerateOpsNo()
        Ui.Run(
            Sub(ui)
                Assert.Contains("generate-ops=No", Generate(ui, DialogResult.No, "Normal"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UnknownWorldTypeShowsTheErrorAndStillWritesTheFile()
        Ui.Run(
            Sub(ui)
                Dim lines As String() = Generate(ui, DialogResult.Yes, "Huge")
                ' The unknown world type adds this message as the last one, yet the file is still
                ' written through to its final motd line.
                Assert.Equal("Error: Difficulty not found", ui.Messages.Last())
                Assert.Equal("motd=Hello", lines.Last())
            End Sub)
    End Sub
End Class

''' <summary>
''' Saves two names through the ops window and checks that ops.txt holds one name a line and that
''' the window closes. Reopening gives a fresh window whose empty box empties the file.
''' </summary>
Public Class OpsTests
    <Fact>
    Public Sub OpsSettingsSavesOneNameALineAndAnEmptyListEmpties()
        Ui.Run(
            Sub(ui)
                ui.Start()
                ui.Options.OpsButton.PerformClick()
                Dim ops As ops = Bukkit_Configurator.My.MyProject.Forms.ops
                ops.NamesTextBox.Text = "Alex" + Environment.NewLine + "Steve"
                ops.SaveButton.PerformClick()
                Assert.Equal({"Alex", "Steve"}, File.ReadAllLines("ops.txt"))
                Assert.True(ops.IsDisposed)

                ui.Options.OpsButton.PerformClick()
                Bukkit_Configurator.My.MyProject.Forms.ops.SaveButton.PerformClick()
                Assert.Equal(0, New FileInfo("ops.txt").Length)
            End Sub)
    End Sub
End Class

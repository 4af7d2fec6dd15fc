Imports MySettings = Bukkit_Configurator.My.MySettings

Public Class StartTests
    Private Const Title As String = "Bukkit Configurator 0.0.2.0 Made by Example Author"

    <Fact>
    Public Sub FirstStartShowsTheInformationOnceAndMainSavesTheFlag()
        Ui.Run(
            Sub(ui)
                ' Clearing and saving the flag makes Main treat this start as the first launch.
                MySettings.Default.Runnedbefore = 0
                MySettings.Default.Save()
                Dim shownTitle As String = Nothing
                ' Main blocks in its message loop. This timer waits until the information message
                ' has been answered and the main window is open, then records the options title
                ' and closes the main window so Main returns.
                Dim closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick,
                    Sub()
                        If ui.Messages.Count > 0 AndAlso Application.OpenForms.OfType(Of frmMain).Any() Then
                            closer.Stop()
                            shownTitle = ui.Options.Text
                            Application.OpenForms.OfType(Of frmMain).First().Close()
                        End If
                    End Sub
                closer.Start()
                frmMain.Main()
                Assert.Equal(Title, shownTitle)
                Assert.Equal({Bukkit_Configurator.Resources2.Information}, ui.Messages)
                ' Reload reads the stored settings back, so the check sees what Main saved rather
                ' than an in-memory value.
                MySettings.Default.Reload()
                Assert.Equal(1, MySettings.Default.Runnedbefore)
            End Sub)
    End Sub

    <Fact>
    Public Sub LaterStartOpensTheOptionsWithoutTheInformation()
        Ui.Run(
            Sub(ui)
                ui.Start()
                ' Lets pending window messages run before the options window's visibility is
                ' checked.
                Application.DoEvents()
                Assert.True(ui.Options.Visible)
                Assert.Equal(Title, ui.Options.Text)
                Assert.Empty(ui.Messages)
            End Sub)
    End Sub
End Class

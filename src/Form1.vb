Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Memory size in megabytes. It starts at 1536, which matches trackbar position 2 in
    ''' MemTrackBar_Scroll. The trackbar, the manual text box and the check box all overwrite it.
    ''' </summary>
    Dim memory As Integer = 1536
    ''' <summary>
    ''' Switches memory input between the trackbar and the manual text box. Checking the box
    ''' disables the trackbar and shows the three tier labels. It then re-applies any whole number
    ''' already in the text box, because TextChanged won't fire again for text that is already
    ''' there.
    ''' </summary>
    Private Sub ManualMemCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualMemCheckBox.CheckedChanged
        If ManualMemCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            MemTrackBar.Enabled = False
            ManualMemTextBox.Enabled = True
            MemTierOneLabel.Visible = True
            MemTierTwoLabel.Visible = True
            MemTierThreeLabel.Visible = True
            ' With the box checked but empty or not a whole number, the trackbar and label keep
            ' whatever they showed before.
            If Not Integer.TryParse(ManualMemTextBox.Text, Nothing) Then

            Else
                ' The label takes the typed text verbatim. So "0100" shows as "0100MB" even though
                ' it compares as 100.
                Me.SetMemLabel.Text = ManualMemTextBox.Text + "MB"
                ' Text is converted to a number for each comparison, and the first threshold it
                ' doesn't exceed picks the trackbar position. For example, 2000 is above 1737 and
                ' at most 2249, so the position is 3. Values above 100000 match no branch, and the
                ' trackbar keeps its previous position.
                If (ManualMemTextBox.Text) <= 713 Then
                    MemTrackBar.Value() = 0
                ElseIf (ManualMemTextBox.Text) <= 1225 Then
                    MemTrackBar.Value() = 1
                ElseIf (ManualMemTextBox.Text) <= 1737 Then
                    MemTrackBar.Value() = 2
                ElseIf (ManualMemTextBox.Text) <= 2249 Then
                    MemTrackBar.Value() = 3
                ElseIf (ManualMemTextBox.Text) <= 2761 Then
                    MemTrackBar.Value() = 4
                ElseIf (ManualMemTextBox.Text) <= 3273 Then
                    MemTrackBar.Value() = 5
                ElseIf (ManualMemTextBox.Text) <= 3797 Then
                    MemTrackBar.Value() = 6
                ElseIf (ManualMemTextBox.Text) <= 4209 Then
                    MemTrackBar.Value() = 7
                ElseIf (ManualMemTextBox.Text) <= 100000 Then
                    MemTrackBar.Value() = 8
                End If
            End If
        ElseIf ManualMemCheckBox.CheckState = Windows.Forms.CheckState.Unchecked Then
            ' Unchecking restores the default of 1536MB at position 2. The label is set here by
            ' hand because assigning MemTrackBar.Value in code doesn't raise the Scroll event, so
            ' MemTrackBar_Scroll won't update it.
            MemTrackBar.Enabled = True
            ManualMemTextBox.Enabled = False
            memory = 1536
            MemTrackBar.Value() = 2
            MemTierOneLabel.Visible = False
            MemTierTwoLabel.Visible = False
            MemTierThreeLabel.Visible = False
            SetMemLabel.Text = 1536 & "MB"

        End If
    End Sub

    ''' <summary>
    ''' Empty handler, so clicking this label has no effect.
    ''' </summary>
    Private Sub ManualMemLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualMemLabel.Click

    End Sub

    ''' <summary>
    ''' Sets the window title from Resources2 values. It shows the information message only while
    ''' My.Settings.Runnedbefore is 0, then sets it to 1 so later checks skip it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Bukkit Configurator " + Resources2.CurrentVersion + " Made by " + Resources2.Manufacturer
        If (My.Settings.Runnedbefore = 0) Then
            MsgBox(Resources2.Information, MsgBoxStyle.Information, "Information")
            My.Settings.Runnedbefore = 1
        End If
    End Sub

    ''' <summary>
    ''' Keeps memory, the label and the trackbar in step with the manual text box on every edit. The
    ''' threshold table is the same one as in ManualMemCheckBox_CheckedChanged.
    ''' </summary>
    Private Sub ManualMemTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualMemTextBox.TextChanged
        ' Passing Nothing discards the parsed value; TryParse is used only as a test. Unparseable
        ' text falls back to the 1536MB default rather than keeping the last valid entry.
        If Not Integer.TryParse(ManualMemTextBox.Text, Nothing) Then
            memory = 1536
            MemTrackBar.Value() = 2
            Me.SetMemLabel.Text = 1536 & "MB"
            Return
        End If
        ' Text that isn't a whole number in Integer's range, empty text included, returns above
        ' because converting it to Integer could throw.
        memory = ManualMemTextBox.Text
        Me.SetMemLabel.Text = ManualMemTextBox.Text + "MB"
        If (ManualMemTextBox.Text) <= 713 Then
            MemTrackBar.Value() = 0
        ElseIf (ManualMemTextBox.Text) <= 1225 Then
            MemTrackBar.Value() = 1
        ElseIf (ManualMemTextBox.Text) <= 1737 Then
            MemTrackBar.Value() = 2
        ElseIf (ManualMemTextBox.Text) <= 2249 Then
            MemTrackBar.Value() = 3
        ElseIf (ManualMemTextBox.Text) <= 2761 Then
            MemTrackBar.Value() = 4
        ElseIf (ManualMemTextBox.Text) <= 3273 Then
            MemTrackBar.Value() = 5
        ElseIf (ManualMemTextBox.Text) <= 3797 Then
            MemTrackBar.Value() = 6
        ElseIf (ManualMemTextBox.Text) <= 4209 Then
            MemTrackBar.Value() = 7
        ElseIf (ManualMemTextBox.Text) <= 100000 Then
            MemTrackBar.Value() = 8
        End If
    End Sub

    ''' <summary>
    ''' Swallows every typed character except digits, Enter (13) and Backspace (8) by marking the
    ''' key press handled. IsNumeric on a single character is true only for a digit.
    ''' </summary>
    Private Sub ManualMemTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ManualMemTextBox.KeyPress
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit, Enter and Backspace filter as ManualMemTextBox_KeyPress, so this box receives
    ''' only those keystrokes.
    ''' </summary>
    Private Sub DistanceTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DistanceTextBox.KeyPress
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter. The text typed here is copied straight to SetHeightLabel and into
    ''' max-build-height.
    ''' </summary>
    Private Sub HeightTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HeightTextBox.KeyPress
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter. This text becomes server-port as typed.
    ''' </summary>
    Private Sub PortTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PortTextBox.KeyPress
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter. This text becomes max-players as typed.
    ''' </summary>
    Private Sub PlayersTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PlayersTextBox.KeyPress
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Maps trackbar position n to 512 × (n + 1) MB and shows it in the label. For example,
    ''' position 4 gives 2560MB and position 8 gives 4608MB.
    ''' </summary>
    Private Sub MemTrackBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemTrackBar.Scroll
        If MemTrackBar.Value = 0 Then
            memory = 512
            SetMemLabel.Text = 512 & "MB"
        ElseIf MemTrackBar.Value = 1 Then
            memory = 1024
            SetMemLabel.Text = 1024 & "MB"
        ElseIf MemTrackBar.Value = 2 Then
            memory = 1536
            SetMemLabel.Text = 1536 & "MB"
        ElseIf MemTrackBar.Value = 3 Then
            memory = 2048
            SetMemLabel.Text = 2048 & "MB"
        ElseIf MemTrackBar.Value = 4 Then
            memory = 2560
            SetMemLabel.Text = 2560 & "MB"
        ElseIf MemTrackBar.Value = 5 Then
            memory = 3072
            SetMemLabel.Text = 3072 & "MB"
        ElseIf MemTrackBar.Value = 6 Then
            memory = 3584
            SetMemLabel.Text = 3584 & "MB"
        ElseIf MemTrackBar.Value = 7 Then
            memory = 4096
            SetMemLabel.Text = 4096 & "MB"
        ElseIf MemTrackBar.Value = 8 Then
            memory = 4608
            SetMemLabel.Text = 4608 & "MB"

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the check box in the label. An Indeterminate state matches neither branch and leaves
    ''' the label as it was.
    ''' </summary>
    Private Sub AnimalsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimalsCheckBox.CheckedChanged
        If AnimalsCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            SetAnimalsLabel.Text = "Enabled"
        ElseIf AnimalsCheckBox.CheckState = Windows.Forms.CheckState.Unchecked Then
            SetAnimalsLabel.Text = "Disabled"
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring as AnimalsCheckBox_CheckedChanged, for the monsters label.
    ''' </summary>
    Private Sub MonstersCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonstersCheckBox.CheckedChanged
        If MonstersCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            SetMonstersLabel.Text = "Enabled"
        ElseIf MonstersCheckBox.CheckState = Windows.Forms.CheckState.Unchecked Then
            SetMonstersLabel.Text = "Disabled"
        End If
    End Sub

    ''' <summary>
    ''' Copies the height text to the label unchanged, including an empty string.
    ''' </summary>
    Private Sub HeightTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeightTextBox.TextChanged
        SetHeightLabel.Text = HeightTextBox.Text
    End Sub

    ''' <summary>
    ''' Same mirroring pattern, for the NPC label.
    ''' </summary>
    Private Sub NpcsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NpcsCheckBox.CheckedChanged
        If NpcsCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            SetNpcsLabel.Text = "Enabled"
        ElseIf NpcsCheckBox.CheckState = Windows.Forms.CheckState.Unchecked Then
            SetNpcsLabel.Text = "Disabled"
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring pattern, for the structures label.
    ''' </summary>
    Private Sub StructuresCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StructuresCheckBox.CheckedChanged
        If StructuresCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            SetStructuresLabel.Text = "Enabled"
        ElseIf StructuresCheckBox.CheckState = Windows.Forms.CheckState.Unchecked Then
            SetStructuresLabel.Text = "Disabled"
        End If
    End Sub

    ''' <summary>
    ''' Caps spawn protection at 15.
    ''' </summary>
    Private Sub DistanceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistanceTextBox.TextChanged
        ' Empty text must return before the numeric comparison, because converting "" to a number
        ' would throw.
        If DistanceTextBox.Text = String.Empty Then
            Return
        End If
        ' The comparison converts the text to a number. For example, "20" is at least 15, so the
        ' text is replaced with "15", which in turn raises TextChanged again.
        If DistanceTextBox.Text >= 15 Then
            DistanceTextBox.Text = 15
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens on change; GenerateButton_Click reads NetherCheckBox.CheckState directly.
    ''' </summary>
    Private Sub NetherCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetherCheckBox.CheckedChanged

    End Sub

    ''' <summary>
    ''' Keeps Survival the opposite of Creative. Checking Creative unchecks Survival, and unchecking
    ''' Creative checks Survival.
    ''' </summary>
    Private Sub CreativeRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreativeRadioButton.CheckedChanged
        If CreativeRadioButton.Checked = True Then
            SurvivalRadioButton.Checked = False
            Return
        End If
        SurvivalRadioButton.Checked = True
    End Sub

    ''' <summary>
    ''' Empty handler; entering the memory group box does nothing.
    ''' </summary>
    Private Sub MemBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemBox.Enter

    End Sub

    ''' <summary>
    ''' Asks about ops generation first, then turns each control into the text value
    ''' server.properties uses: "Yes"/"No" for check boxes and digits for difficulty and game mode.
    ''' It then writes the file in one pass. The file goes to the process's current directory, and
    ''' StreamWriter overwrites any existing server.properties there.
    ''' </summary>
    Private Sub GenerateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateButton.Click
        Dim result As DialogResult = MessageBox.Show("Do you want to generate ops.txt file? you can add your bukkit username to generate op for you automaticly" + vbNewLine + "if you dont want to or you dont know how, click no (check readme.txt for more instructions)", "Generating OPS File", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Initial values; most are overwritten by the If/Else blocks below. Only diff and gamemode
        ' keep these when no branch matches.
        Dim diff As String = "1"
        Dim worldtype As String = ""
        Dim npcs As String = "Yes"
        Dim animals As String = "Yes"
        Dim monsters As String = "Yes"
        Dim struct As String = "Yes"
        Dim pvp As String = "No"
        Dim premium As String = "Yes"
        Dim nether As String = "Yes"
        Dim gamemode As String = "0"
        Dim genops As String = "No"
        ' A YesNo message box returns Yes or No, so genops ends as one of those two strings.
        If result = DialogResult.Yes Then
            genops = "Yes"
        ElseIf (result = DialogResult.No) Then
            genops = "No"
        End If

        If NetherCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            nether = "Yes"
        Else
            nether = "No"
        End If
        ' Both recognised world types leave worldtype empty. Any other text shows the message box,
        ' and generation continues anyway.
        If WorldTypeComboBox.Text = "Normal" Then
            worldtype = ""
        ElseIf WorldTypeComboBox.Text = "Large" Then
            worldtype = ""
        Else
            MsgBox("Error: Difficulty not found", MsgBoxStyle.OkOnly)
        End If
        If NpcsCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            npcs = "Yes"
        Else
            npcs = "No"
        End If
        If AnimalsCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            animals = "Yes"
        Else
            animals = "No"
        End If
        If PremiumCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            premium = "Yes"
        Else
            premium = "No"
        End If
        If PvpCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            pvp = "Yes"
        Else
            pvp = "No"
        End If

        ' Difficulty names map to "0"–"3", so "Hard" gives "3". Text outside the four names keeps
        ' the default "1".
        If DifficultyComboBox.Text = "Peaceful" Then
            diff = "0"
        ElseIf DifficultyComboBox.Text = "Easy" Then
            diff = "1"
        ElseIf DifficultyComboBox.Text = "Normal" Then
            diff = "2"
        ElseIf DifficultyComboBox.Text = "Hard" Then
            diff = "3"
        End If
        If MonstersCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            monsters = "Yes"
        Else
            monsters = "No"
        End If
        If StructuresCheckBox.CheckState = Windows.Forms.CheckState.Checked Then
            struct = "Yes"
        Else
            struct = "No"
        End If
        ' If neither button is checked, gamemode stays "0".
        If CreativeRadioButton.Checked Then
            gamemode = "1"
        ElseIf SurvivalRadioButton.Checked Then
            gamemode = "0"
        End If
        ' Using disposes the writer at the end, which flushes the lines to disk. Text boxes are
        ' written verbatim, so an empty port box produces "server-port=".
        Using writer As New System.IO.StreamWriter("server.properties")
            writer.WriteLine("# this is an example server properties file.")
            writer.WriteLine("# according to the command line starting args use game mode 0 for survival and game mode 1 for creative")
            ' allow-nether is taken from NetherCheckBox.
            writer.WriteLine("allow-nether=" + nether)
            writer.WriteLine("world-name=" + WorldNameTextBox.Text)
            writer.WriteLine("server-ip=localhost")
            writer.WriteLine("")
            writer.WriteLine("server-port=" + PortTextBox.Text)
            ' worldtype is always empty at this point, so this writes a blank line.
            writer.WriteLine("" + worldtype)
            writer.WriteLine("")
            writer.WriteLine("max-build-height=" + HeightTextBox.Text)
            writer.WriteLine("spawn-npcs=" + npcs)
            writer.WriteLine("generate-ops=" + genops)
            writer.WriteLine("spawn-animals=" + animals)
            ' online-mode is taken from PremiumCheckBox.
            writer.WriteLine("online-mode=" + premium)
            writer.WriteLine("pvp=" + pvp)
            writer.WriteLine("difficulty=" + diff)
            writer.WriteLine("gamemode=" + gamemode)
            writer.WriteLine("max-players=" + PlayersTextBox.Text)
            writer.WriteLine("spawn-monsters=" + monsters)
            writer.WriteLine("structures=" + struct)
            ' This value is at most 15 when typed, because DistanceTextBox_TextChanged caps it.
            writer.WriteLine("spawn-protection=" + DistanceTextBox.Text)
            writer.WriteLine("motd=" + MotdTextBox.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Shows the default instance of the ops form modelessly, so this form stays usable while it is
    ''' open.
    ''' </summary>
    Private Sub OpsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpsButton.Click
        My.Forms.ops.Show()
    End Sub
End Class

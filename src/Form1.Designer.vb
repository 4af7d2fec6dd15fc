<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MemBox = New System.Windows.Forms.GroupBox()
        Me.MemTierThreeLabel = New System.Windows.Forms.Label()
        Me.MemTierOneLabel = New System.Windows.Forms.Label()
        Me.MemTierTwoLabel = New System.Windows.Forms.Label()
        Me.ManualMemUnitLabel = New System.Windows.Forms.Label()
        Me.ManualMemTextBox = New System.Windows.Forms.TextBox()
        Me.ManualMemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ManualMemLabel = New System.Windows.Forms.Label()
        Me.MemStop8Label = New System.Windows.Forms.Label()
        Me.MemStop7Label = New System.Windows.Forms.Label()
        Me.MemStop6Label = New System.Windows.Forms.Label()
        Me.MemStop5Label = New System.Windows.Forms.Label()
        Me.MemStop4Label = New System.Windows.Forms.Label()
        Me.MemStop3Label = New System.Windows.Forms.Label()
        Me.MemStop2Label = New System.Windows.Forms.Label()
        Me.MemStop1Label = New System.Windows.Forms.Label()
        Me.MemStop0Label = New System.Windows.Forms.Label()
        Me.MemTrackBar = New System.Windows.Forms.TrackBar()
        Me.MemTierNoteLabel = New System.Windows.Forms.Label()
        Me.TrackGroupBox = New System.Windows.Forms.GroupBox()
        Me.SetMonstersLabel = New System.Windows.Forms.Label()
        Me.MonstersHintLabel = New System.Windows.Forms.Label()
        Me.SetStructuresLabel = New System.Windows.Forms.Label()
        Me.StructuresLabel = New System.Windows.Forms.Label()
        Me.SetHeightLabel = New System.Windows.Forms.Label()
        Me.HeightUnitLabel = New System.Windows.Forms.Label()
        Me.SetNpcsLabel = New System.Windows.Forms.Label()
        Me.NpcsLabel = New System.Windows.Forms.Label()
        Me.SetAnimalsLabel = New System.Windows.Forms.Label()
        Me.AnimalsHintLabel = New System.Windows.Forms.Label()
        Me.SetMemLabel = New System.Windows.Forms.Label()
        Me.MemSetNoteLabel = New System.Windows.Forms.Label()
        Me.WorldGroupBox = New System.Windows.Forms.GroupBox()
        Me.StructuresCheckBox = New System.Windows.Forms.CheckBox()
        Me.StructuresTitleLabel = New System.Windows.Forms.Label()
        Me.MonstersCheckBox = New System.Windows.Forms.CheckBox()
        Me.MonstersLabel = New System.Windows.Forms.Label()
        Me.WorldTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.WorldTypeLabel = New System.Windows.Forms.Label()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.HeightLabel = New System.Windows.Forms.Label()
        Me.NpcsCheckBox = New System.Windows.Forms.CheckBox()
        Me.NpcsTitleLabel = New System.Windows.Forms.Label()
        Me.WorldSeedTextBox = New System.Windows.Forms.TextBox()
        Me.SeedHintLabel = New System.Windows.Forms.Label()
        Me.AnimalsCheckBox = New System.Windows.Forms.CheckBox()
        Me.AnimalsLabel = New System.Windows.Forms.Label()
        Me.WorldNameTextBox = New System.Windows.Forms.TextBox()
        Me.WorldNameLabel = New System.Windows.Forms.Label()
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.DistanceTextBox = New System.Windows.Forms.TextBox()
        Me.DistanceLabel = New System.Windows.Forms.Label()
        Me.DifficultyComboBox = New System.Windows.Forms.ComboBox()
        Me.DifficultyLabel = New System.Windows.Forms.Label()
        Me.PvpCheckBox = New System.Windows.Forms.CheckBox()
        Me.PvpLabel = New System.Windows.Forms.Label()
        Me.NetherCheckBox = New System.Windows.Forms.CheckBox()
        Me.NetherLabel = New System.Windows.Forms.Label()
        Me.ServerGroupBox = New System.Windows.Forms.GroupBox()
        Me.SurvivalRadioButton = New System.Windows.Forms.RadioButton()
        Me.CreativeRadioButton = New System.Windows.Forms.RadioButton()
        Me.GameModeLabel = New System.Windows.Forms.Label()
        Me.PremiumCheckBox = New System.Windows.Forms.CheckBox()
        Me.PremiumLabel = New System.Windows.Forms.Label()
        Me.PlayersTextBox = New System.Windows.Forms.TextBox()
        Me.PlayersLabel = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.MotdTextBox = New System.Windows.Forms.TextBox()
        Me.MotdLabel = New System.Windows.Forms.Label()
        Me.GenerateButton = New System.Windows.Forms.Button()
        Me.OpsButton = New System.Windows.Forms.Button()
        Me.MemBox.SuspendLayout()
        CType(Me.MemTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrackGroupBox.SuspendLayout()
        Me.WorldGroupBox.SuspendLayout()
        Me.OptionsGroupBox.SuspendLayout()
        Me.ServerGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'MemBox
        '
        Me.MemBox.Controls.Add(Me.MemTierThreeLabel)
        Me.MemBox.Controls.Add(Me.MemTierOneLabel)
        Me.MemBox.Controls.Add(Me.MemTierTwoLabel)
        Me.MemBox.Controls.Add(Me.ManualMemUnitLabel)
        Me.MemBox.Controls.Add(Me.ManualMemTextBox)
        Me.MemBox.Controls.Add(Me.ManualMemCheckBox)
        Me.MemBox.Controls.Add(Me.ManualMemLabel)
        Me.MemBox.Controls.Add(Me.MemStop8Label)
        Me.MemBox.Controls.Add(Me.MemStop7Label)
        Me.MemBox.Controls.Add(Me.MemStop6Label)
        Me.MemBox.Controls.Add(Me.MemStop5Label)
        Me.MemBox.Controls.Add(Me.MemStop4Label)
        Me.MemBox.Controls.Add(Me.MemStop3Label)
        Me.MemBox.Controls.Add(Me.MemStop2Label)
        Me.MemBox.Controls.Add(Me.MemStop1Label)
        Me.MemBox.Controls.Add(Me.MemStop0Label)
        Me.MemBox.Controls.Add(Me.MemTrackBar)
        Me.MemBox.Location = New System.Drawing.Point(6, 12)
        Me.MemBox.Name = "MemBox"
        Me.MemBox.Size = New System.Drawing.Size(392, 85)
        Me.MemBox.TabIndex = 0
        Me.MemBox.TabStop = False
        Me.MemBox.Text = "Memory"
        '
        'MemTierThreeLabel
        '
        Me.MemTierThreeLabel.AutoSize = True
        Me.MemTierThreeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.MemTierThreeLabel.Location = New System.Drawing.Point(344, 61)
        Me.MemTierThreeLabel.Name = "MemTierThreeLabel"
        Me.MemTierThreeLabel.Size = New System.Drawing.Size(30, 22)
        Me.MemTierThreeLabel.TabIndex = 16
        Me.MemTierThreeLabel.Text = "0M"
        Me.MemTierThreeLabel.Visible = False
        '
        'MemTierOneLabel
        '
        Me.MemTierOneLabel.AutoSize = True
        Me.MemTierOneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.MemTierOneLabel.Location = New System.Drawing.Point(158, 61)
        Me.MemTierOneLabel.Name = "MemTierOneLabel"
        Me.MemTierOneLabel.Size = New System.Drawing.Size(30, 22)
        Me.MemTierOneLabel.TabIndex = 15
        Me.MemTierOneLabel.Text = "4G"
        Me.MemTierOneLabel.Visible = False
        '
        'MemTierTwoLabel
        '
        Me.MemTierTwoLabel.AutoSize = True
        Me.MemTierTwoLabel.Location = New System.Drawing.Point(185, 64)
        Me.MemTierTwoLabel.Name = "MemTierTwoLabel"
        Me.MemTierTwoLabel.Size = New System.Drawing.Size(164, 13)
        Me.MemTierTwoLabel.TabIndex = 14
        Me.MemTierTwoLabel.Text = "Requested Memory Set to Maximum"
        Me.MemTierTwoLabel.Visible = False
        '
        'ManualMemUnitLabel
        '
        Me.ManualMemUnitLabel.AutoSize = True
        Me.ManualMemUnitLabel.Location = New System.Drawing.Point(112, 66)
        Me.ManualMemUnitLabel.Name = "ManualMemUnitLabel"
        Me.ManualMemUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.ManualMemUnitLabel.TabIndex = 13
        Me.ManualMemUnitLabel.Text = "MB"
        '
        'ManualMemTextBox
        '
        Me.ManualMemTextBox.Enabled = False
        Me.ManualMemTextBox.Location = New System.Drawing.Point(74, 62)
        Me.ManualMemTextBox.MaxLength = 5
        Me.ManualMemTextBox.Name = "ManualMemTextBox"
        Me.ManualMemTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ManualMemTextBox.Size = New System.Drawing.Size(37, 20)
        Me.ManualMemTextBox.TabIndex = 12
        '
        'ManualMemCheckBox
        '
        Me.ManualMemCheckBox.AutoSize = True
        Me.ManualMemCheckBox.Location = New System.Drawing.Point(52, 67)
        Me.ManualMemCheckBox.Name = "ManualMemCheckBox"
        Me.ManualMemCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ManualMemCheckBox.TabIndex = 11
        Me.ManualMemCheckBox.UseVisualStyleBackColor = True
        '
        'ManualMemLabel
        '
        Me.ManualMemLabel.AutoSize = True
        Me.ManualMemLabel.Location = New System.Drawing.Point(7, 66)
        Me.ManualMemLabel.Name = "ManualMemLabel"
        Me.ManualMemLabel.Size = New System.Drawing.Size(45, 13)
        Me.ManualMemLabel.TabIndex = 10
        Me.ManualMemLabel.Text = "Set To:"
        '
        'MemStop8Label
        '
        Me.MemStop8Label.AutoSize = True
        Me.MemStop8Label.Location = New System.Drawing.Point(336, 43)
        Me.MemStop8Label.Name = "MemStop8Label"
        Me.MemStop8Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop8Label.TabIndex = 9
        Me.MemStop8Label.Text = "|4096MB"
        '
        'MemStop7Label
        '
        Me.MemStop7Label.AutoSize = True
        Me.MemStop7Label.Location = New System.Drawing.Point(293, 43)
        Me.MemStop7Label.Name = "MemStop7Label"
        Me.MemStop7Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop7Label.TabIndex = 8
        Me.MemStop7Label.Text = "|1536MB"
        '
        'MemStop6Label
        '
        Me.MemStop6Label.AutoSize = True
        Me.MemStop6Label.Location = New System.Drawing.Point(251, 43)
        Me.MemStop6Label.Name = "MemStop6Label"
        Me.MemStop6Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop6Label.TabIndex = 7
        Me.MemStop6Label.Text = "|1024MB"
        '
        'MemStop5Label
        '
        Me.MemStop5Label.AutoSize = True
        Me.MemStop5Label.Location = New System.Drawing.Point(209, 43)
        Me.MemStop5Label.Name = "MemStop5Label"
        Me.MemStop5Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop5Label.TabIndex = 6
        Me.MemStop5Label.Text = ""
        '
        'MemStop4Label
        '
        Me.MemStop4Label.AutoSize = True
        Me.MemStop4Label.Location = New System.Drawing.Point(167, 43)
        Me.MemStop4Label.Name = "MemStop4Label"
        Me.MemStop4Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop4Label.TabIndex = 5
        Me.MemStop4Label.Text = ""
        '
        'MemStop3Label
        '
        Me.MemStop3Label.AutoSize = True
        Me.MemStop3Label.Location = New System.Drawing.Point(123, 43)
        Me.MemStop3Label.Name = "MemStop3Label"
        Me.MemStop3Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop3Label.TabIndex = 4
        Me.MemStop3Label.Text = ""
        '
        'MemStop2Label
        '
        Me.MemStop2Label.AutoSize = True
        Me.MemStop2Label.Location = New System.Drawing.Point(81, 43)
        Me.MemStop2Label.Name = "MemStop2Label"
        Me.MemStop2Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop2Label.TabIndex = 3
        Me.MemStop2Label.Text = ""
        '
        'MemStop1Label
        '
        Me.MemStop1Label.AutoSize = True
        Me.MemStop1Label.Location = New System.Drawing.Point(38, 43)
        Me.MemStop1Label.Name = "MemStop1Label"
        Me.MemStop1Label.Size = New System.Drawing.Size(47, 13)
        Me.MemStop1Label.TabIndex = 2
        Me.MemStop1Label.Text = "|2048MB"
        '
        'MemStop0Label
        '
        Me.MemStop0Label.AutoSize = True
        Me.MemStop0Label.Location = New System.Drawing.Point(2, 43)
        Me.MemStop0Label.Name = "MemStop0Label"
        Me.MemStop0Label.Size = New System.Drawing.Size(41, 13)
        Me.MemStop0Label.TabIndex = 1
        Me.MemStop0Label.Text = "Default"
        '
        'MemTrackBar
        '
        Me.MemTrackBar.Location = New System.Drawing.Point(6, 14)
        Me.MemTrackBar.Maximum = 8
        Me.MemTrackBar.Name = "MemTrackBar"
        Me.MemTrackBar.Size = New System.Drawing.Size(370, 45)
        Me.MemTrackBar.TabIndex = 0
        Me.MemTrackBar.Value = 2
        '
        'MemTierNoteLabel
        '
        Me.MemTierNoteLabel.AutoSize = True
        Me.MemTierNoteLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MemTierNoteLabel.Location = New System.Drawing.Point(301, 43)
        Me.MemTierNoteLabel.Name = "MemTierNoteLabel"
        Me.MemTierNoteLabel.Size = New System.Drawing.Size(78, 13)
        Me.MemTierNoteLabel.TabIndex = 1
        Me.MemTierNoteLabel.Text = "|Requested MB"
        '
        'TrackGroupBox
        '
        Me.TrackGroupBox.Controls.Add(Me.SetMonstersLabel)
        Me.TrackGroupBox.Controls.Add(Me.MonstersHintLabel)
        Me.TrackGroupBox.Controls.Add(Me.MemTierNoteLabel)
        Me.TrackGroupBox.Controls.Add(Me.SetStructuresLabel)
        Me.TrackGroupBox.Controls.Add(Me.StructuresLabel)
        Me.TrackGroupBox.Controls.Add(Me.SetHeightLabel)
        Me.TrackGroupBox.Controls.Add(Me.HeightUnitLabel)
        Me.TrackGroupBox.Controls.Add(Me.SetNpcsLabel)
        Me.TrackGroupBox.Controls.Add(Me.NpcsLabel)
        Me.TrackGroupBox.Controls.Add(Me.SetAnimalsLabel)
        Me.TrackGroupBox.Controls.Add(Me.AnimalsHintLabel)
        Me.TrackGroupBox.Controls.Add(Me.SetMemLabel)
        Me.TrackGroupBox.Controls.Add(Me.MemSetNoteLabel)
        Me.TrackGroupBox.Location = New System.Drawing.Point(9, 333)
        Me.TrackGroupBox.Name = "TrackGroupBox"
        Me.TrackGroupBox.Size = New System.Drawing.Size(389, 59)
        Me.TrackGroupBox.TabIndex = 2
        Me.TrackGroupBox.TabStop = False
        Me.TrackGroupBox.Text = "Map"
        '
        'SetMonstersLabel
        '
        Me.SetMonstersLabel.AutoSize = True
        Me.SetMonstersLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetMonstersLabel.Location = New System.Drawing.Point(269, 32)
        Me.SetMonstersLabel.Name = "SetMonstersLabel"
        Me.SetMonstersLabel.Size = New System.Drawing.Size(25, 13)
        Me.SetMonstersLabel.TabIndex = 11
        Me.SetMonstersLabel.Text = "Enabled"
        '
        'MonstersHintLabel
        '
        Me.MonstersHintLabel.AutoSize = True
        Me.MonstersHintLabel.Location = New System.Drawing.Point(258, 17)
        Me.MonstersHintLabel.Name = "MonstersHintLabel"
        Me.MonstersHintLabel.Size = New System.Drawing.Size(53, 13)
        Me.MonstersHintLabel.TabIndex = 10
        Me.MonstersHintLabel.Text = "NPCS Set"
        '
        'SetStructuresLabel
        '
        Me.SetStructuresLabel.AutoSize = True
        Me.SetStructuresLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetStructuresLabel.Location = New System.Drawing.Point(218, 33)
        Me.SetStructuresLabel.Name = "SetStructuresLabel"
        Me.SetStructuresLabel.Size = New System.Drawing.Size(25, 13)
        Me.SetStructuresLabel.TabIndex = 9
        Me.SetStructuresLabel.Text = "Enabled"
        '
        'StructuresLabel
        '
        Me.StructuresLabel.AutoSize = True
        Me.StructuresLabel.Location = New System.Drawing.Point(203, 17)
        Me.StructuresLabel.Name = "StructuresLabel"
        Me.StructuresLabel.Size = New System.Drawing.Size(58, 13)
        Me.StructuresLabel.TabIndex = 8
        Me.StructuresLabel.Text = ""
        '
        'SetHeightLabel
        '
        Me.SetHeightLabel.AutoSize = True
        Me.SetHeightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHeightLabel.Location = New System.Drawing.Point(161, 33)
        Me.SetHeightLabel.Name = "SetHeightLabel"
        Me.SetHeightLabel.Size = New System.Drawing.Size(25, 13)
        Me.SetHeightLabel.TabIndex = 7
        Me.SetHeightLabel.Text = "0M"
        '
        'HeightUnitLabel
        '
        Me.HeightUnitLabel.AutoSize = True
        Me.HeightUnitLabel.Location = New System.Drawing.Point(143, 17)
        Me.HeightUnitLabel.Name = "HeightUnitLabel"
        Me.HeightUnitLabel.Size = New System.Drawing.Size(64, 13)
        Me.HeightUnitLabel.TabIndex = 6
        Me.HeightUnitLabel.Text = ""
        '
        'SetNpcsLabel
        '
        Me.SetNpcsLabel.AutoSize = True
        Me.SetNpcsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetNpcsLabel.Location = New System.Drawing.Point(110, 33)
        Me.SetNpcsLabel.Name = "SetNpcsLabel"
        Me.SetNpcsLabel.Size = New System.Drawing.Size(25, 13)
        Me.SetNpcsLabel.TabIndex = 5
        Me.SetNpcsLabel.Text = "Enabled"
        '
        'NpcsLabel
        '
        Me.NpcsLabel.AutoSize = True
        Me.NpcsLabel.Location = New System.Drawing.Point(105, 17)
        Me.NpcsLabel.Name = "NpcsLabel"
        Me.NpcsLabel.Size = New System.Drawing.Size(37, 13)
        Me.NpcsLabel.TabIndex = 4
        Me.NpcsLabel.Text = ""
        '
        'SetAnimalsLabel
        '
        Me.SetAnimalsLabel.AutoSize = True
        Me.SetAnimalsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetAnimalsLabel.Location = New System.Drawing.Point(65, 33)
        Me.SetAnimalsLabel.Name = "SetAnimalsLabel"
        Me.SetAnimalsLabel.Size = New System.Drawing.Size(25, 13)
        Me.SetAnimalsLabel.TabIndex = 3
        Me.SetAnimalsLabel.Text = "Enabled"
        '
        'AnimalsHintLabel
        '
        Me.AnimalsHintLabel.AutoSize = True
        Me.AnimalsHintLabel.Location = New System.Drawing.Point(57, 17)
        Me.AnimalsHintLabel.Name = "AnimalsHintLabel"
        Me.AnimalsHintLabel.Size = New System.Drawing.Size(46, 13)
        Me.AnimalsHintLabel.TabIndex = 2
        Me.AnimalsHintLabel.Text = ""
        '
        'SetMemLabel
        '
        Me.SetMemLabel.AutoSize = True
        Me.SetMemLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetMemLabel.Location = New System.Drawing.Point(4, 33)
        Me.SetMemLabel.Name = "SetMemLabel"
        Me.SetMemLabel.Size = New System.Drawing.Size(47, 13)
        Me.SetMemLabel.TabIndex = 1
        Me.SetMemLabel.Text = ""
        '
        'MemSetNoteLabel
        '
        Me.MemSetNoteLabel.AutoSize = True
        Me.MemSetNoteLabel.Location = New System.Drawing.Point(7, 16)
        Me.MemSetNoteLabel.Name = "MemSetNoteLabel"
        Me.MemSetNoteLabel.Size = New System.Drawing.Size(47, 13)
        Me.MemSetNoteLabel.TabIndex = 0
        Me.MemSetNoteLabel.Text = ""
        '
        'WorldGroupBox
        '
        Me.WorldGroupBox.Controls.Add(Me.StructuresCheckBox)
        Me.WorldGroupBox.Controls.Add(Me.StructuresTitleLabel)
        Me.WorldGroupBox.Controls.Add(Me.MonstersCheckBox)
        Me.WorldGroupBox.Controls.Add(Me.MonstersLabel)
        Me.WorldGroupBox.Controls.Add(Me.WorldTypeComboBox)
        Me.WorldGroupBox.Controls.Add(Me.WorldTypeLabel)
        Me.WorldGroupBox.Controls.Add(Me.HeightTextBox)
        Me.WorldGroupBox.Controls.Add(Me.HeightLabel)
        Me.WorldGroupBox.Controls.Add(Me.NpcsCheckBox)
        Me.WorldGroupBox.Controls.Add(Me.NpcsTitleLabel)
        Me.WorldGroupBox.Controls.Add(Me.WorldSeedTextBox)
        Me.WorldGroupBox.Controls.Add(Me.SeedHintLabel)
        Me.WorldGroupBox.Controls.Add(Me.AnimalsCheckBox)
        Me.WorldGroupBox.Controls.Add(Me.AnimalsLabel)
        Me.WorldGroupBox.Controls.Add(Me.WorldNameTextBox)
        Me.WorldGroupBox.Controls.Add(Me.WorldNameLabel)
        Me.WorldGroupBox.Location = New System.Drawing.Point(6, 103)
        Me.WorldGroupBox.Name = "WorldGroupBox"
        Me.WorldGroupBox.Size = New System.Drawing.Size(161, 196)
        Me.WorldGroupBox.TabIndex = 3
        Me.WorldGroupBox.TabStop = False
        Me.WorldGroupBox.Text = "World"
        '
        'StructuresCheckBox
        '
        Me.StructuresCheckBox.AutoSize = True
        Me.StructuresCheckBox.Checked = True
        Me.StructuresCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StructuresCheckBox.Location = New System.Drawing.Point(111, 176)
        Me.StructuresCheckBox.Name = "StructuresCheckBox"
        Me.StructuresCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.StructuresCheckBox.TabIndex = 15
        Me.StructuresCheckBox.UseVisualStyleBackColor = True
        '
        'StructuresTitleLabel
        '
        Me.StructuresTitleLabel.AutoSize = True
        Me.StructuresTitleLabel.Location = New System.Drawing.Point(5, 175)
        Me.StructuresTitleLabel.Name = "StructuresTitleLabel"
        Me.StructuresTitleLabel.Size = New System.Drawing.Size(103, 13)
        Me.StructuresTitleLabel.TabIndex = 14
        Me.StructuresTitleLabel.Text = "Generate Structures:"
        '
        'MonstersCheckBox
        '
        Me.MonstersCheckBox.AutoSize = True
        Me.MonstersCheckBox.Checked = True
        Me.MonstersCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MonstersCheckBox.Location = New System.Drawing.Point(96, 154)
        Me.MonstersCheckBox.Name = "MonstersCheckBox"
        Me.MonstersCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.MonstersCheckBox.TabIndex = 13
        Me.MonstersCheckBox.UseVisualStyleBackColor = True
        '
        'MonstersLabel
        '
        Me.MonstersLabel.AutoSize = True
        Me.MonstersLabel.Location = New System.Drawing.Point(4, 153)
        Me.MonstersLabel.Name = "MonstersLabel"
        Me.MonstersLabel.Size = New System.Drawing.Size(89, 13)
        Me.MonstersLabel.TabIndex = 12
        Me.MonstersLabel.Text = "Allow Nether Gen:"
        '
        'WorldTypeComboBox
        '
        Me.WorldTypeComboBox.DisplayMember = "2"
        Me.WorldTypeComboBox.FormattingEnabled = True
        Me.WorldTypeComboBox.Items.AddRange(New Object() {"Normal", "Large"})
        Me.WorldTypeComboBox.Location = New System.Drawing.Point(71, 127)
        Me.WorldTypeComboBox.Name = "WorldTypeComboBox"
        Me.WorldTypeComboBox.Size = New System.Drawing.Size(87, 21)
        Me.WorldTypeComboBox.TabIndex = 11
        Me.WorldTypeComboBox.Text = "Normal"
        Me.WorldTypeComboBox.ValueMember = "0"
        '
        'WorldTypeLabel
        '
        Me.WorldTypeLabel.AutoSize = True
        Me.WorldTypeLabel.Location = New System.Drawing.Point(4, 130)
        Me.WorldTypeLabel.Name = "WorldTypeLabel"
        Me.WorldTypeLabel.Size = New System.Drawing.Size(65, 13)
        Me.WorldTypeLabel.TabIndex = 10
        Me.WorldTypeLabel.Text = "World Type:"
        '
        'HeightTextBox
        '
        Me.HeightTextBox.Location = New System.Drawing.Point(95, 106)
        Me.HeightTextBox.MaxLength = 3
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(25, 20)
        Me.HeightTextBox.TabIndex = 9
        Me.HeightTextBox.Text = "0M"
        '
        'HeightLabel
        '
        Me.HeightLabel.AutoSize = True
        Me.HeightLabel.Location = New System.Drawing.Point(4, 108)
        Me.HeightLabel.Name = "HeightLabel"
        Me.HeightLabel.Size = New System.Drawing.Size(88, 13)
        Me.HeightLabel.TabIndex = 8
        Me.HeightLabel.Text = "Spawn Distance:"
        '
        'NpcsCheckBox
        '
        Me.NpcsCheckBox.AutoSize = True
        Me.NpcsCheckBox.Checked = True
        Me.NpcsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NpcsCheckBox.Location = New System.Drawing.Point(79, 88)
        Me.NpcsCheckBox.Name = "NpcsCheckBox"
        Me.NpcsCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.NpcsCheckBox.TabIndex = 7
        Me.NpcsCheckBox.UseVisualStyleBackColor = True
        '
        'NpcsTitleLabel
        '
        Me.NpcsTitleLabel.AutoSize = True
        Me.NpcsTitleLabel.Location = New System.Drawing.Point(3, 87)
        Me.NpcsTitleLabel.Name = "NpcsTitleLabel"
        Me.NpcsTitleLabel.Size = New System.Drawing.Size(71, 13)
        Me.NpcsTitleLabel.TabIndex = 6
        Me.NpcsTitleLabel.Text = "PVP Enabled"
        '
        'WorldSeedTextBox
        '
        Me.WorldSeedTextBox.Location = New System.Drawing.Point(68, 62)
        Me.WorldSeedTextBox.Name = "WorldSeedTextBox"
        Me.WorldSeedTextBox.Size = New System.Drawing.Size(87, 20)
        Me.WorldSeedTextBox.TabIndex = 5
        '
        'SeedHintLabel
        '
        Me.SeedHintLabel.AutoSize = True
        Me.SeedHintLabel.Location = New System.Drawing.Point(4, 65)
        Me.SeedHintLabel.Name = "SeedHintLabel"
        Me.SeedHintLabel.Size = New System.Drawing.Size(62, 13)
        Me.SeedHintLabel.TabIndex = 4
        Me.SeedHintLabel.Text = ""
        '
        'AnimalsCheckBox
        '
        Me.AnimalsCheckBox.AutoSize = True
        Me.AnimalsCheckBox.Checked = True
        Me.AnimalsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnimalsCheckBox.Location = New System.Drawing.Point(88, 44)
        Me.AnimalsCheckBox.Name = "AnimalsCheckBox"
        Me.AnimalsCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AnimalsCheckBox.TabIndex = 3
        Me.AnimalsCheckBox.UseVisualStyleBackColor = True
        '
        'AnimalsLabel
        '
        Me.AnimalsLabel.AutoSize = True
        Me.AnimalsLabel.Location = New System.Drawing.Point(3, 43)
        Me.AnimalsLabel.Name = "AnimalsLabel"
        Me.AnimalsLabel.Size = New System.Drawing.Size(82, 13)
        Me.AnimalsLabel.TabIndex = 2
        Me.AnimalsLabel.Text = "Enable N/A Gen:"
        '
        'WorldNameTextBox
        '
        Me.WorldNameTextBox.Location = New System.Drawing.Point(72, 18)
        Me.WorldNameTextBox.MaxLength = 10
        Me.WorldNameTextBox.Name = "WorldNameTextBox"
        Me.WorldNameTextBox.Size = New System.Drawing.Size(83, 20)
        Me.WorldNameTextBox.TabIndex = 1
        Me.WorldNameTextBox.Text = "Default"
        '
        'WorldNameLabel
        '
        Me.WorldNameLabel.AutoSize = True
        Me.WorldNameLabel.Location = New System.Drawing.Point(4, 20)
        Me.WorldNameLabel.Name = "WorldNameLabel"
        Me.WorldNameLabel.Size = New System.Drawing.Size(67, 13)
        Me.WorldNameLabel.TabIndex = 0
        Me.WorldNameLabel.Text = "Select Seed:"
        '
        'OptionsGroupBox
        '
        Me.OptionsGroupBox.Controls.Add(Me.DistanceTextBox)
        Me.OptionsGroupBox.Controls.Add(Me.DistanceLabel)
        Me.OptionsGroupBox.Controls.Add(Me.DifficultyComboBox)
        Me.OptionsGroupBox.Controls.Add(Me.DifficultyLabel)
        Me.OptionsGroupBox.Controls.Add(Me.PvpCheckBox)
        Me.OptionsGroupBox.Controls.Add(Me.PvpLabel)
        Me.OptionsGroupBox.Controls.Add(Me.NetherCheckBox)
        Me.OptionsGroupBox.Controls.Add(Me.NetherLabel)
        Me.OptionsGroupBox.Location = New System.Drawing.Point(172, 103)
        Me.OptionsGroupBox.Name = "OptionsGroupBox"
        Me.OptionsGroupBox.Size = New System.Drawing.Size(161, 102)
        Me.OptionsGroupBox.TabIndex = 4
        Me.OptionsGroupBox.TabStop = False
        Me.OptionsGroupBox.Text = "Server"
        '
        'DistanceTextBox
        '
        Me.DistanceTextBox.Location = New System.Drawing.Point(88, 79)
        Me.DistanceTextBox.MaxLength = 2
        Me.DistanceTextBox.Name = "DistanceTextBox"
        Me.DistanceTextBox.Size = New System.Drawing.Size(18, 20)
        Me.DistanceTextBox.TabIndex = 9
        Me.DistanceTextBox.Text = ""
        '
        'DistanceLabel
        '
        Me.DistanceLabel.AutoSize = True
        Me.DistanceLabel.Location = New System.Drawing.Point(8, 81)
        Me.DistanceLabel.Name = "DistanceLabel"
        Me.DistanceLabel.Size = New System.Drawing.Size(78, 13)
        Me.DistanceLabel.TabIndex = 8
        Me.DistanceLabel.Text = "Build Height Set"
        '
        'DifficultyComboBox
        '
        Me.DifficultyComboBox.FormattingEnabled = True
        Me.DifficultyComboBox.Items.AddRange(New Object() {"Peaceful", "Easy", "Normal", "Hard"})
        Me.DifficultyComboBox.Location = New System.Drawing.Point(59, 56)
        Me.DifficultyComboBox.Name = "DifficultyComboBox"
        Me.DifficultyComboBox.Size = New System.Drawing.Size(94, 21)
        Me.DifficultyComboBox.TabIndex = 7
        Me.DifficultyComboBox.Text = "Easy"
        '
        'DifficultyLabel
        '
        Me.DifficultyLabel.AutoSize = True
        Me.DifficultyLabel.Location = New System.Drawing.Point(7, 59)
        Me.DifficultyLabel.Name = "DifficultyLabel"
        Me.DifficultyLabel.Size = New System.Drawing.Size(50, 13)
        Me.DifficultyLabel.TabIndex = 6
        Me.DifficultyLabel.Text = "Difficulty:"
        '
        'PvpCheckBox
        '
        Me.PvpCheckBox.AutoSize = True
        Me.PvpCheckBox.Location = New System.Drawing.Point(125, 39)
        Me.PvpCheckBox.Name = "PvpCheckBox"
        Me.PvpCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.PvpCheckBox.TabIndex = 5
        Me.PvpCheckBox.UseVisualStyleBackColor = True
        '
        'PvpLabel
        '
        Me.PvpLabel.AutoSize = True
        Me.PvpLabel.Location = New System.Drawing.Point(7, 38)
        Me.PvpLabel.Name = "PvpLabel"
        Me.PvpLabel.Size = New System.Drawing.Size(114, 13)
        Me.PvpLabel.TabIndex = 2
        Me.PvpLabel.Text = "Individual World Settings"
        '
        'NetherCheckBox
        '
        Me.NetherCheckBox.AutoSize = True
        Me.NetherCheckBox.Checked = True
        Me.NetherCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NetherCheckBox.Location = New System.Drawing.Point(82, 19)
        Me.NetherCheckBox.Name = "NetherCheckBox"
        Me.NetherCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.NetherCheckBox.TabIndex = 1
        Me.NetherCheckBox.UseVisualStyleBackColor = True
        '
        'NetherLabel
        '
        Me.NetherLabel.AutoSize = True
        Me.NetherLabel.Location = New System.Drawing.Point(7, 18)
        Me.NetherLabel.Name = "NetherLabel"
        Me.NetherLabel.Size = New System.Drawing.Size(70, 13)
        Me.NetherLabel.TabIndex = 0
        Me.NetherLabel.Text = "Spawn mobs:"
        '
        'ServerGroupBox
        '
        Me.ServerGroupBox.Controls.Add(Me.SurvivalRadioButton)
        Me.ServerGroupBox.Controls.Add(Me.CreativeRadioButton)
        Me.ServerGroupBox.Controls.Add(Me.GameModeLabel)
        Me.ServerGroupBox.Controls.Add(Me.PremiumCheckBox)
        Me.ServerGroupBox.Controls.Add(Me.PremiumLabel)
        Me.ServerGroupBox.Controls.Add(Me.PlayersTextBox)
        Me.ServerGroupBox.Controls.Add(Me.PlayersLabel)
        Me.ServerGroupBox.Controls.Add(Me.PortTextBox)
        Me.ServerGroupBox.Controls.Add(Me.PortLabel)
        Me.ServerGroupBox.Controls.Add(Me.MotdTextBox)
        Me.ServerGroupBox.Controls.Add(Me.MotdLabel)
        Me.ServerGroupBox.Location = New System.Drawing.Point(173, 211)
        Me.ServerGroupBox.Name = "ServerGroupBox"
        Me.ServerGroupBox.Size = New System.Drawing.Size(200, 122)
        Me.ServerGroupBox.TabIndex = 5
        Me.ServerGroupBox.TabStop = False
        Me.ServerGroupBox.Text = ""
        '
        'SurvivalRadioButton
        '
        Me.SurvivalRadioButton.AutoSize = True
        Me.SurvivalRadioButton.Checked = True
        Me.SurvivalRadioButton.Location = New System.Drawing.Point(136, 100)
        Me.SurvivalRadioButton.Name = "SurvivalRadioButton"
        Me.SurvivalRadioButton.Size = New System.Drawing.Size(63, 17)
        Me.SurvivalRadioButton.TabIndex = 10
        Me.SurvivalRadioButton.TabStop = True
        Me.SurvivalRadioButton.Text = "Creative"
        Me.SurvivalRadioButton.UseVisualStyleBackColor = True
        '
        'CreativeRadioButton
        '
        Me.CreativeRadioButton.AutoSize = True
        Me.CreativeRadioButton.Location = New System.Drawing.Point(73, 100)
        Me.CreativeRadioButton.Name = "CreativeRadioButton"
        Me.CreativeRadioButton.Size = New System.Drawing.Size(64, 17)
        Me.CreativeRadioButton.TabIndex = 9
        Me.CreativeRadioButton.Text = ""
        Me.CreativeRadioButton.UseVisualStyleBackColor = True
        '
        'GameModeLabel
        '
        Me.GameModeLabel.AutoSize = True
        Me.GameModeLabel.Location = New System.Drawing.Point(7, 102)
        Me.GameModeLabel.Name = "GameModeLabel"
        Me.GameModeLabel.Size = New System.Drawing.Size(64, 13)
        Me.GameModeLabel.TabIndex = 8
        Me.GameModeLabel.Text = "GameMode:"
        '
        'PremiumCheckBox
        '
        Me.PremiumCheckBox.AutoSize = True
        Me.PremiumCheckBox.Checked = True
        Me.PremiumCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PremiumCheckBox.Location = New System.Drawing.Point(84, 83)
        Me.PremiumCheckBox.Name = "PremiumCheckBox"
        Me.PremiumCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.PremiumCheckBox.TabIndex = 7
        Me.PremiumCheckBox.UseVisualStyleBackColor = True
        '
        'PremiumLabel
        '
        Me.PremiumLabel.AutoSize = True
        Me.PremiumLabel.Location = New System.Drawing.Point(6, 82)
        Me.PremiumLabel.Name = "PremiumLabel"
        Me.PremiumLabel.Size = New System.Drawing.Size(74, 13)
        Me.PremiumLabel.TabIndex = 6
        Me.PremiumLabel.Text = "Enable PVP:"
        '
        'PlayersTextBox
        '
        Me.PlayersTextBox.Location = New System.Drawing.Point(73, 59)
        Me.PlayersTextBox.MaxLength = 3
        Me.PlayersTextBox.Name = "PlayersTextBox"
        Me.PlayersTextBox.Size = New System.Drawing.Size(24, 20)
        Me.PlayersTextBox.TabIndex = 5
        Me.PlayersTextBox.Text = "2M"
        '
        'PlayersLabel
        '
        Me.PlayersLabel.AutoSize = True
        Me.PlayersLabel.Location = New System.Drawing.Point(5, 62)
        Me.PlayersLabel.Name = "PlayersLabel"
        Me.PlayersLabel.Size = New System.Drawing.Size(67, 13)
        Me.PlayersLabel.TabIndex = 4
        Me.PlayersLabel.Text = "View Distance"
        '
        'PortTextBox
        '
        Me.PortTextBox.Location = New System.Drawing.Point(68, 37)
        Me.PortTextBox.MaxLength = 5
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(37, 20)
        Me.PortTextBox.TabIndex = 3
        Me.PortTextBox.Text = "2M"
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(4, 40)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(63, 13)
        Me.PortLabel.TabIndex = 2
        Me.PortLabel.Text = "Players Set:"
        '
        'MotdTextBox
        '
        Me.MotdTextBox.Location = New System.Drawing.Point(42, 15)
        Me.MotdTextBox.MaxLength = 20
        Me.MotdTextBox.Name = "MotdTextBox"
        Me.MotdTextBox.Size = New System.Drawing.Size(152, 20)
        Me.MotdTextBox.TabIndex = 1
        Me.MotdTextBox.Text = "Welcome to Koti Main Server"
        '
        'MotdLabel
        '
        Me.MotdLabel.AutoSize = True
        Me.MotdLabel.Location = New System.Drawing.Point(5, 17)
        Me.MotdLabel.Name = "MotdLabel"
        Me.MotdLabel.Size = New System.Drawing.Size(34, 13)
        Me.MotdLabel.TabIndex = 0
        Me.MotdLabel.Text = "Motd:"
        '
        'GenerateButton
        '
        Me.GenerateButton.Location = New System.Drawing.Point(9, 304)
        Me.GenerateButton.Name = "GenerateButton"
        Me.GenerateButton.Size = New System.Drawing.Size(69, 23)
        Me.GenerateButton.TabIndex = 6
        Me.GenerateButton.Text = "Generate"
        Me.GenerateButton.UseVisualStyleBackColor = True
        '
        'OpsButton
        '
        Me.OpsButton.Location = New System.Drawing.Point(85, 304)
        Me.OpsButton.Name = "OpsButton"
        Me.OpsButton.Size = New System.Drawing.Size(75, 23)
        Me.OpsButton.TabIndex = 7
        Me.OpsButton.Text = "OPS Settings"
        Me.OpsButton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 399)
        Me.Controls.Add(Me.OpsButton)
        Me.Controls.Add(Me.GenerateButton)
        Me.Controls.Add(Me.ServerGroupBox)
        Me.Controls.Add(Me.OptionsGroupBox)
        Me.Controls.Add(Me.WorldGroupBox)
        Me.Controls.Add(Me.TrackGroupBox)
        Me.Controls.Add(Me.MemBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Bukkit Configurator 0.0.2.0 Made by Example Author"
        Me.MemBox.ResumeLayout(False)
        Me.MemBox.PerformLayout()
        CType(Me.MemTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrackGroupBox.ResumeLayout(False)
        Me.TrackGroupBox.PerformLayout()
        Me.WorldGroupBox.ResumeLayout(False)
        Me.WorldGroupBox.PerformLayout()
        Me.OptionsGroupBox.ResumeLayout(False)
        Me.OptionsGroupBox.PerformLayout()
        Me.ServerGroupBox.ResumeLayout(False)
        Me.ServerGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MemBox As System.Windows.Forms.GroupBox
    Friend WithEvents MemTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents MemStop1Label As System.Windows.Forms.Label
    Friend WithEvents MemStop0Label As System.Windows.Forms.Label
    Friend WithEvents MemStop7Label As System.Windows.Forms.Label
    Friend WithEvents MemStop6Label As System.Windows.Forms.Label
    Friend WithEvents MemStop5Label As System.Windows.Forms.Label
    Friend WithEvents MemStop4Label As System.Windows.Forms.Label
    Friend WithEvents MemStop3Label As System.Windows.Forms.Label
    Friend WithEvents MemStop2Label As System.Windows.Forms.Label
    Friend WithEvents MemStop8Label As System.Windows.Forms.Label
    Friend WithEvents ManualMemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ManualMemLabel As System.Windows.Forms.Label
    Friend WithEvents ManualMemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManualMemUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MemTierOneLabel As System.Windows.Forms.Label
    Friend WithEvents MemTierTwoLabel As System.Windows.Forms.Label
    Friend WithEvents MemTierThreeLabel As System.Windows.Forms.Label
    Friend WithEvents MemTierNoteLabel As System.Windows.Forms.Label
    Friend WithEvents TrackGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SetMemLabel As System.Windows.Forms.Label
    Friend WithEvents MemSetNoteLabel As System.Windows.Forms.Label
    Friend WithEvents WorldGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents WorldNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WorldNameLabel As System.Windows.Forms.Label
    Friend WithEvents AnimalsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AnimalsLabel As System.Windows.Forms.Label
    Friend WithEvents SetAnimalsLabel As System.Windows.Forms.Label
    Friend WithEvents AnimalsHintLabel As System.Windows.Forms.Label
    Friend WithEvents WorldSeedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeedHintLabel As System.Windows.Forms.Label
    Friend WithEvents SetNpcsLabel As System.Windows.Forms.Label
    Friend WithEvents NpcsLabel As System.Windows.Forms.Label
    Friend WithEvents NpcsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NpcsTitleLabel As System.Windows.Forms.Label
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents HeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents SetHeightLabel As System.Windows.Forms.Label
    Friend WithEvents WorldTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WorldTypeLabel As System.Windows.Forms.Label
    Friend WithEvents StructuresTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MonstersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MonstersLabel As System.Windows.Forms.Label
    Friend WithEvents StructuresCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SetStructuresLabel As System.Windows.Forms.Label
    Friend WithEvents StructuresLabel As System.Windows.Forms.Label
    Friend WithEvents SetMonstersLabel As System.Windows.Forms.Label
    Friend WithEvents MonstersHintLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NetherCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NetherLabel As System.Windows.Forms.Label
    Friend WithEvents PvpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PvpLabel As System.Windows.Forms.Label
    Friend WithEvents DistanceLabel As System.Windows.Forms.Label
    Friend WithEvents DifficultyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DifficultyLabel As System.Windows.Forms.Label
    Friend WithEvents DistanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MotdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MotdLabel As System.Windows.Forms.Label
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents PlayersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlayersLabel As System.Windows.Forms.Label
    Friend WithEvents GameModeLabel As System.Windows.Forms.Label
    Friend WithEvents PremiumCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PremiumLabel As System.Windows.Forms.Label
    Friend WithEvents SurvivalRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CreativeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GenerateButton As System.Windows.Forms.Button
    Friend WithEvents OpsButton As System.Windows.Forms.Button

End Class

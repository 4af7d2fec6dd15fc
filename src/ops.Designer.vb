<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ops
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
        Me.NamesLabel = New System.Windows.Forms.Label()
        Me.NamesTextBox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'NamesLabel
        '
        Me.NamesLabel.AutoSize = True
        Me.NamesLabel.Location = New System.Drawing.Point(9, 9)
        Me.NamesLabel.Name = "NamesLabel"
        Me.NamesLabel.Size = New System.Drawing.Size(175, 13)
        Me.NamesLabel.TabIndex = 0
        Me.NamesLabel.Text = "Player names, one a line:"
        '
        'NamesTextBox
        '
        Me.NamesTextBox.Location = New System.Drawing.Point(12, 28)
        Me.NamesTextBox.Multiline = True
        Me.NamesTextBox.Name = "NamesTextBox"
        Me.NamesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NamesTextBox.Size = New System.Drawing.Size(200, 120)
        Me.NamesTextBox.TabIndex = 1
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(137, 154)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ops
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 186)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.NamesTextBox)
        Me.Controls.Add(Me.NamesLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ops"
        Me.Text = "OPS Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NamesLabel As System.Windows.Forms.Label
    Friend WithEvents NamesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button

End Class

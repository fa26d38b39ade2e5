<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageInstall1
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
        Me.apppanel1 = New System.Windows.Forms.Panel()
        Me.version_program = New System.Windows.Forms.Label()
        Me.panellancher = New System.Windows.Forms.Panel()
        Me.Exit_Button = New System.Windows.Forms.Button()
        Me.Down_Button = New System.Windows.Forms.Button()
        Me.Sett_button = New System.Windows.Forms.Button()
        Me.Play_Button = New System.Windows.Forms.Button()
        Me.apppanel1.SuspendLayout()
        Me.panellancher.SuspendLayout()
        Me.SuspendLayout()
        '
        'apppanel1
        '
        Me.apppanel1.BackColor = System.Drawing.Color.Transparent
        Me.apppanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.apppanel1.Controls.Add(Me.version_program)
        Me.apppanel1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.apppanel1.Location = New System.Drawing.Point(0, 318)
        Me.apppanel1.Name = "apppanel1"
        Me.apppanel1.Size = New System.Drawing.Size(679, 48)
        Me.apppanel1.TabIndex = 0
        '
        'version_program
        '
        Me.version_program.AutoSize = True
        Me.version_program.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.version_program.Location = New System.Drawing.Point(12, 17)
        Me.version_program.Name = "version_program"
        Me.version_program.Size = New System.Drawing.Size(0, 13)
        Me.version_program.TabIndex = 0
        '
        'panellancher
        '
        Me.panellancher.BackColor = System.Drawing.Color.Transparent
        Me.panellancher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panellancher.Controls.Add(Me.Exit_Button)
        Me.panellancher.Controls.Add(Me.Down_Button)
        Me.panellancher.Controls.Add(Me.Sett_button)
        Me.panellancher.Controls.Add(Me.Play_Button)
        Me.panellancher.Location = New System.Drawing.Point(52, 28)
        Me.panellancher.Name = "panellancher"
        Me.panellancher.Size = New System.Drawing.Size(247, 244)
        Me.panellancher.TabIndex = 1
        '
        'Exit_Button
        '
        Me.Exit_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Exit_Button.Location = New System.Drawing.Point(65, 183)
        Me.Exit_Button.Name = "Exit_Button"
        Me.Exit_Button.Size = New System.Drawing.Size(110, 28)
        Me.Exit_Button.TabIndex = 3
        Me.Exit_Button.Text = "Exit"
        Me.Exit_Button.UseVisualStyleBackColor = True
        '
        'Down_Button
        '
        Me.Down_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Down_Button.Location = New System.Drawing.Point(65, 131)
        Me.Down_Button.Name = "Down_Button"
        Me.Down_Button.Size = New System.Drawing.Size(110, 28)
        Me.Down_Button.TabIndex = 2
        Me.Down_Button.Text = "Download"
        Me.Down_Button.UseVisualStyleBackColor = True
        '
        'Sett_button
        '
        Me.Sett_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Sett_button.Location = New System.Drawing.Point(65, 80)
        Me.Sett_button.Name = "Sett_button"
        Me.Sett_button.Size = New System.Drawing.Size(110, 28)
        Me.Sett_button.TabIndex = 1
        Me.Sett_button.Text = "Settings"
        Me.Sett_button.UseVisualStyleBackColor = True
        '
        'Play_Button
        '
        Me.Play_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Play_Button.Location = New System.Drawing.Point(65, 35)
        Me.Play_Button.Name = "Play_Button"
        Me.Play_Button.Size = New System.Drawing.Size(110, 28)
        Me.Play_Button.TabIndex = 0
        Me.Play_Button.Text = "Play"
        Me.Play_Button.UseVisualStyleBackColor = True
        '
        'ManageInstall1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(679, 366)
        Me.Controls.Add(Me.panellancher)
        Me.Controls.Add(Me.apppanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(679, 366)
        Me.MinimumSize = New System.Drawing.Size(679, 366)
        Me.Name = "ManageInstall1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ManageInstall1"
        Me.apppanel1.ResumeLayout(False)
        Me.apppanel1.PerformLayout()
        Me.panellancher.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents apppanel1 As System.Windows.Forms.Panel
    Friend WithEvents panellancher As System.Windows.Forms.Panel
    Friend WithEvents Exit_Button As System.Windows.Forms.Button
    Friend WithEvents Down_Button As System.Windows.Forms.Button
    Friend WithEvents Sett_button As System.Windows.Forms.Button
    Friend WithEvents Play_Button As System.Windows.Forms.Button
    Friend WithEvents version_program As System.Windows.Forms.Label
End Class

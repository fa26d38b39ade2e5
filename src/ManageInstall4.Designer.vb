<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageInstall4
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
        Me.apppanelcenter = New System.Windows.Forms.Panel()
        Me.Space_Disc = New System.Windows.Forms.Label()
        Me.Folder_Button = New System.Windows.Forms.Button()
        Me.Files_Installation = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.apppanel1 = New System.Windows.Forms.Panel()
        Me.Back_button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Install_Button = New System.Windows.Forms.Button()
        Me.version_program = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.apppanelcenter.SuspendLayout()
        Me.apppanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'apppanelcenter
        '
        Me.apppanelcenter.BackColor = System.Drawing.Color.Transparent
        Me.apppanelcenter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.apppanelcenter.Controls.Add(Me.Space_Disc)
        Me.apppanelcenter.Controls.Add(Me.Folder_Button)
        Me.apppanelcenter.Controls.Add(Me.Files_Installation)
        Me.apppanelcenter.Controls.Add(Me.Label3)
        Me.apppanelcenter.Controls.Add(Me.Label2)
        Me.apppanelcenter.Controls.Add(Me.Label1)
        Me.apppanelcenter.Location = New System.Drawing.Point(257, 28)
        Me.apppanelcenter.Name = "apppanelcenter"
        Me.apppanelcenter.Size = New System.Drawing.Size(373, 240)
        Me.apppanelcenter.TabIndex = 4
        '
        'Space_Disc
        '
        Me.Space_Disc.AutoSize = True
        Me.Space_Disc.BackColor = System.Drawing.Color.Transparent
        Me.Space_Disc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Space_Disc.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Space_Disc.Location = New System.Drawing.Point(13, 193)
        Me.Space_Disc.Name = "Space_Disc"
        Me.Space_Disc.Size = New System.Drawing.Size(0, 15)
        Me.Space_Disc.TabIndex = 5
        '
        'Folder_Button
        '
        Me.Folder_Button.Location = New System.Drawing.Point(278, 132)
        Me.Folder_Button.Name = "Folder_Button"
        Me.Folder_Button.Size = New System.Drawing.Size(75, 23)
        Me.Folder_Button.TabIndex = 4
        Me.Folder_Button.UseVisualStyleBackColor = True
        '
        'Files_Installation
        '
        Me.Files_Installation.Location = New System.Drawing.Point(16, 134)
        Me.Files_Installation.Name = "Files_Installation"
        Me.Files_Installation.Size = New System.Drawing.Size(245, 20)
        Me.Files_Installation.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(13, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(13, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.MaximumSize = New System.Drawing.Size(340, 45)
        Me.Label1.MinimumSize = New System.Drawing.Size(340, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(340, 45)
        Me.Label1.TabIndex = 0
        '
        'apppanel1
        '
        Me.apppanel1.BackColor = System.Drawing.Color.Transparent
        Me.apppanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.apppanel1.Controls.Add(Me.Back_button)
        Me.apppanel1.Controls.Add(Me.Cancel_Button)
        Me.apppanel1.Controls.Add(Me.Install_Button)
        Me.apppanel1.Controls.Add(Me.version_program)
        Me.apppanel1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.apppanel1.Location = New System.Drawing.Point(0, 318)
        Me.apppanel1.Name = "apppanel1"
        Me.apppanel1.Size = New System.Drawing.Size(679, 48)
        Me.apppanel1.TabIndex = 5
        '
        'Back_button
        '
        Me.Back_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Back_button.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Back_button.Location = New System.Drawing.Point(388, 12)
        Me.Back_button.Name = "Back_button"
        Me.Back_button.Size = New System.Drawing.Size(75, 23)
        Me.Back_button.TabIndex = 3
        Me.Back_button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Cancel_Button.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Cancel_Button.Location = New System.Drawing.Point(580, 12)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Install_Button
        '
        Me.Install_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Install_Button.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Install_Button.Location = New System.Drawing.Point(484, 12)
        Me.Install_Button.Name = "Install_Button"
        Me.Install_Button.Size = New System.Drawing.Size(75, 23)
        Me.Install_Button.TabIndex = 1
        Me.Install_Button.UseVisualStyleBackColor = True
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
        'ManageInstall4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(679, 366)
        Me.Controls.Add(Me.apppanel1)
        Me.Controls.Add(Me.apppanelcenter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(679, 366)
        Me.MinimumSize = New System.Drawing.Size(679, 366)
        Me.Name = "ManageInstall4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ManageInstall4"
        Me.apppanelcenter.ResumeLayout(False)
        Me.apppanelcenter.PerformLayout()
        Me.apppanel1.ResumeLayout(False)
        Me.apppanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents apppanelcenter As System.Windows.Forms.Panel
    Friend WithEvents apppanel1 As System.Windows.Forms.Panel
    Friend WithEvents Back_button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Install_Button As System.Windows.Forms.Button
    Friend WithEvents version_program As System.Windows.Forms.Label
    Friend WithEvents Folder_Button As System.Windows.Forms.Button
    Friend WithEvents Files_Installation As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Space_Disc As System.Windows.Forms.Label
End Class

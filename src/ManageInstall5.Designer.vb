<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageInstall5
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
        Me.Finish_Button = New System.Windows.Forms.Button()
        Me.version_program = New System.Windows.Forms.Label()
        Me.apppanelcenter = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.apppanel1.SuspendLayout()
        Me.apppanelcenter.SuspendLayout()
        Me.SuspendLayout()
        '
        'apppanel1
        '
        Me.apppanel1.BackColor = System.Drawing.Color.Transparent
        Me.apppanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.apppanel1.Controls.Add(Me.Finish_Button)
        Me.apppanel1.Controls.Add(Me.version_program)
        Me.apppanel1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.apppanel1.Location = New System.Drawing.Point(0, 318)
        Me.apppanel1.Name = "apppanel1"
        Me.apppanel1.Size = New System.Drawing.Size(679, 48)
        Me.apppanel1.TabIndex = 1
        '
        'Finish_Button
        '
        Me.Finish_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Finish_Button.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Finish_Button.Location = New System.Drawing.Point(580, 12)
        Me.Finish_Button.Name = "Finish_Button"
        Me.Finish_Button.Size = New System.Drawing.Size(75, 23)
        Me.Finish_Button.TabIndex = 1
        Me.Finish_Button.UseVisualStyleBackColor = True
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
        'apppanelcenter
        '
        Me.apppanelcenter.BackColor = System.Drawing.Color.Transparent
        Me.apppanelcenter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.apppanelcenter.Controls.Add(Me.Label2)
        Me.apppanelcenter.Controls.Add(Me.Label1)
        Me.apppanelcenter.Location = New System.Drawing.Point(257, 28)
        Me.apppanelcenter.Name = "apppanelcenter"
        Me.apppanelcenter.Size = New System.Drawing.Size(373, 240)
        Me.apppanelcenter.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(16, 68)
        Me.Label2.MaximumSize = New System.Drawing.Size(340, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.MaximumSize = New System.Drawing.Size(330, 34)
        Me.Label1.MinimumSize = New System.Drawing.Size(330, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 34)
        Me.Label1.TabIndex = 0
        '
        'ManageInstall5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(679, 366)
        Me.Controls.Add(Me.apppanelcenter)
        Me.Controls.Add(Me.apppanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(679, 366)
        Me.MinimumSize = New System.Drawing.Size(679, 366)
        Me.Name = "ManageInstall5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ManageInstall5"
        Me.apppanel1.ResumeLayout(False)
        Me.apppanel1.PerformLayout()
        Me.apppanelcenter.ResumeLayout(False)
        Me.apppanelcenter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents apppanel1 As System.Windows.Forms.Panel
    Friend WithEvents version_program As System.Windows.Forms.Label
    Friend WithEvents apppanelcenter As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Finish_Button As System.Windows.Forms.Button
End Class

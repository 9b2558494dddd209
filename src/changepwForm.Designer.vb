<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class changepwForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(changepwForm))
        Me.newpw_textbox = New System.Windows.Forms.TextBox()
        Me.cpw_submit_button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OldpwLabel = New System.Windows.Forms.Label()
        Me.oldpwTextbox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'newpw_textbox
        '
        Me.newpw_textbox.Location = New System.Drawing.Point(163, 87)
        Me.newpw_textbox.Name = "newpw_textbox"
        Me.newpw_textbox.Size = New System.Drawing.Size(207, 20)
        Me.newpw_textbox.TabIndex = 1
        '
        'cpw_submit_button
        '
        Me.cpw_submit_button.Location = New System.Drawing.Point(295, 119)
        Me.cpw_submit_button.Name = "cpw_submit_button"
        Me.cpw_submit_button.Size = New System.Drawing.Size(75, 23)
        Me.cpw_submit_button.TabIndex = 2
        Me.cpw_submit_button.Text = "Submit"
        Me.cpw_submit_button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label1.Location = New System.Drawing.Point(2, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "New Password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label2.Location = New System.Drawing.Point(76, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(225, 29)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Change Password"
        '
        'OldpwLabel
        '
        Me.OldpwLabel.AutoSize = True
        Me.OldpwLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OldpwLabel.ForeColor = System.Drawing.Color.LimeGreen
        Me.OldpwLabel.Location = New System.Drawing.Point(9, 58)
        Me.OldpwLabel.Name = "OldpwLabel"
        Me.OldpwLabel.Size = New System.Drawing.Size(123, 20)
        Me.OldpwLabel.TabIndex = 4
        Me.OldpwLabel.Text = "Old Password:"
        '
        'oldpwTextbox
        '
        Me.oldpwTextbox.Location = New System.Drawing.Point(162, 58)
        Me.oldpwTextbox.Name = "oldpwTextbox"
        Me.oldpwTextbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.oldpwTextbox.Size = New System.Drawing.Size(207, 20)
        Me.oldpwTextbox.TabIndex = 0
        Me.oldpwTextbox.UseSystemPasswordChar = True
        '
        'changepwForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(381, 155)
        Me.Controls.Add(Me.oldpwTextbox)
        Me.Controls.Add(Me.OldpwLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cpw_submit_button)
        Me.Controls.Add(Me.newpw_textbox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "changepwForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents newpw_textbox As System.Windows.Forms.TextBox
    Friend WithEvents cpw_submit_button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OldpwLabel As System.Windows.Forms.Label
    Friend WithEvents oldpwTextbox As System.Windows.Forms.TextBox
End Class

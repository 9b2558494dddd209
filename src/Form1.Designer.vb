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
        Me.PwLabel = New System.Windows.Forms.Label()
        Me.pwTextbox = New System.Windows.Forms.TextBox()
        Me.login_button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PwLabel
        '
        Me.PwLabel.AutoSize = True
        Me.PwLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PwLabel.ForeColor = System.Drawing.Color.LimeGreen
        Me.PwLabel.Location = New System.Drawing.Point(9, 20)
        Me.PwLabel.Name = "PwLabel"
        Me.PwLabel.Size = New System.Drawing.Size(91, 20)
        Me.PwLabel.TabIndex = 2
        Me.PwLabel.Text = "Password:"
        '
        'pwTextbox
        '
        Me.pwTextbox.Location = New System.Drawing.Point(110, 20)
        Me.pwTextbox.Name = "pwTextbox"
        Me.pwTextbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pwTextbox.Size = New System.Drawing.Size(207, 20)
        Me.pwTextbox.TabIndex = 0
        Me.pwTextbox.UseSystemPasswordChar = True
        '
        'login_button
        '
        Me.login_button.Location = New System.Drawing.Point(242, 52)
        Me.login_button.Name = "login_button"
        Me.login_button.Size = New System.Drawing.Size(75, 23)
        Me.login_button.TabIndex = 1
        Me.login_button.Text = "Login"
        Me.login_button.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(330, 88)
        Me.Controls.Add(Me.login_button)
        Me.Controls.Add(Me.pwTextbox)
        Me.Controls.Add(Me.PwLabel)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PwLabel As System.Windows.Forms.Label
    Friend WithEvents pwTextbox As System.Windows.Forms.TextBox
    Friend WithEvents login_button As System.Windows.Forms.Button
End Class

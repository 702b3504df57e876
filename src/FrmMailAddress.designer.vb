<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMailAddress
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbBoiteMail = New System.Windows.Forms.ComboBox()
        Me.LblBoite = New System.Windows.Forms.Label()
        Me.Txtuser = New System.Windows.Forms.TextBox()
        Me.Txtpass = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmdOK = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdExit = New CloudToolkitN6.CloudDesktopButton()
        Me.ShowCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "E-mail"
        '
        'CmbBoiteMail
        '
        Me.CmbBoiteMail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBoiteMail.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbBoiteMail.FormattingEnabled = True
        Me.CmbBoiteMail.Items.AddRange(New Object() {"Gmail", "Outlook", "Yahoo! Mail"})
        Me.CmbBoiteMail.Location = New System.Drawing.Point(11, 30)
        Me.CmbBoiteMail.Name = "CmbBoiteMail"
        Me.CmbBoiteMail.Size = New System.Drawing.Size(181, 21)
        Me.CmbBoiteMail.TabIndex = 1
        '
        'LblBoite
        '
        Me.LblBoite.AutoSize = True
        Me.LblBoite.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBoite.Location = New System.Drawing.Point(11, 12)
        Me.LblBoite.Name = "LblBoite"
        Me.LblBoite.Size = New System.Drawing.Size(90, 13)
        Me.LblBoite.TabIndex = 50
        Me.LblBoite.Text = "&Boîte aux lettres"
        '
        'Txtuser
        '
        Me.Txtuser.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtuser.Location = New System.Drawing.Point(11, 81)
        Me.Txtuser.Name = "Txtuser"
        Me.Txtuser.Size = New System.Drawing.Size(181, 22)
        Me.Txtuser.TabIndex = 2
        '
        'Txtpass
        '
        Me.Txtpass.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtpass.Location = New System.Drawing.Point(11, 131)
        Me.Txtpass.Name = "Txtpass"
        Me.Txtpass.Size = New System.Drawing.Size(181, 22)
        Me.Txtpass.TabIndex = 3
        Me.Txtpass.UseSystemPasswordChar = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Mot de passe"
        '
        'CmdOK
        '
        Me.CmdOK.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdOK.AnimationSpeed = 5
        Me.CmdOK.BackColor = System.Drawing.Color.Transparent
        Me.CmdOK.BackgroundOpacity = 100
        Me.CmdOK.BackgroundOpacity_MouseDown = 250
        Me.CmdOK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdOK.BorderOpacity = 170
        Me.CmdOK.BorderWidth = 3
        Me.CmdOK.ControlText = "OK"
        Me.CmdOK.CornerRadius = 20
        Me.CmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdOK.DrawBlackTextBackground = True
        Me.CmdOK.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdOK.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.ForeColor = System.Drawing.Color.Black
        Me.CmdOK.Icon = My.Resources.Resources.valider64
        Me.CmdOK.Location = New System.Drawing.Point(202, 43)
        Me.CmdOK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(80, 96)
        Me.CmdOK.TabIndex = 4
        '
        'CmdExit
        '
        Me.CmdExit.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdExit.AnimationSpeed = 5
        Me.CmdExit.BackColor = System.Drawing.Color.Transparent
        Me.CmdExit.BackgroundOpacity = 100
        Me.CmdExit.BackgroundOpacity_MouseDown = 250
        Me.CmdExit.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdExit.BorderOpacity = 170
        Me.CmdExit.BorderWidth = 3
        Me.CmdExit.ControlText = "Quitter"
        Me.CmdExit.CornerRadius = 20
        Me.CmdExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdExit.DrawBlackTextBackground = True
        Me.CmdExit.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdExit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExit.ForeColor = System.Drawing.Color.Black
        Me.CmdExit.Icon = My.Resources.Resources.exit64
        Me.CmdExit.Location = New System.Drawing.Point(291, 43)
        Me.CmdExit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(80, 96)
        Me.CmdExit.TabIndex = 5
        '
        'ShowCheckBox
        '
        Me.ShowCheckBox.AutoSize = True
        Me.ShowCheckBox.Location = New System.Drawing.Point(11, 159)
        Me.ShowCheckBox.Name = "ShowCheckBox"
        Me.ShowCheckBox.Size = New System.Drawing.Size(139, 17)
        Me.ShowCheckBox.TabIndex = 51
        Me.ShowCheckBox.Text = "Afficher le mot de passe"
        Me.ShowCheckBox.UseVisualStyleBackColor = True
        '
        'FrmMailAddress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(381, 182)
        Me.Controls.Add(Me.ShowCheckBox)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.CmdExit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CmbBoiteMail)
        Me.Controls.Add(Me.LblBoite)
        Me.Controls.Add(Me.Txtuser)
        Me.Controls.Add(Me.Txtpass)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMailAddress"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Adresse mail"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CmbBoiteMail As System.Windows.Forms.ComboBox
    Friend WithEvents LblBoite As System.Windows.Forms.Label
    Friend WithEvents Txtuser As System.Windows.Forms.TextBox
    Friend WithEvents Txtpass As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CmdOK As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdExit As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents ShowCheckBox As System.Windows.Forms.CheckBox
End Class

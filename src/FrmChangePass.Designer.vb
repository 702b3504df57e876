<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmChangePass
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmChangePass))
        Me.GBoxSave = New System.Windows.Forms.GroupBox()
        Me.TxtUsername = New System.Windows.Forms.Label()
        Me.TxtOldPass = New System.Windows.Forms.TextBox()
        Me.LblUsername = New System.Windows.Forms.Label()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.TxtNewPass = New System.Windows.Forms.TextBox()
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicMandatoryField1 = New System.Windows.Forms.PictureBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtNewUser = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.GBoxSave.SuspendLayout()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBoxSave
        '
        Me.GBoxSave.Controls.Add(Me.TxtUsername)
        Me.GBoxSave.Controls.Add(Me.TxtOldPass)
        Me.GBoxSave.Controls.Add(Me.LblUsername)
        Me.GBoxSave.Controls.Add(Me.LblPassword)
        Me.GBoxSave.Location = New System.Drawing.Point(12, 7)
        Me.GBoxSave.Name = "GBoxSave"
        Me.GBoxSave.Size = New System.Drawing.Size(412, 70)
        Me.GBoxSave.TabIndex = 650
        Me.GBoxSave.TabStop = False
        '
        'TxtUsername
        '
        Me.TxtUsername.BackColor = System.Drawing.Color.White
        Me.TxtUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtUsername.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtUsername.ForeColor = System.Drawing.Color.Black
        Me.TxtUsername.Location = New System.Drawing.Point(182, 12)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(200, 23)
        Me.TxtUsername.TabIndex = 624
        Me.TxtUsername.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtOldPass
        '
        Me.TxtOldPass.BackColor = System.Drawing.Color.White
        Me.TxtOldPass.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtOldPass.ForeColor = System.Drawing.Color.Black
        Me.TxtOldPass.Location = New System.Drawing.Point(182, 42)
        Me.TxtOldPass.MaxLength = 25
        Me.TxtOldPass.Name = "TxtOldPass"
        Me.TxtOldPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtOldPass.Size = New System.Drawing.Size(200, 22)
        Me.TxtOldPass.TabIndex = 2
        Me.TxtOldPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblUsername
        '
        Me.LblUsername.AutoSize = True
        Me.LblUsername.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblUsername.ForeColor = System.Drawing.Color.Black
        Me.LblUsername.Location = New System.Drawing.Point(6, 16)
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(102, 14)
        Me.LblUsername.TabIndex = 620
        Me.LblUsername.Text = "&Nom d'utilisateur"
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblPassword.ForeColor = System.Drawing.Color.Black
        Me.LblPassword.Location = New System.Drawing.Point(6, 45)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(81, 14)
        Me.LblPassword.TabIndex = 632
        Me.LblPassword.Text = "&Mot de passe"
        '
        'TxtNewPass
        '
        Me.TxtNewPass.BackColor = System.Drawing.SystemColors.Control
        Me.TxtNewPass.Enabled = False
        Me.TxtNewPass.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtNewPass.ForeColor = System.Drawing.Color.Black
        Me.TxtNewPass.Location = New System.Drawing.Point(182, 42)
        Me.TxtNewPass.MaxLength = 25
        Me.TxtNewPass.Name = "TxtNewPass"
        Me.TxtNewPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtNewPass.Size = New System.Drawing.Size(200, 22)
        Me.TxtNewPass.TabIndex = 674
        Me.TxtNewPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(388, 45)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 676
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 14)
        Me.Label1.TabIndex = 675
        Me.Label1.Text = "&Nouveau mot de passe"
        '
        'PicMandatoryField1
        '
        Me.PicMandatoryField1.Image = CType(resources.GetObject("PicMandatoryField1.Image"), System.Drawing.Image)
        Me.PicMandatoryField1.Location = New System.Drawing.Point(388, 16)
        Me.PicMandatoryField1.Name = "PicMandatoryField1"
        Me.PicMandatoryField1.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField1.TabIndex = 629
        Me.PicMandatoryField1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField1, "Champ obligatoire")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'CmdSave
        '
        Me.CmdSave.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdSave.AnimationSpeed = 5
        Me.CmdSave.BackColor = System.Drawing.Color.Transparent
        Me.CmdSave.BackgroundOpacity = 100
        Me.CmdSave.BackgroundOpacity_MouseDown = 250
        Me.CmdSave.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.BorderOpacity = 170
        Me.CmdSave.BorderWidth = 3
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = CType(resources.GetObject("CmdSave.Icon"), System.Drawing.Bitmap)
        Me.CmdSave.Location = New System.Drawing.Point(120, 161)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 14
        '
        'CmdCancel
        '
        Me.CmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdCancel.AnimationSpeed = 5
        Me.CmdCancel.BackColor = System.Drawing.Color.Transparent
        Me.CmdCancel.BackgroundOpacity = 100
        Me.CmdCancel.BackgroundOpacity_MouseDown = 250
        Me.CmdCancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.BorderOpacity = 170
        Me.CmdCancel.BorderWidth = 3
        Me.CmdCancel.ControlText = "Annuler"
        Me.CmdCancel.CornerRadius = 20
        Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCancel.DrawBlackTextBackground = True
        Me.CmdCancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.Icon = CType(resources.GetObject("CmdCancel.Icon"), System.Drawing.Bitmap)
        Me.CmdCancel.Location = New System.Drawing.Point(226, 161)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 15
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtNewUser)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField1)
        Me.GroupBox1.Controls.Add(Me.TxtNewPass)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 70)
        Me.GroupBox1.TabIndex = 677
        Me.GroupBox1.TabStop = False
        '
        'TxtNewUser
        '
        Me.TxtNewUser.BackColor = System.Drawing.SystemColors.Control
        Me.TxtNewUser.Enabled = False
        Me.TxtNewUser.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtNewUser.ForeColor = System.Drawing.Color.Black
        Me.TxtNewUser.Location = New System.Drawing.Point(182, 13)
        Me.TxtNewUser.MaxLength = 25
        Me.TxtNewUser.Name = "TxtNewUser"
        Me.TxtNewUser.Size = New System.Drawing.Size(200, 22)
        Me.TxtNewUser.TabIndex = 678
        Me.TxtNewUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 14)
        Me.Label3.TabIndex = 677
        Me.Label3.Text = "&Nouveau nom d'utilisateur"
        '
        'FrmChangePass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 265)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBoxSave)
        Me.Controls.Add(Me.CmdSave)
        Me.Controls.Add(Me.CmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmChangePass"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Changer mot de passe"
        Me.GBoxSave.ResumeLayout(False)
        Me.GBoxSave.PerformLayout()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents GBoxSave As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNewPass As System.Windows.Forms.TextBox
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtOldPass As System.Windows.Forms.TextBox
    Friend WithEvents PicMandatoryField1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblUsername As System.Windows.Forms.Label
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtUsername As System.Windows.Forms.Label
    Friend WithEvents TxtNewUser As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class

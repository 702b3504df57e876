<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveUsers
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveUsers))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicMandatoryField4 = New System.Windows.Forms.PictureBox
        Me.PicMandatoryField3 = New System.Windows.Forms.PictureBox
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox
        Me.GBoxSave = New System.Windows.Forms.GroupBox
        Me.LblRole = New System.Windows.Forms.Label
        Me.CmbRole = New System.Windows.Forms.ComboBox
        Me.TxtPassword = New System.Windows.Forms.TextBox
        Me.TxtCodeUser = New System.Windows.Forms.Label
        Me.LblUsername = New System.Windows.Forms.Label
        Me.LblCodeUser = New System.Windows.Forms.Label
        Me.LblPassword = New System.Windows.Forms.Label
        Me.TxtUsername = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBoxSave.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicMandatoryField4
        '
        Me.PicMandatoryField4.Image = My.Resources.Resources.mandatoryfield16
        Me.PicMandatoryField4.Location = New System.Drawing.Point(348, 101)
        Me.PicMandatoryField4.Name = "PicMandatoryField4"
        Me.PicMandatoryField4.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField4.TabIndex = 671
        Me.PicMandatoryField4.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField4, "Champ obligatoire")
        '
        'PicMandatoryField3
        '
        Me.PicMandatoryField3.Image = CType(resources.GetObject("PicMandatoryField3.Image"), System.Drawing.Image)
        Me.PicMandatoryField3.Location = New System.Drawing.Point(348, 73)
        Me.PicMandatoryField3.Name = "PicMandatoryField3"
        Me.PicMandatoryField3.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField3.TabIndex = 643
        Me.PicMandatoryField3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField3, "Champ obligatoire")
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(347, 44)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 629
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'PicPrimaryKey1
        '
        Me.PicPrimaryKey1.Image = CType(resources.GetObject("PicPrimaryKey1.Image"), System.Drawing.Image)
        Me.PicPrimaryKey1.Location = New System.Drawing.Point(120, 17)
        Me.PicPrimaryKey1.Name = "PicPrimaryKey1"
        Me.PicPrimaryKey1.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey1.TabIndex = 624
        Me.PicPrimaryKey1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrimaryKey1, "Clé primaire")
        '
        'GBoxSave
        '
        Me.GBoxSave.Controls.Add(Me.LblRole)
        Me.GBoxSave.Controls.Add(Me.CmbRole)
        Me.GBoxSave.Controls.Add(Me.PicMandatoryField4)
        Me.GBoxSave.Controls.Add(Me.TxtPassword)
        Me.GBoxSave.Controls.Add(Me.PicMandatoryField3)
        Me.GBoxSave.Controls.Add(Me.PicMandatoryField2)
        Me.GBoxSave.Controls.Add(Me.PicPrimaryKey1)
        Me.GBoxSave.Controls.Add(Me.TxtCodeUser)
        Me.GBoxSave.Controls.Add(Me.LblUsername)
        Me.GBoxSave.Controls.Add(Me.LblCodeUser)
        Me.GBoxSave.Controls.Add(Me.LblPassword)
        Me.GBoxSave.Controls.Add(Me.TxtUsername)
        Me.GBoxSave.Location = New System.Drawing.Point(12, 7)
        Me.GBoxSave.Name = "GBoxSave"
        Me.GBoxSave.Size = New System.Drawing.Size(372, 128)
        Me.GBoxSave.TabIndex = 649
        Me.GBoxSave.TabStop = False
        '
        'LblRole
        '
        Me.LblRole.AutoSize = True
        Me.LblRole.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblRole.Location = New System.Drawing.Point(6, 102)
        Me.LblRole.Name = "LblRole"
        Me.LblRole.Size = New System.Drawing.Size(31, 14)
        Me.LblRole.TabIndex = 673
        Me.LblRole.Text = "&Type"
        '
        'CmbRole
        '
        Me.CmbRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRole.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbRole.FormattingEnabled = True
        Me.CmbRole.Items.AddRange(New Object() {"Administrateur", "Utilisateur"})
        Me.CmbRole.Location = New System.Drawing.Point(142, 99)
        Me.CmbRole.Name = "CmbRole"
        Me.CmbRole.Size = New System.Drawing.Size(200, 22)
        Me.CmbRole.TabIndex = 3
        '
        'TxtPassword
        '
        Me.TxtPassword.BackColor = System.Drawing.Color.White
        Me.TxtPassword.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtPassword.ForeColor = System.Drawing.Color.Black
        Me.TxtPassword.Location = New System.Drawing.Point(142, 70)
        Me.TxtPassword.MaxLength = 25
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(200, 22)
        Me.TxtPassword.TabIndex = 2
        Me.TxtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCodeUser
        '
        Me.TxtCodeUser.BackColor = System.Drawing.Color.White
        Me.TxtCodeUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCodeUser.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeUser.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeUser.Location = New System.Drawing.Point(142, 13)
        Me.TxtCodeUser.Name = "TxtCodeUser"
        Me.TxtCodeUser.Size = New System.Drawing.Size(200, 23)
        Me.TxtCodeUser.TabIndex = 623
        Me.TxtCodeUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblUsername
        '
        Me.LblUsername.AutoSize = True
        Me.LblUsername.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblUsername.ForeColor = System.Drawing.Color.Black
        Me.LblUsername.Location = New System.Drawing.Point(6, 44)
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(102, 14)
        Me.LblUsername.TabIndex = 620
        Me.LblUsername.Text = "&Nom d'utilisateur"
        '
        'LblCodeUser
        '
        Me.LblCodeUser.AutoSize = True
        Me.LblCodeUser.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblCodeUser.ForeColor = System.Drawing.Color.Black
        Me.LblCodeUser.Location = New System.Drawing.Point(6, 17)
        Me.LblCodeUser.Name = "LblCodeUser"
        Me.LblCodeUser.Size = New System.Drawing.Size(91, 14)
        Me.LblCodeUser.TabIndex = 619
        Me.LblCodeUser.Text = "&Code utlisateur"
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblPassword.ForeColor = System.Drawing.Color.Black
        Me.LblPassword.Location = New System.Drawing.Point(6, 73)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(81, 14)
        Me.LblPassword.TabIndex = 632
        Me.LblPassword.Text = "&Mot de passe"
        '
        'TxtUsername
        '
        Me.TxtUsername.BackColor = System.Drawing.Color.White
        Me.TxtUsername.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtUsername.ForeColor = System.Drawing.Color.Black
        Me.TxtUsername.Location = New System.Drawing.Point(142, 41)
        Me.TxtUsername.MaxLength = 25
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(200, 22)
        Me.TxtUsername.TabIndex = 1
        Me.TxtUsername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.CmdSave.Location = New System.Drawing.Point(100, 144)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 12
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
        Me.CmdCancel.Location = New System.Drawing.Point(204, 144)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 13
        '
        'FrmSaveUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 251)
        Me.Controls.Add(Me.CmdSave)
        Me.Controls.Add(Me.GBoxSave)
        Me.Controls.Add(Me.CmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveUsers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBoxSave.ResumeLayout(False)
        Me.GBoxSave.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PicMandatoryField3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents GBoxSave As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodeUser As System.Windows.Forms.Label
    Friend WithEvents LblUsername As System.Windows.Forms.Label
    Friend WithEvents LblCodeUser As System.Windows.Forms.Label
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents TxtUsername As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents LblRole As System.Windows.Forms.Label
    Friend WithEvents CmbRole As System.Windows.Forms.ComboBox
    Friend WithEvents PicMandatoryField4 As System.Windows.Forms.PictureBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmActivation))
        Me.TxtTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCodeMachine = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtProductCode = New System.Windows.Forms.TextBox()
        Me.TxtProductName = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TxtUsername = New System.Windows.Forms.Label()
        Me.TxtMachine = New System.Windows.Forms.Label()
        Me.TxtOS = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BtnCopy = New System.Windows.Forms.Button()
        Me.BtnMail = New System.Windows.Forms.Button()
        Me.BtnActivation = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtTitle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.ForeColor = System.Drawing.Color.Black
        Me.TxtTitle.Location = New System.Drawing.Point(0, 367)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(406, 27)
        Me.TxtTitle.TabIndex = 13
        Me.TxtTitle.Text = "Title"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 40)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Activation Produit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCodeMachine
        '
        Me.TxtCodeMachine.AutoEllipsis = True
        Me.TxtCodeMachine.BackColor = System.Drawing.Color.Transparent
        Me.TxtCodeMachine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodeMachine.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TxtCodeMachine.Location = New System.Drawing.Point(124, 49)
        Me.TxtCodeMachine.Name = "TxtCodeMachine"
        Me.TxtCodeMachine.Size = New System.Drawing.Size(267, 15)
        Me.TxtCodeMachine.TabIndex = 16
        Me.TxtCodeMachine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "&Code Machine :"
        '
        'TxtProductCode
        '
        Me.TxtProductCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProductCode.Location = New System.Drawing.Point(124, 152)
        Me.TxtProductCode.Name = "TxtProductCode"
        Me.TxtProductCode.Size = New System.Drawing.Size(267, 21)
        Me.TxtProductCode.TabIndex = 1
        '
        'TxtProductName
        '
        Me.TxtProductName.AutoEllipsis = True
        Me.TxtProductName.BackColor = System.Drawing.Color.Transparent
        Me.TxtProductName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProductName.ForeColor = System.Drawing.Color.Black
        Me.TxtProductName.Location = New System.Drawing.Point(124, 70)
        Me.TxtProductName.Name = "TxtProductName"
        Me.TxtProductName.Size = New System.Drawing.Size(267, 15)
        Me.TxtProductName.TabIndex = 19
        Me.TxtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "&Nom du Produit :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "&Code du Produit :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(14, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "&Utilisateur :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(14, 113)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "&Nom PC :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(14, 134)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "&Version OS :"
        '
        'TxtUsername
        '
        Me.TxtUsername.BackColor = System.Drawing.Color.Transparent
        Me.TxtUsername.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUsername.ForeColor = System.Drawing.Color.Black
        Me.TxtUsername.Location = New System.Drawing.Point(124, 91)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(267, 15)
        Me.TxtUsername.TabIndex = 32
        Me.TxtUsername.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMachine
        '
        Me.TxtMachine.BackColor = System.Drawing.Color.Transparent
        Me.TxtMachine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMachine.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TxtMachine.Location = New System.Drawing.Point(124, 112)
        Me.TxtMachine.Name = "TxtMachine"
        Me.TxtMachine.Size = New System.Drawing.Size(267, 15)
        Me.TxtMachine.TabIndex = 33
        Me.TxtMachine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtOS
        '
        Me.TxtOS.BackColor = System.Drawing.Color.Transparent
        Me.TxtOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOS.ForeColor = System.Drawing.Color.Black
        Me.TxtOS.Location = New System.Drawing.Point(124, 133)
        Me.TxtOS.Name = "TxtOS"
        Me.TxtOS.Size = New System.Drawing.Size(267, 15)
        Me.TxtOS.TabIndex = 34
        Me.TxtOS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(306, 178)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(94, 40)
        Me.BtnExit.TabIndex = 5
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = My.Resources.Resources.Activation128
        Me.PictureBox2.Location = New System.Drawing.Point(276, 223)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 142)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 839
        Me.PictureBox2.TabStop = False
        '
        'BtnCopy
        '
        Me.BtnCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCopy.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCopy.Image = My.Resources.Resources.copy32
        Me.BtnCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnCopy.Location = New System.Drawing.Point(106, 178)
        Me.BtnCopy.Name = "BtnCopy"
        Me.BtnCopy.Size = New System.Drawing.Size(94, 40)
        Me.BtnCopy.TabIndex = 3
        Me.BtnCopy.Text = "&Copier"
        Me.BtnCopy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCopy.UseVisualStyleBackColor = False
        '
        'BtnMail
        '
        Me.BtnMail.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMail.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMail.Image = My.Resources.Resources.mail32
        Me.BtnMail.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMail.Location = New System.Drawing.Point(206, 178)
        Me.BtnMail.Name = "BtnMail"
        Me.BtnMail.Size = New System.Drawing.Size(94, 40)
        Me.BtnMail.TabIndex = 4
        Me.BtnMail.Text = "&E-mail"
        Me.BtnMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMail.UseVisualStyleBackColor = False
        '
        'BtnActivation
        '
        Me.BtnActivation.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnActivation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnActivation.Enabled = False
        Me.BtnActivation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnActivation.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnActivation.Image = My.Resources.Resources.Activation32
        Me.BtnActivation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnActivation.Location = New System.Drawing.Point(6, 178)
        Me.BtnActivation.Name = "BtnActivation"
        Me.BtnActivation.Size = New System.Drawing.Size(94, 40)
        Me.BtnActivation.TabIndex = 2
        Me.BtnActivation.Text = "&Activer"
        Me.BtnActivation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnActivation.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.Logo_Priteno
        Me.PictureBox1.Location = New System.Drawing.Point(2, 223)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(270, 142)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(286, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 20)
        Me.Button1.TabIndex = 840
        Me.Button1.Text = "&Code du Produit"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FrmActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(406, 394)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.BtnCopy)
        Me.Controls.Add(Me.BtnMail)
        Me.Controls.Add(Me.BtnActivation)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TxtUsername)
        Me.Controls.Add(Me.TxtMachine)
        Me.Controls.Add(Me.TxtOS)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtProductName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtProductCode)
        Me.Controls.Add(Me.TxtCodeMachine)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TxtTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmActivation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Activation Produit"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCodeMachine As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtProductCode As System.Windows.Forms.TextBox
    Friend WithEvents TxtProductName As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TxtUsername As System.Windows.Forms.Label
    Friend WithEvents TxtMachine As System.Windows.Forms.Label
    Friend WithEvents TxtOS As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnActivation As System.Windows.Forms.Button
    Friend WithEvents BtnMail As System.Windows.Forms.Button
    Friend WithEvents BtnCopy As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

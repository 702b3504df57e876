<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveAgency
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveAgency))
        Me.TxtLibelle = New System.Windows.Forms.TextBox()
        Me.LblLibelle = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField3 = New System.Windows.Forms.PictureBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmbBank = New System.Windows.Forms.ComboBox()
        Me.TblBancBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.TxtRIBLength = New System.Windows.Forms.Label()
        Me.TxtRIB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtDevise = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtAdrAgency = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCodeAgence = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.TblBancTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtLibelle
        '
        Me.TxtLibelle.BackColor = System.Drawing.Color.White
        Me.TxtLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibelle.ForeColor = System.Drawing.Color.Black
        Me.TxtLibelle.Location = New System.Drawing.Point(114, 41)
        Me.TxtLibelle.MaxLength = 50
        Me.TxtLibelle.Name = "TxtLibelle"
        Me.TxtLibelle.Size = New System.Drawing.Size(250, 22)
        Me.TxtLibelle.TabIndex = 1
        Me.TxtLibelle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLibelle
        '
        Me.LblLibelle.AutoSize = True
        Me.LblLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLibelle.ForeColor = System.Drawing.Color.Black
        Me.LblLibelle.Location = New System.Drawing.Point(6, 44)
        Me.LblLibelle.Name = "LblLibelle"
        Me.LblLibelle.Size = New System.Drawing.Size(45, 14)
        Me.LblLibelle.TabIndex = 23
        Me.LblLibelle.Text = "&Libellé"
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(369, 44)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 672
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'PicPrimaryKey1
        '
        Me.PicPrimaryKey1.Image = CType(resources.GetObject("PicPrimaryKey1.Image"), System.Drawing.Image)
        Me.PicPrimaryKey1.Location = New System.Drawing.Point(92, 17)
        Me.PicPrimaryKey1.Name = "PicPrimaryKey1"
        Me.PicPrimaryKey1.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey1.TabIndex = 629
        Me.PicPrimaryKey1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrimaryKey1, "Clé primaire")
        '
        'PicMandatoryField3
        '
        Me.PicMandatoryField3.Image = CType(resources.GetObject("PicMandatoryField3.Image"), System.Drawing.Image)
        Me.PicMandatoryField3.Location = New System.Drawing.Point(369, 70)
        Me.PicMandatoryField3.Name = "PicMandatoryField3"
        Me.PicMandatoryField3.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField3.TabIndex = 708
        Me.PicMandatoryField3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField3, "Champ obligatoire")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CmbBank)
        Me.GroupBox1.Controls.Add(Me.TxtRIBLength)
        Me.GroupBox1.Controls.Add(Me.TxtRIB)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtDevise)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtAdrAgency)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtCodeAgence)
        Me.GroupBox1.Controls.Add(Me.TxtLibelle)
        Me.GroupBox1.Controls.Add(Me.LblLibelle)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Controls.Add(Me.PicPrimaryKey1)
        Me.GroupBox1.Controls.Add(Me.Lbl1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 177)
        Me.GroupBox1.TabIndex = 674
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 707
        Me.Label4.Text = "&Banque"
        '
        'CmbBank
        '
        Me.CmbBank.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblBancBindingSource, "idbanc", True))
        Me.CmbBank.DataSource = Me.TblBancBindingSource
        Me.CmbBank.DisplayMember = "libbanc"
        Me.CmbBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBank.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbBank.FormattingEnabled = True
        Me.CmbBank.Location = New System.Drawing.Point(114, 68)
        Me.CmbBank.Name = "CmbBank"
        Me.CmbBank.Size = New System.Drawing.Size(250, 22)
        Me.CmbBank.TabIndex = 706
        Me.CmbBank.ValueMember = "libbanc"
        '
        'TblBancBindingSource
        '
        Me.TblBancBindingSource.DataMember = "TblBanc"
        Me.TblBancBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'SlipChecksDataSet
        '
        Me.SlipChecksDataSet.DataSetName = "SlipChecksDataSet"
        Me.SlipChecksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxtRIBLength
        '
        Me.TxtRIBLength.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRIBLength.ForeColor = System.Drawing.Color.Red
        Me.TxtRIBLength.Location = New System.Drawing.Point(369, 148)
        Me.TxtRIBLength.Name = "TxtRIBLength"
        Me.TxtRIBLength.Size = New System.Drawing.Size(25, 22)
        Me.TxtRIBLength.TabIndex = 705
        Me.TxtRIBLength.Text = "0"
        Me.TxtRIBLength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtRIB
        '
        Me.TxtRIB.BackColor = System.Drawing.Color.White
        Me.TxtRIB.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRIB.ForeColor = System.Drawing.Color.Black
        Me.TxtRIB.Location = New System.Drawing.Point(114, 148)
        Me.TxtRIB.MaxLength = 20
        Me.TxtRIB.Name = "TxtRIB"
        Me.TxtRIB.Size = New System.Drawing.Size(250, 22)
        Me.TxtRIB.TabIndex = 703
        Me.TxtRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 14)
        Me.Label3.TabIndex = 704
        Me.Label3.Text = "&RIB"
        '
        'TxtDevise
        '
        Me.TxtDevise.BackColor = System.Drawing.Color.White
        Me.TxtDevise.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDevise.ForeColor = System.Drawing.Color.Black
        Me.TxtDevise.Location = New System.Drawing.Point(114, 121)
        Me.TxtDevise.MaxLength = 50
        Me.TxtDevise.Name = "TxtDevise"
        Me.TxtDevise.Size = New System.Drawing.Size(250, 22)
        Me.TxtDevise.TabIndex = 701
        Me.TxtDevise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 14)
        Me.Label2.TabIndex = 702
        Me.Label2.Text = "&Code Devise"
        '
        'TxtAdrAgency
        '
        Me.TxtAdrAgency.BackColor = System.Drawing.Color.White
        Me.TxtAdrAgency.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdrAgency.ForeColor = System.Drawing.Color.Black
        Me.TxtAdrAgency.Location = New System.Drawing.Point(114, 94)
        Me.TxtAdrAgency.MaxLength = 100
        Me.TxtAdrAgency.Name = "TxtAdrAgency"
        Me.TxtAdrAgency.Size = New System.Drawing.Size(250, 22)
        Me.TxtAdrAgency.TabIndex = 699
        Me.TxtAdrAgency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 14)
        Me.Label1.TabIndex = 700
        Me.Label1.Text = "&Adresse"
        '
        'TxtCodeAgence
        '
        Me.TxtCodeAgence.BackColor = System.Drawing.Color.White
        Me.TxtCodeAgence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCodeAgence.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeAgence.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeAgence.Location = New System.Drawing.Point(114, 13)
        Me.TxtCodeAgence.Name = "TxtCodeAgence"
        Me.TxtCodeAgence.Size = New System.Drawing.Size(250, 23)
        Me.TxtCodeAgence.TabIndex = 8
        Me.TxtCodeAgence.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.Black
        Me.Lbl1.Location = New System.Drawing.Point(6, 17)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(76, 14)
        Me.Lbl1.TabIndex = 23
        Me.Lbl1.Text = "&Code Agence"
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
        Me.CmdCancel.Location = New System.Drawing.Point(217, 190)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 22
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
        Me.CmdSave.BorderWidth = 2
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = CType(resources.GetObject("CmdSave.Icon"), System.Drawing.Bitmap)
        Me.CmdSave.Location = New System.Drawing.Point(113, 190)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 21
        '
        'TblBancTableAdapter
        '
        Me.TblBancTableAdapter.ClearBeforeFill = True
        '
        'FrmSaveAgency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 292)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveAgency"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents LblLibelle As System.Windows.Forms.Label
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TxtLibelle As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodeAgence As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents TxtRIB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtDevise As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtAdrAgency As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtRIBLength As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbBank As System.Windows.Forms.ComboBox
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents TblBancBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBancTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter
    Friend WithEvents PicMandatoryField3 As System.Windows.Forms.PictureBox
End Class

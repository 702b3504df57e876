<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveCheck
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveCheck))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DTPDate = New System.Windows.Forms.DateTimePicker()
        Me.TxtTrans = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtCodAgc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PicMandatoryField1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtMontant = New System.Windows.Forms.TextBox()
        Me.CmbBank = New System.Windows.Forms.ComboBox()
        Me.TblBancBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNumCheck = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCodeCheck = New System.Windows.Forms.Label()
        Me.TxtLoc = New System.Windows.Forms.TextBox()
        Me.LblLibelle = New System.Windows.Forms.Label()
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.TblBancTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DTPDate)
        Me.GroupBox1.Controls.Add(Me.TxtTrans)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TxtCodAgc)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtMontant)
        Me.GroupBox1.Controls.Add(Me.CmbBank)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtNumCheck)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtCodeCheck)
        Me.GroupBox1.Controls.Add(Me.TxtLoc)
        Me.GroupBox1.Controls.Add(Me.LblLibelle)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Controls.Add(Me.PicPrimaryKey1)
        Me.GroupBox1.Controls.Add(Me.Lbl1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 226)
        Me.GroupBox1.TabIndex = 677
        Me.GroupBox1.TabStop = False
        '
        'DTPDate
        '
        Me.DTPDate.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTPDate.Location = New System.Drawing.Point(114, 196)
        Me.DTPDate.Name = "DTPDate"
        Me.DTPDate.Size = New System.Drawing.Size(250, 22)
        Me.DTPDate.TabIndex = 8
        '
        'TxtTrans
        '
        Me.TxtTrans.BackColor = System.Drawing.Color.White
        Me.TxtTrans.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtTrans.ForeColor = System.Drawing.Color.Black
        Me.TxtTrans.Location = New System.Drawing.Point(114, 144)
        Me.TxtTrans.MaxLength = 100
        Me.TxtTrans.Name = "TxtTrans"
        Me.TxtTrans.Size = New System.Drawing.Size(250, 22)
        Me.TxtTrans.TabIndex = 6
        Me.TxtTrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 712
        Me.Label6.Text = "&Émetteur"
        '
        'TxtCodAgc
        '
        Me.TxtCodAgc.BackColor = System.Drawing.Color.White
        Me.TxtCodAgc.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodAgc.ForeColor = System.Drawing.Color.Black
        Me.TxtCodAgc.Location = New System.Drawing.Point(114, 92)
        Me.TxtCodAgc.MaxLength = 50
        Me.TxtCodAgc.Name = "TxtCodAgc"
        Me.TxtCodAgc.Size = New System.Drawing.Size(250, 22)
        Me.TxtCodAgc.TabIndex = 4
        Me.TxtCodAgc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 14)
        Me.Label5.TabIndex = 710
        Me.Label5.Text = "&Code agence"
        '
        'PicMandatoryField1
        '
        Me.PicMandatoryField1.Image = CType(resources.GetObject("PicMandatoryField1.Image"), System.Drawing.Image)
        Me.PicMandatoryField1.Location = New System.Drawing.Point(369, 42)
        Me.PicMandatoryField1.Name = "PicMandatoryField1"
        Me.PicMandatoryField1.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField1.TabIndex = 708
        Me.PicMandatoryField1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField1, "Champ obligatoire")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 707
        Me.Label4.Text = "&Banque"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 14)
        Me.Label3.TabIndex = 704
        Me.Label3.Text = "&Date"
        '
        'TxtMontant
        '
        Me.TxtMontant.BackColor = System.Drawing.Color.White
        Me.TxtMontant.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtMontant.ForeColor = System.Drawing.Color.Black
        Me.TxtMontant.Location = New System.Drawing.Point(114, 170)
        Me.TxtMontant.MaxLength = 50
        Me.TxtMontant.Name = "TxtMontant"
        Me.TxtMontant.Size = New System.Drawing.Size(250, 22)
        Me.TxtMontant.TabIndex = 7
        Me.TxtMontant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmbBank
        '
        Me.CmbBank.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblBancBindingSource, "idbanc", True))
        Me.CmbBank.DataSource = Me.TblBancBindingSource
        Me.CmbBank.DisplayMember = "libbanc"
        Me.CmbBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBank.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbBank.FormattingEnabled = True
        Me.CmbBank.Location = New System.Drawing.Point(114, 40)
        Me.CmbBank.Name = "CmbBank"
        Me.CmbBank.Size = New System.Drawing.Size(250, 22)
        Me.CmbBank.TabIndex = 2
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 14)
        Me.Label2.TabIndex = 702
        Me.Label2.Text = "&Montant"
        '
        'TxtNumCheck
        '
        Me.TxtNumCheck.BackColor = System.Drawing.Color.White
        Me.TxtNumCheck.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtNumCheck.ForeColor = System.Drawing.Color.Black
        Me.TxtNumCheck.Location = New System.Drawing.Point(114, 118)
        Me.TxtNumCheck.MaxLength = 100
        Me.TxtNumCheck.Name = "TxtNumCheck"
        Me.TxtNumCheck.Size = New System.Drawing.Size(250, 22)
        Me.TxtNumCheck.TabIndex = 5
        Me.TxtNumCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 14)
        Me.Label1.TabIndex = 700
        Me.Label1.Text = "&N° chèque"
        '
        'TxtCodeCheck
        '
        Me.TxtCodeCheck.BackColor = System.Drawing.Color.White
        Me.TxtCodeCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCodeCheck.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeCheck.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeCheck.Location = New System.Drawing.Point(114, 13)
        Me.TxtCodeCheck.Name = "TxtCodeCheck"
        Me.TxtCodeCheck.Size = New System.Drawing.Size(250, 23)
        Me.TxtCodeCheck.TabIndex = 1
        Me.TxtCodeCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtLoc
        '
        Me.TxtLoc.BackColor = System.Drawing.Color.White
        Me.TxtLoc.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtLoc.ForeColor = System.Drawing.Color.Black
        Me.TxtLoc.Location = New System.Drawing.Point(114, 66)
        Me.TxtLoc.MaxLength = 50
        Me.TxtLoc.Name = "TxtLoc"
        Me.TxtLoc.Size = New System.Drawing.Size(250, 22)
        Me.TxtLoc.TabIndex = 3
        Me.TxtLoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLibelle
        '
        Me.LblLibelle.AutoSize = True
        Me.LblLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLibelle.ForeColor = System.Drawing.Color.Black
        Me.LblLibelle.Location = New System.Drawing.Point(6, 69)
        Me.LblLibelle.Name = "LblLibelle"
        Me.LblLibelle.Size = New System.Drawing.Size(50, 14)
        Me.LblLibelle.TabIndex = 23
        Me.LblLibelle.Text = "&Localité"
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(369, 172)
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
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.Black
        Me.Lbl1.Location = New System.Drawing.Point(6, 17)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(78, 14)
        Me.Lbl1.TabIndex = 23
        Me.Lbl1.Text = "&Code Chèque"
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
        Me.CmdCancel.Location = New System.Drawing.Point(214, 238)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 10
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
        Me.CmdSave.BorderWidth = 2
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = CType(resources.GetObject("CmdSave.Icon"), System.Drawing.Bitmap)
        Me.CmdSave.Location = New System.Drawing.Point(110, 238)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 9
        '
        'TblBancTableAdapter
        '
        Me.TblBancTableAdapter.ClearBeforeFill = True
        '
        'FrmSaveCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 340)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PicMandatoryField1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbBank As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtMontant As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtNumCheck As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCodeCheck As System.Windows.Forms.Label
    Friend WithEvents TxtLoc As System.Windows.Forms.TextBox
    Friend WithEvents LblLibelle As System.Windows.Forms.Label
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents SlipChecksDataSet As SlipChecksDataSet
    Friend WithEvents TblBancBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBancTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter
    Friend WithEvents TxtCodAgc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtTrans As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DTPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
End Class

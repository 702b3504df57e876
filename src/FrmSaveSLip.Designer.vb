<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveSLip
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveSLip))
        Me.ListViewAddChecks = New System.Windows.Forms.ListView()
        Me.cod = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Amount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._Date = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CmdAdd = New System.Windows.Forms.Button()
        Me.CmdDelete = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnAgency = New System.Windows.Forms.Button()
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTPDateRemise = New System.Windows.Forms.DateTimePicker()
        Me.PicMandatoryField1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNumSlip = New System.Windows.Forms.Label()
        Me.CmbBank = New System.Windows.Forms.ComboBox()
        Me.LblLibelle = New System.Windows.Forms.Label()
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtNbrCheck = New System.Windows.Forms.Label()
        Me.TxtTotal = New System.Windows.Forms.Label()
        Me.TblBancTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter()
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.TblBancBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListViewAddChecks
        '
        Me.ListViewAddChecks.BackColor = System.Drawing.Color.White
        Me.ListViewAddChecks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListViewAddChecks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cod, Me.Amount, Me._Date})
        Me.ListViewAddChecks.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewAddChecks.ForeColor = System.Drawing.Color.Black
        Me.ListViewAddChecks.FullRowSelect = True
        Me.ListViewAddChecks.GridLines = True
        Me.ListViewAddChecks.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewAddChecks.HideSelection = False
        Me.ListViewAddChecks.Location = New System.Drawing.Point(9, 16)
        Me.ListViewAddChecks.MultiSelect = False
        Me.ListViewAddChecks.Name = "ListViewAddChecks"
        Me.ListViewAddChecks.Size = New System.Drawing.Size(318, 110)
        Me.ListViewAddChecks.TabIndex = 4
        Me.ListViewAddChecks.UseCompatibleStateImageBehavior = False
        Me.ListViewAddChecks.View = System.Windows.Forms.View.Details
        '
        'cod
        '
        Me.cod.Text = "Code"
        Me.cod.Width = 71
        '
        'Amount
        '
        Me.Amount.Text = "Montant"
        Me.Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Amount.Width = 140
        '
        '_Date
        '
        Me._Date.Text = "Date"
        Me._Date.Width = 85
        '
        'CmdAdd
        '
        Me.CmdAdd.BackColor = System.Drawing.Color.White
        Me.CmdAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdAdd.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAdd.ForeColor = System.Drawing.Color.Black
        Me.CmdAdd.Image = My.Resources.Resources.add32
        Me.CmdAdd.Location = New System.Drawing.Point(333, 16)
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Size = New System.Drawing.Size(50, 50)
        Me.CmdAdd.TabIndex = 5
        Me.CmdAdd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CmdAdd.UseVisualStyleBackColor = False
        '
        'CmdDelete
        '
        Me.CmdDelete.BackColor = System.Drawing.Color.White
        Me.CmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdDelete.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDelete.ForeColor = System.Drawing.Color.Black
        Me.CmdDelete.Image = My.Resources.Resources.remove32
        Me.CmdDelete.Location = New System.Drawing.Point(333, 76)
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(50, 50)
        Me.CmdDelete.TabIndex = 6
        Me.CmdDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CmdDelete.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.BtnAgency)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DTPDateRemise)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtNumSlip)
        Me.GroupBox1.Controls.Add(Me.CmbBank)
        Me.GroupBox1.Controls.Add(Me.LblLibelle)
        Me.GroupBox1.Controls.Add(Me.PicPrimaryKey1)
        Me.GroupBox1.Controls.Add(Me.Lbl1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 122)
        Me.GroupBox1.TabIndex = 892
        Me.GroupBox1.TabStop = False
        '
        'BtnAgency
        '
        Me.BtnAgency.Enabled = False
        Me.BtnAgency.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.BtnAgency.ForeColor = System.Drawing.Color.Black
        Me.BtnAgency.Location = New System.Drawing.Point(114, 91)
        Me.BtnAgency.Name = "BtnAgency"
        Me.BtnAgency.Size = New System.Drawing.Size(250, 22)
        Me.BtnAgency.TabIndex = 3
        Me.BtnAgency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAgency.UseVisualStyleBackColor = True
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(369, 94)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 714
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 14)
        Me.Label3.TabIndex = 713
        Me.Label3.Text = "&Agence"
        '
        'DTPDateRemise
        '
        Me.DTPDateRemise.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTPDateRemise.Location = New System.Drawing.Point(114, 40)
        Me.DTPDateRemise.Name = "DTPDateRemise"
        Me.DTPDateRemise.Size = New System.Drawing.Size(250, 22)
        Me.DTPDateRemise.TabIndex = 1
        '
        'PicMandatoryField1
        '
        Me.PicMandatoryField1.Image = CType(resources.GetObject("PicMandatoryField1.Image"), System.Drawing.Image)
        Me.PicMandatoryField1.Location = New System.Drawing.Point(369, 68)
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
        Me.Label4.Location = New System.Drawing.Point(6, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 707
        Me.Label4.Text = "&Banque"
        '
        'TxtNumSlip
        '
        Me.TxtNumSlip.BackColor = System.Drawing.Color.White
        Me.TxtNumSlip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNumSlip.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtNumSlip.ForeColor = System.Drawing.Color.Black
        Me.TxtNumSlip.Location = New System.Drawing.Point(114, 13)
        Me.TxtNumSlip.Name = "TxtNumSlip"
        Me.TxtNumSlip.Size = New System.Drawing.Size(250, 23)
        Me.TxtNumSlip.TabIndex = 8
        Me.TxtNumSlip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbBank
        '
        Me.CmbBank.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblBancBindingSource, "idbanc", True))
        Me.CmbBank.DataSource = Me.TblBancBindingSource
        Me.CmbBank.DisplayMember = "libbanc"
        Me.CmbBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBank.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbBank.FormattingEnabled = True
        Me.CmbBank.Location = New System.Drawing.Point(114, 66)
        Me.CmbBank.Name = "CmbBank"
        Me.CmbBank.Size = New System.Drawing.Size(250, 22)
        Me.CmbBank.TabIndex = 2
        Me.CmbBank.ValueMember = "libbanc"
        '
        'LblLibelle
        '
        Me.LblLibelle.AutoSize = True
        Me.LblLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLibelle.ForeColor = System.Drawing.Color.Black
        Me.LblLibelle.Location = New System.Drawing.Point(6, 44)
        Me.LblLibelle.Name = "LblLibelle"
        Me.LblLibelle.Size = New System.Drawing.Size(74, 14)
        Me.LblLibelle.TabIndex = 23
        Me.LblLibelle.Text = "&Date remise"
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
        Me.Lbl1.Size = New System.Drawing.Size(79, 14)
        Me.Lbl1.TabIndex = 23
        Me.Lbl1.Text = "&N° bordereau"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 14)
        Me.Label2.TabIndex = 702
        Me.Label2.Text = "&Nbr chèques"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 14)
        Me.Label1.TabIndex = 700
        Me.Label1.Text = "&Total"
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
        Me.CmdCancel.Location = New System.Drawing.Point(214, 325)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 891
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
        Me.CmdSave.Location = New System.Drawing.Point(110, 325)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 890
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CmdAdd)
        Me.GroupBox2.Controls.Add(Me.CmdDelete)
        Me.GroupBox2.Controls.Add(Me.ListViewAddChecks)
        Me.GroupBox2.Controls.Add(Me.TxtNbrCheck)
        Me.GroupBox2.Controls.Add(Me.TxtTotal)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 188)
        Me.GroupBox2.TabIndex = 893
        Me.GroupBox2.TabStop = False
        '
        'TxtNbrCheck
        '
        Me.TxtNbrCheck.BackColor = System.Drawing.Color.White
        Me.TxtNbrCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNbrCheck.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtNbrCheck.ForeColor = System.Drawing.Color.Black
        Me.TxtNbrCheck.Location = New System.Drawing.Point(114, 157)
        Me.TxtNbrCheck.Name = "TxtNbrCheck"
        Me.TxtNbrCheck.Size = New System.Drawing.Size(250, 23)
        Me.TxtNbrCheck.TabIndex = 711
        Me.TxtNbrCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTotal
        '
        Me.TxtTotal.BackColor = System.Drawing.Color.White
        Me.TxtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtTotal.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtTotal.ForeColor = System.Drawing.Color.Black
        Me.TxtTotal.Location = New System.Drawing.Point(114, 130)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(250, 23)
        Me.TxtTotal.TabIndex = 710
        Me.TxtTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblBancTableAdapter
        '
        Me.TblBancTableAdapter.ClearBeforeFill = True
        '
        'SlipChecksDataSet
        '
        Me.SlipChecksDataSet.DataSetName = "SlipChecksDataSet"
        Me.SlipChecksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblBancBindingSource
        '
        Me.TblBancBindingSource.DataMember = "TblBanc"
        Me.TblBancBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'FrmSaveSLip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 426)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveSLip"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdAdd As System.Windows.Forms.Button
    Friend WithEvents ListViewAddChecks As System.Windows.Forms.ListView
    Friend WithEvents cod As System.Windows.Forms.ColumnHeader
    Friend WithEvents Amount As System.Windows.Forms.ColumnHeader
    Friend WithEvents CmdDelete As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PicMandatoryField1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbBank As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtNumSlip As System.Windows.Forms.Label
    Friend WithEvents LblLibelle As System.Windows.Forms.Label
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DTPDateRemise As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtNbrCheck As System.Windows.Forms.Label
    Friend WithEvents TxtTotal As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnAgency As System.Windows.Forms.Button
    Friend WithEvents _Date As System.Windows.Forms.ColumnHeader
    Friend WithEvents TblBancBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents TblBancTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter
End Class

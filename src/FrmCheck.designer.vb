<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCheck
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCheck))
        Me.QueryCheckBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeparatorSlip = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QueryCheckDataGridView = New System.Windows.Forms.DataGridView()
        Me.localite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codagc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numcheck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.transcheck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numbord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SlectCheckBox = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GBoxRecherche = New System.Windows.Forms.GroupBox()
        Me.EndWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsExactRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.TxtSearch = New System.Windows.Forms.ComboBox()
        Me.LblSearchList = New System.Windows.Forms.Label()
        Me.LblSearchBy = New System.Windows.Forms.Label()
        Me.CmbSearchBy = New System.Windows.Forms.ComboBox()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.EtiPendu = New System.Windows.Forms.PictureBox()
        Me.PicBank = New System.Windows.Forms.PictureBox()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.CmdFilter = New System.Windows.Forms.ToolStripButton()
        Me.CmdSelect = New System.Windows.Forms.ToolStripButton()
        Me.CmdDeselect = New System.Windows.Forms.ToolStripButton()
        Me.CmdValidate = New System.Windows.Forms.ToolStripButton()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QueryCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.QueryCheckTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.QueryCheckTableAdapter()
        Me.TableAdapterManager = New SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager()
        CType(Me.QueryCheckBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QueryCheckBindingNavigator.SuspendLayout()
        CType(Me.QueryCheckDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBoxRecherche.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QueryCheckBindingNavigator
        '
        Me.QueryCheckBindingNavigator.AddNewItem = Nothing
        Me.QueryCheckBindingNavigator.BindingSource = Me.QueryCheckBindingSource
        Me.QueryCheckBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.QueryCheckBindingNavigator.CountItemFormat = "de {0}"
        Me.QueryCheckBindingNavigator.DeleteItem = Nothing
        Me.QueryCheckBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.QueryCheckBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdRefresh, Me.CmdFilter, Me.SeparatorSlip, Me.CmdSelect, Me.CmdDeselect, Me.CmdValidate, Me.ToolStripSeparator2, Me.CmdExit})
        Me.QueryCheckBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.QueryCheckBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.QueryCheckBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.QueryCheckBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.QueryCheckBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.QueryCheckBindingNavigator.Name = "QueryCheckBindingNavigator"
        Me.QueryCheckBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.QueryCheckBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.QueryCheckBindingNavigator.Size = New System.Drawing.Size(818, 39)
        Me.QueryCheckBindingNavigator.TabIndex = 0
        Me.QueryCheckBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'SeparatorSlip
        '
        Me.SeparatorSlip.Name = "SeparatorSlip"
        Me.SeparatorSlip.Size = New System.Drawing.Size(6, 39)
        Me.SeparatorSlip.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'QueryCheckDataGridView
        '
        Me.QueryCheckDataGridView.AllowUserToAddRows = False
        Me.QueryCheckDataGridView.AllowUserToDeleteRows = False
        Me.QueryCheckDataGridView.AutoGenerateColumns = False
        Me.QueryCheckDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.QueryCheckDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QueryCheckDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.QueryCheckDataGridView.ColumnHeadersHeight = 25
        Me.QueryCheckDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.localite, Me.codagc, Me.numcheck, Me.transcheck, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.numbord, Me.SlectCheckBox})
        Me.QueryCheckDataGridView.DataSource = Me.QueryCheckBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QueryCheckDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.QueryCheckDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.QueryCheckDataGridView.MultiSelect = False
        Me.QueryCheckDataGridView.Name = "QueryCheckDataGridView"
        Me.QueryCheckDataGridView.ReadOnly = True
        Me.QueryCheckDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.QueryCheckDataGridView.RowHeadersWidth = 25
        Me.QueryCheckDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QueryCheckDataGridView.Size = New System.Drawing.Size(806, 225)
        Me.QueryCheckDataGridView.TabIndex = 1
        '
        'localite
        '
        Me.localite.DataPropertyName = "localite"
        Me.localite.HeaderText = "Localité"
        Me.localite.Name = "localite"
        Me.localite.ReadOnly = True
        Me.localite.ToolTipText = "Localité"
        '
        'codagc
        '
        Me.codagc.DataPropertyName = "codagc"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.codagc.DefaultCellStyle = DataGridViewCellStyle2
        Me.codagc.HeaderText = "Code agence"
        Me.codagc.Name = "codagc"
        Me.codagc.ReadOnly = True
        Me.codagc.Width = 90
        '
        'numcheck
        '
        Me.numcheck.DataPropertyName = "numcheck"
        Me.numcheck.HeaderText = "N° chèque"
        Me.numcheck.Name = "numcheck"
        Me.numcheck.ReadOnly = True
        Me.numcheck.ToolTipText = "N° chèque"
        Me.numcheck.Width = 80
        '
        'transcheck
        '
        Me.transcheck.DataPropertyName = "transcheck"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.transcheck.DefaultCellStyle = DataGridViewCellStyle3
        Me.transcheck.HeaderText = "Émetteur"
        Me.transcheck.Name = "transcheck"
        Me.transcheck.ReadOnly = True
        Me.transcheck.ToolTipText = "Émetteur"
        '
        'numbord
        '
        Me.numbord.DataPropertyName = "numbord"
        Me.numbord.HeaderText = "N° bordereau"
        Me.numbord.Name = "numbord"
        Me.numbord.ReadOnly = True
        Me.numbord.ToolTipText = "N° bordereau"
        '
        'SlectCheckBox
        '
        Me.SlectCheckBox.HeaderText = "Sélectionner"
        Me.SlectCheckBox.Name = "SlectCheckBox"
        Me.SlectCheckBox.ReadOnly = True
        Me.SlectCheckBox.ToolTipText = "Sélectionner"
        Me.SlectCheckBox.Visible = False
        Me.SlectCheckBox.Width = 80
        '
        'GBoxRecherche
        '
        Me.GBoxRecherche.Controls.Add(Me.EndWithRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.ContainsExactRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.ContainsRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.StartWithRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.TxtSearch)
        Me.GBoxRecherche.Controls.Add(Me.LblSearchList)
        Me.GBoxRecherche.Controls.Add(Me.LblSearchBy)
        Me.GBoxRecherche.Controls.Add(Me.CmbSearchBy)
        Me.GBoxRecherche.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBoxRecherche.Location = New System.Drawing.Point(602, 40)
        Me.GBoxRecherche.Name = "GBoxRecherche"
        Me.GBoxRecherche.Size = New System.Drawing.Size(210, 115)
        Me.GBoxRecherche.TabIndex = 674
        Me.GBoxRecherche.TabStop = False
        Me.GBoxRecherche.Text = "Recherche"
        '
        'EndWithRadioButton
        '
        Me.EndWithRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.EndWithRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EndWithRadioButton.FlatAppearance.BorderSize = 0
        Me.EndWithRadioButton.ForeColor = System.Drawing.Color.White
        Me.EndWithRadioButton.Location = New System.Drawing.Point(182, 60)
        Me.EndWithRadioButton.Name = "EndWithRadioButton"
        Me.EndWithRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.EndWithRadioButton.TabIndex = 703
        Me.EndWithRadioButton.Text = ">"
        Me.EndWithRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndWithRadioButton.UseVisualStyleBackColor = False
        '
        'ContainsExactRadioButton
        '
        Me.ContainsExactRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ContainsExactRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContainsExactRadioButton.FlatAppearance.BorderSize = 0
        Me.ContainsExactRadioButton.ForeColor = System.Drawing.Color.White
        Me.ContainsExactRadioButton.Location = New System.Drawing.Point(158, 60)
        Me.ContainsExactRadioButton.Name = "ContainsExactRadioButton"
        Me.ContainsExactRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.ContainsExactRadioButton.TabIndex = 702
        Me.ContainsExactRadioButton.Text = "="
        Me.ContainsExactRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ContainsExactRadioButton.UseVisualStyleBackColor = False
        '
        'ContainsRadioButton
        '
        Me.ContainsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ContainsRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContainsRadioButton.Checked = True
        Me.ContainsRadioButton.FlatAppearance.BorderSize = 0
        Me.ContainsRadioButton.ForeColor = System.Drawing.Color.White
        Me.ContainsRadioButton.Location = New System.Drawing.Point(134, 60)
        Me.ContainsRadioButton.Name = "ContainsRadioButton"
        Me.ContainsRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.ContainsRadioButton.TabIndex = 701
        Me.ContainsRadioButton.TabStop = True
        Me.ContainsRadioButton.Text = "[]"
        Me.ContainsRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ContainsRadioButton.UseVisualStyleBackColor = False
        '
        'StartWithRadioButton
        '
        Me.StartWithRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.StartWithRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.StartWithRadioButton.FlatAppearance.BorderSize = 0
        Me.StartWithRadioButton.ForeColor = System.Drawing.Color.White
        Me.StartWithRadioButton.Location = New System.Drawing.Point(110, 60)
        Me.StartWithRadioButton.Name = "StartWithRadioButton"
        Me.StartWithRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.StartWithRadioButton.TabIndex = 700
        Me.StartWithRadioButton.Text = "<"
        Me.StartWithRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartWithRadioButton.UseVisualStyleBackColor = False
        '
        'TxtSearch
        '
        Me.TxtSearch.BackColor = System.Drawing.Color.White
        Me.TxtSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TxtSearch.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtSearch.ForeColor = System.Drawing.Color.Black
        Me.TxtSearch.FormattingEnabled = True
        Me.TxtSearch.Location = New System.Drawing.Point(5, 86)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Size = New System.Drawing.Size(200, 22)
        Me.TxtSearch.TabIndex = 696
        '
        'LblSearchList
        '
        Me.LblSearchList.AutoSize = True
        Me.LblSearchList.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblSearchList.ForeColor = System.Drawing.Color.Black
        Me.LblSearchList.Location = New System.Drawing.Point(6, 67)
        Me.LblSearchList.Name = "LblSearchList"
        Me.LblSearchList.Size = New System.Drawing.Size(63, 14)
        Me.LblSearchList.TabIndex = 74
        Me.LblSearchList.Text = "&Recherche"
        '
        'LblSearchBy
        '
        Me.LblSearchBy.AutoSize = True
        Me.LblSearchBy.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblSearchBy.ForeColor = System.Drawing.Color.Black
        Me.LblSearchBy.Location = New System.Drawing.Point(6, 17)
        Me.LblSearchBy.Name = "LblSearchBy"
        Me.LblSearchBy.Size = New System.Drawing.Size(84, 14)
        Me.LblSearchBy.TabIndex = 72
        Me.LblSearchBy.Text = "&Recherche par"
        '
        'CmbSearchBy
        '
        Me.CmbSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSearchBy.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbSearchBy.FormattingEnabled = True
        Me.CmbSearchBy.Items.AddRange(New Object() {"Code Chèque", "Code Banque", "Banque", "Localité", "Code Agence", "N° chèque", "Émetteur", "Montant", "N° bordereau"})
        Me.CmbSearchBy.Location = New System.Drawing.Point(5, 36)
        Me.CmbSearchBy.MaxDropDownItems = 10
        Me.CmbSearchBy.Name = "CmbSearchBy"
        Me.CmbSearchBy.Size = New System.Drawing.Size(200, 22)
        Me.CmbSearchBy.TabIndex = 15
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PnlHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlHead.Controls.Add(Me.EtiPendu)
        Me.PnlHead.Controls.Add(Me.PicBank)
        Me.PnlHead.Location = New System.Drawing.Point(6, 48)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(593, 107)
        Me.PnlHead.TabIndex = 673
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
        '
        'EtiPendu
        '
        Me.EtiPendu.BackColor = System.Drawing.Color.Transparent
        Me.EtiPendu.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiPendu.Location = New System.Drawing.Point(177, 18)
        Me.EtiPendu.Name = "EtiPendu"
        Me.EtiPendu.Size = New System.Drawing.Size(293, 70)
        Me.EtiPendu.TabIndex = 650
        Me.EtiPendu.TabStop = False
        '
        'PicBank
        '
        Me.PicBank.BackColor = System.Drawing.Color.Transparent
        Me.PicBank.Image = Global.SlipChecks.My.Resources.Resources.check96
        Me.PicBank.Location = New System.Drawing.Point(488, 3)
        Me.PicBank.Name = "PicBank"
        Me.PicBank.Size = New System.Drawing.Size(96, 96)
        Me.PicBank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBank.TabIndex = 649
        Me.PicBank.TabStop = False
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Image = Global.SlipChecks.My.Resources.Resources.add32
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Size = New System.Drawing.Size(36, 36)
        Me.CmdAdd.Text = "Ajouter nouveau"
        '
        'CmdEdit
        '
        Me.CmdEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdEdit.Image = Global.SlipChecks.My.Resources.Resources.edit32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(36, 36)
        Me.CmdEdit.Text = "Modifier"
        '
        'CmdDelete
        '
        Me.CmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDelete.Image = Global.SlipChecks.My.Resources.Resources.remove32
        Me.CmdDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(36, 36)
        Me.CmdDelete.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = Global.SlipChecks.My.Resources.Resources.first32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = Global.SlipChecks.My.Resources.Resources.preview32
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = Global.SlipChecks.My.Resources.Resources.next32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = Global.SlipChecks.My.Resources.Resources.last32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdRefresh.Image = Global.SlipChecks.My.Resources.Resources.refresh32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(36, 36)
        Me.CmdRefresh.Text = "Actualiser"
        '
        'CmdFilter
        '
        Me.CmdFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdFilter.Image = Global.SlipChecks.My.Resources.Resources.filter32
        Me.CmdFilter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdFilter.Name = "CmdFilter"
        Me.CmdFilter.Size = New System.Drawing.Size(36, 36)
        Me.CmdFilter.Text = "Filtrage"
        '
        'CmdSelect
        '
        Me.CmdSelect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdSelect.Image = Global.SlipChecks.My.Resources.Resources.checkboxtrue32
        Me.CmdSelect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdSelect.Name = "CmdSelect"
        Me.CmdSelect.RightToLeftAutoMirrorImage = True
        Me.CmdSelect.Size = New System.Drawing.Size(36, 36)
        Me.CmdSelect.Text = "Cocher tout"
        Me.CmdSelect.Visible = False
        '
        'CmdDeselect
        '
        Me.CmdDeselect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDeselect.Image = Global.SlipChecks.My.Resources.Resources.checkboxfalse32
        Me.CmdDeselect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDeselect.Name = "CmdDeselect"
        Me.CmdDeselect.RightToLeftAutoMirrorImage = True
        Me.CmdDeselect.Size = New System.Drawing.Size(36, 36)
        Me.CmdDeselect.Text = "Décocher tout"
        Me.CmdDeselect.Visible = False
        '
        'CmdValidate
        '
        Me.CmdValidate.AutoToolTip = False
        Me.CmdValidate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdValidate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdValidate.Image = Global.SlipChecks.My.Resources.Resources.validate32
        Me.CmdValidate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdValidate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdValidate.Name = "CmdValidate"
        Me.CmdValidate.Size = New System.Drawing.Size(36, 36)
        Me.CmdValidate.Text = "Valider"
        Me.CmdValidate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CmdValidate.ToolTipText = "Valider"
        Me.CmdValidate.Visible = False
        '
        'CmdExit
        '
        Me.CmdExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdExit.Image = Global.SlipChecks.My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(36, 36)
        Me.CmdExit.Text = "Quitter"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idcheck"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "idbanc"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "libbanc"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.HeaderText = "Banque"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Banque"
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "mntcheck"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "N3"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn2.HeaderText = "Montant"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.ToolTipText = "Montant"
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "datecheck"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Date"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "iduser"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "User_Login"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Utilisateur"
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 90
        '
        'QueryCheckBindingSource
        '
        Me.QueryCheckBindingSource.DataMember = "QueryCheck"
        Me.QueryCheckBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'SlipChecksDataSet
        '
        Me.SlipChecksDataSet.DataSetName = "SlipChecksDataSet"
        Me.SlipChecksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QueryCheckTableAdapter
        '
        Me.QueryCheckTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.TblAgencyTableAdapter = Nothing
        Me.TableAdapterManager.TblBancTableAdapter = Nothing
        Me.TableAdapterManager.TblBordereauTableAdapter = Nothing
        Me.TableAdapterManager.TblCheckTableAdapter = Nothing
        Me.TableAdapterManager.TblLogoTableAdapter = Nothing
        Me.TableAdapterManager.TblSocieteTableAdapter = Nothing
        Me.TableAdapterManager.TblUserTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 390)
        Me.Controls.Add(Me.GBoxRecherche)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.QueryCheckDataGridView)
        Me.Controls.Add(Me.QueryCheckBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chèques"
        CType(Me.QueryCheckBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QueryCheckBindingNavigator.ResumeLayout(False)
        Me.QueryCheckBindingNavigator.PerformLayout()
        CType(Me.QueryCheckDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBoxRecherche.ResumeLayout(False)
        Me.GBoxRecherche.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        Me.PnlHead.PerformLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents QueryCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryCheckTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.QueryCheckTableAdapter
    Friend WithEvents TableAdapterManager As SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager
    Friend WithEvents QueryCheckBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QueryCheckDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents GBoxRecherche As System.Windows.Forms.GroupBox
    Friend WithEvents EndWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsExactRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TxtSearch As System.Windows.Forms.ComboBox
    Friend WithEvents LblSearchList As System.Windows.Forms.Label
    Friend WithEvents LblSearchBy As System.Windows.Forms.Label
    Friend WithEvents CmbSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents EtiPendu As System.Windows.Forms.PictureBox
    Friend WithEvents PicBank As System.Windows.Forms.PictureBox
    Friend WithEvents TimerAffichage As System.Windows.Forms.Timer
    Friend WithEvents CmdFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDeselect As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdValidate As System.Windows.Forms.ToolStripButton
    Friend WithEvents SeparatorSlip As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents localite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codagc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numcheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents transcheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numbord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SlectCheckBox As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class

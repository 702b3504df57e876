<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSlip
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle18 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSlip))
        Me.V_BordereauBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.V_BordereauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton
        Me.CmdFilter = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdExit = New System.Windows.Forms.ToolStripButton
        Me.V_BordereauDataGridView = New System.Windows.Forms.DataGridView
        Me.QueryCheckDataGridView = New System.Windows.Forms.DataGridView
        Me.QueryCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GBoxRecherche = New System.Windows.Forms.GroupBox
        Me.EndWithRadioButton = New System.Windows.Forms.RadioButton
        Me.ContainsExactRadioButton = New System.Windows.Forms.RadioButton
        Me.ContainsRadioButton = New System.Windows.Forms.RadioButton
        Me.StartWithRadioButton = New System.Windows.Forms.RadioButton
        Me.TxtSearch = New System.Windows.Forms.ComboBox
        Me.LblSearchList = New System.Windows.Forms.Label
        Me.LblSearchBy = New System.Windows.Forms.Label
        Me.CmbSearchBy = New System.Windows.Forms.ComboBox
        Me.PnlHead = New System.Windows.Forms.Panel
        Me.EtiPendu = New System.Windows.Forms.PictureBox
        Me.PicBank = New System.Windows.Forms.PictureBox
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.V_BordereauTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.V_BordereauTableAdapter
        Me.TableAdapterManager = New SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager
        Me.QueryCheckTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.QueryCheckTableAdapter
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.localite = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codagc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numcheck = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.transcheck = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numbord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rib = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.V_BordereauBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.V_BordereauBindingNavigator.SuspendLayout()
        CType(Me.V_BordereauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_BordereauDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryCheckDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBoxRecherche.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'V_BordereauBindingNavigator
        '
        Me.V_BordereauBindingNavigator.AddNewItem = Nothing
        Me.V_BordereauBindingNavigator.BindingSource = Me.V_BordereauBindingSource
        Me.V_BordereauBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.V_BordereauBindingNavigator.CountItemFormat = "de {0}"
        Me.V_BordereauBindingNavigator.DeleteItem = Nothing
        Me.V_BordereauBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.V_BordereauBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdRefresh, Me.CmdFilter, Me.ToolStripSeparator3, Me.CmdPrint, Me.ToolStripSeparator2, Me.CmdExit})
        Me.V_BordereauBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.V_BordereauBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.V_BordereauBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.V_BordereauBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.V_BordereauBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.V_BordereauBindingNavigator.Name = "V_BordereauBindingNavigator"
        Me.V_BordereauBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.V_BordereauBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.V_BordereauBindingNavigator.Size = New System.Drawing.Size(818, 39)
        Me.V_BordereauBindingNavigator.TabIndex = 1
        Me.V_BordereauBindingNavigator.Text = "BindingNavigator1"
        '
        'V_BordereauBindingSource
        '
        Me.V_BordereauBindingSource.DataMember = "V_Bordereau"
        Me.V_BordereauBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'SlipChecksDataSet
        '
        Me.SlipChecksDataSet.DataSetName = "SlipChecksDataSet"
        Me.SlipChecksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Image = My.Resources.Resources.add32
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Size = New System.Drawing.Size(36, 36)
        Me.CmdAdd.Text = "Ajouter nouveau"
        '
        'CmdEdit
        '
        Me.CmdEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdEdit.Image = My.Resources.Resources.edit32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(36, 36)
        Me.CmdEdit.Text = "Modifier"
        '
        'CmdDelete
        '
        Me.CmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDelete.Image = My.Resources.Resources.remove32
        Me.CmdDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(36, 36)
        Me.CmdDelete.Text = "Supprimer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.first32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.preview32
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.next32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.last32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdRefresh.Image = My.Resources.Resources.refresh32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(36, 36)
        Me.CmdRefresh.Text = "Actualiser"
        '
        'CmdFilter
        '
        Me.CmdFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdFilter.Image = My.Resources.Resources.filter32
        Me.CmdFilter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdFilter.Name = "CmdFilter"
        Me.CmdFilter.Size = New System.Drawing.Size(36, 36)
        Me.CmdFilter.Text = "Filtrage"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'CmdPrint
        '
        Me.CmdPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdPrint.Image = My.Resources.Resources.print32
        Me.CmdPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(36, 36)
        Me.CmdPrint.Text = "Imprimer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdExit
        '
        Me.CmdExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(36, 36)
        Me.CmdExit.Text = "Quitter"
        '
        'V_BordereauDataGridView
        '
        Me.V_BordereauDataGridView.AllowUserToAddRows = False
        Me.V_BordereauDataGridView.AllowUserToDeleteRows = False
        Me.V_BordereauDataGridView.AutoGenerateColumns = False
        Me.V_BordereauDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.V_BordereauDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.V_BordereauDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.V_BordereauDataGridView.ColumnHeadersHeight = 25
        Me.V_BordereauDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.rib})
        Me.V_BordereauDataGridView.DataSource = Me.V_BordereauBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.V_BordereauDataGridView.DefaultCellStyle = DataGridViewCellStyle15
        Me.V_BordereauDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.V_BordereauDataGridView.MultiSelect = False
        Me.V_BordereauDataGridView.Name = "V_BordereauDataGridView"
        Me.V_BordereauDataGridView.ReadOnly = True
        Me.V_BordereauDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.V_BordereauDataGridView.RowHeadersWidth = 25
        Me.V_BordereauDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.V_BordereauDataGridView.Size = New System.Drawing.Size(806, 150)
        Me.V_BordereauDataGridView.TabIndex = 2
        '
        'QueryCheckDataGridView
        '
        Me.QueryCheckDataGridView.AllowUserToAddRows = False
        Me.QueryCheckDataGridView.AllowUserToDeleteRows = False
        Me.QueryCheckDataGridView.AutoGenerateColumns = False
        Me.QueryCheckDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.QueryCheckDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QueryCheckDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.QueryCheckDataGridView.ColumnHeadersHeight = 25
        Me.QueryCheckDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.localite, Me.codagc, Me.numcheck, Me.transcheck, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.numbord})
        Me.QueryCheckDataGridView.DataSource = Me.QueryCheckBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QueryCheckDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.QueryCheckDataGridView.Location = New System.Drawing.Point(6, 316)
        Me.QueryCheckDataGridView.MultiSelect = False
        Me.QueryCheckDataGridView.Name = "QueryCheckDataGridView"
        Me.QueryCheckDataGridView.ReadOnly = True
        Me.QueryCheckDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.QueryCheckDataGridView.RowHeadersWidth = 25
        Me.QueryCheckDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QueryCheckDataGridView.Size = New System.Drawing.Size(806, 175)
        Me.QueryCheckDataGridView.TabIndex = 3
        '
        'QueryCheckBindingSource
        '
        Me.QueryCheckBindingSource.DataMember = "QueryCheck"
        Me.QueryCheckBindingSource.DataSource = Me.SlipChecksDataSet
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
        Me.GBoxRecherche.TabIndex = 676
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
        Me.CmbSearchBy.Items.AddRange(New Object() {"N° bordereau", "Total", "Nbr chèques", "Code Banque", "Banque", "Code Agence", "Agence"})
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
        Me.PnlHead.TabIndex = 675
        '
        'EtiPendu
        '
        Me.EtiPendu.BackColor = System.Drawing.Color.Transparent
        Me.EtiPendu.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiPendu.Location = New System.Drawing.Point(133, 18)
        Me.EtiPendu.Name = "EtiPendu"
        Me.EtiPendu.Size = New System.Drawing.Size(337, 70)
        Me.EtiPendu.TabIndex = 650
        Me.EtiPendu.TabStop = False
        '
        'PicBank
        '
        Me.PicBank.BackColor = System.Drawing.Color.Transparent
        Me.PicBank.Image = My.Resources.Resources.slip96
        Me.PicBank.Location = New System.Drawing.Point(488, 3)
        Me.PicBank.Name = "PicBank"
        Me.PicBank.Size = New System.Drawing.Size(96, 96)
        Me.PicBank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBank.TabIndex = 649
        Me.PicBank.TabStop = False
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
        '
        'V_BordereauTableAdapter
        '
        Me.V_BordereauTableAdapter.ClearBeforeFill = True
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
        'QueryCheckTableAdapter
        '
        Me.QueryCheckTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "idcheck"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "idbanc"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "libbanc"
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn11.HeaderText = "Banque"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.ToolTipText = "Banque"
        Me.DataGridViewTextBoxColumn11.Width = 70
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
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.codagc.DefaultCellStyle = DataGridViewCellStyle5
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
        Me.numcheck.Width = 90
        '
        'transcheck
        '
        Me.transcheck.DataPropertyName = "transcheck"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.transcheck.DefaultCellStyle = DataGridViewCellStyle6
        Me.transcheck.HeaderText = "Émetteur"
        Me.transcheck.Name = "transcheck"
        Me.transcheck.ReadOnly = True
        Me.transcheck.ToolTipText = "Émetteur"
        Me.transcheck.Width = 190
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "mntcheck"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N3"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn12.HeaderText = "Montant"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.ToolTipText = "Montant"
        Me.DataGridViewTextBoxColumn12.Width = 90
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "datecheck"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn13.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.ToolTipText = "Date"
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "iduser"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "User_Login"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn15.HeaderText = "Utilisateur"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.ToolTipText = "Utilisateur"
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 90
        '
        'numbord
        '
        Me.numbord.DataPropertyName = "numbord"
        Me.numbord.HeaderText = "numbord"
        Me.numbord.Name = "numbord"
        Me.numbord.ReadOnly = True
        Me.numbord.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "numbord"
        Me.DataGridViewTextBoxColumn1.HeaderText = "N° bordereau"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.ToolTipText = "N° bordereau"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "dateremise"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date remise"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.ToolTipText = "Date remise"
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "totalbord"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle11.Format = "N3"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn3.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.ToolTipText = "Total"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nbrcheck"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nbr chèques"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Nbr chèques"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "idbanc"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "libbanc"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn6.HeaderText = "Banque"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Banque"
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "idagc"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Code"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "lib_agc"
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn8.HeaderText = "Agence"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Agence"
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'rib
        '
        Me.rib.DataPropertyName = "rib"
        Me.rib.HeaderText = "rib"
        Me.rib.Name = "rib"
        Me.rib.ReadOnly = True
        Me.rib.ToolTipText = "rib"
        Me.rib.Visible = False
        '
        'FrmSlip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 496)
        Me.Controls.Add(Me.GBoxRecherche)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.QueryCheckDataGridView)
        Me.Controls.Add(Me.V_BordereauDataGridView)
        Me.Controls.Add(Me.V_BordereauBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSlip"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bordereaux"
        CType(Me.V_BordereauBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.V_BordereauBindingNavigator.ResumeLayout(False)
        Me.V_BordereauBindingNavigator.PerformLayout()
        CType(Me.V_BordereauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_BordereauDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryCheckDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBoxRecherche.ResumeLayout(False)
        Me.GBoxRecherche.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        Me.PnlHead.PerformLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents V_BordereauBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_BordereauTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.V_BordereauTableAdapter
    Friend WithEvents TableAdapterManager As SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager
    Friend WithEvents V_BordereauBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents V_BordereauDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents QueryCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryCheckTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.QueryCheckTableAdapter
    Friend WithEvents QueryCheckDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents localite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codagc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numcheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents transcheck As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numbord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rib As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

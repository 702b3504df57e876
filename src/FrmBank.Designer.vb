<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBank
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TblBancBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblBancBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.CmdLogo = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.CmdDefaultBank = New System.Windows.Forms.ToolStripButton()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblBancDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblBancTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter()
        CType(Me.TblBancBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblBancBindingNavigator.SuspendLayout()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBancDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblBancBindingNavigator
        '
        Me.TblBancBindingNavigator.AddNewItem = Nothing
        Me.TblBancBindingNavigator.BindingSource = Me.TblBancBindingSource
        Me.TblBancBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblBancBindingNavigator.CountItemFormat = "de {0}"
        Me.TblBancBindingNavigator.DeleteItem = Nothing
        Me.TblBancBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblBancBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdDelete, Me.CmdLogo, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripSeparator2, Me.CmdDefaultBank, Me.CmdRefresh, Me.CmdExit})
        Me.TblBancBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblBancBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblBancBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblBancBindingNavigator.MovePreviousItem = Nothing
        Me.TblBancBindingNavigator.Name = "TblBancBindingNavigator"
        Me.TblBancBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblBancBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblBancBindingNavigator.Size = New System.Drawing.Size(560, 39)
        Me.TblBancBindingNavigator.TabIndex = 0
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
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Image = My.Resources.Resources.add32
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Text = "Ajouter nouveau"
        '
        'CmdEdit
        '
        Me.CmdEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdEdit.Image = My.Resources.Resources.edit32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Text = "Modifier"
        '
        'CmdDelete
        '
        Me.CmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDelete.Image = My.Resources.Resources.remove32
        Me.CmdDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Text = "Supprimer"
        '
        'CmdLogo
        '
        Me.CmdLogo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdLogo.Image = My.Resources.Resources.logo32
        Me.CmdLogo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdLogo.Name = "CmdLogo"
        Me.CmdLogo.Text = "Logo de la banque"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.first32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.next32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.last32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'CmdDefaultBank
        '
        Me.CmdDefaultBank.Image = My.Resources.Resources.defaultbank32
        Me.CmdDefaultBank.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDefaultBank.Name = "CmdDefaultBank"
        Me.CmdDefaultBank.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.CmdDefaultBank.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CmdDefaultBank.ForeColor = System.Drawing.Color.Red
        Me.CmdDefaultBank.Text = My.MySettings.Default.default_bank
        Me.CmdDefaultBank.ToolTipText = "Banque par défaut"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdRefresh.Image = My.Resources.Resources.refresh32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Text = "Actualiser"
        '
        'CmdExit
        '
        Me.CmdExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Text = "Quitter"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        '
        'TblBancDataGridView
        '
        Me.TblBancDataGridView.AllowUserToAddRows = False
        Me.TblBancDataGridView.AllowUserToDeleteRows = False
        Me.TblBancDataGridView.AutoGenerateColumns = False
        Me.TblBancDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TblBancDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblBancDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.TblBancDataGridView.DataSource = Me.TblBancBindingSource
        Me.TblBancDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblBancDataGridView.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.TblBancDataGridView.MultiSelect = False
        Me.TblBancDataGridView.Name = "TblBancDataGridView"
        Me.TblBancDataGridView.ReadOnly = True
        Me.TblBancDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblBancDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idbanc"
        Me.DataGridViewTextBoxColumn1.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "libbanc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Banque"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TblBancTableAdapter
        '
        Me.TblBancTableAdapter.ClearBeforeFill = True
        '
        'FrmBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 380)
        Me.Controls.Add(Me.TblBancDataGridView)
        Me.Controls.Add(Me.TblBancBindingNavigator)
        Me.Icon = System.Drawing.Icon.FromHandle(My.Resources.Resources.bank32.GetHicon())
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmBank"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Banques"
        CType(Me.TblBancBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblBancBindingNavigator.ResumeLayout(False)
        Me.TblBancBindingNavigator.PerformLayout()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBancDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblBancBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents TblBancBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdLogo As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDefaultBank As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblBancDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblBancTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblBancTableAdapter

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAddAgency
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAddAgency))
        Me.VAgencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.V_AgencyDataGridView = New System.Windows.Forms.DataGridView()
        Me.IdagcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibagcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idbanc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libbanc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdragcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoddeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RibDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V_AgencyTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.V_AgencyTableAdapter()
        Me.TableAdapterManager = New SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager()
        Me.BtnExit = New System.Windows.Forms.Button()
        CType(Me.VAgencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_AgencyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VAgencyBindingSource
        '
        Me.VAgencyBindingSource.DataMember = "V_Agency"
        Me.VAgencyBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'SlipChecksDataSet
        '
        Me.SlipChecksDataSet.DataSetName = "SlipChecksDataSet"
        Me.SlipChecksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_AgencyDataGridView
        '
        Me.V_AgencyDataGridView.AllowUserToAddRows = False
        Me.V_AgencyDataGridView.AllowUserToDeleteRows = False
        Me.V_AgencyDataGridView.AutoGenerateColumns = False
        Me.V_AgencyDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.V_AgencyDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.V_AgencyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.V_AgencyDataGridView.ColumnHeadersHeight = 25
        Me.V_AgencyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdagcDataGridViewTextBoxColumn, Me.LibagcDataGridViewTextBoxColumn, Me.idbanc, Me.libbanc, Me.AdragcDataGridViewTextBoxColumn, Me.CoddeviseDataGridViewTextBoxColumn, Me.RibDataGridViewTextBoxColumn})
        Me.V_AgencyDataGridView.DataSource = Me.VAgencyBindingSource
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.V_AgencyDataGridView.DefaultCellStyle = DataGridViewCellStyle26
        Me.V_AgencyDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.V_AgencyDataGridView.MultiSelect = False
        Me.V_AgencyDataGridView.Name = "V_AgencyDataGridView"
        Me.V_AgencyDataGridView.ReadOnly = True
        Me.V_AgencyDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.V_AgencyDataGridView.RowHeadersWidth = 25
        Me.V_AgencyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.V_AgencyDataGridView.Size = New System.Drawing.Size(246, 150)
        Me.V_AgencyDataGridView.TabIndex = 2
        '
        'IdagcDataGridViewTextBoxColumn
        '
        Me.IdagcDataGridViewTextBoxColumn.DataPropertyName = "idagc"
        Me.IdagcDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.IdagcDataGridViewTextBoxColumn.Name = "IdagcDataGridViewTextBoxColumn"
        Me.IdagcDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdagcDataGridViewTextBoxColumn.ToolTipText = "Code"
        Me.IdagcDataGridViewTextBoxColumn.Width = 50
        '
        'LibagcDataGridViewTextBoxColumn
        '
        Me.LibagcDataGridViewTextBoxColumn.DataPropertyName = "lib_agc"
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LibagcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.LibagcDataGridViewTextBoxColumn.HeaderText = "Libellé"
        Me.LibagcDataGridViewTextBoxColumn.Name = "LibagcDataGridViewTextBoxColumn"
        Me.LibagcDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibagcDataGridViewTextBoxColumn.ToolTipText = "Libellé"
        Me.LibagcDataGridViewTextBoxColumn.Width = 150
        '
        'idbanc
        '
        Me.idbanc.DataPropertyName = "idbanc"
        Me.idbanc.HeaderText = "Code"
        Me.idbanc.Name = "idbanc"
        Me.idbanc.ReadOnly = True
        Me.idbanc.ToolTipText = "Code"
        Me.idbanc.Visible = False
        '
        'libbanc
        '
        Me.libbanc.DataPropertyName = "libbanc"
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.libbanc.DefaultCellStyle = DataGridViewCellStyle28
        Me.libbanc.HeaderText = "Banque"
        Me.libbanc.Name = "libbanc"
        Me.libbanc.ReadOnly = True
        Me.libbanc.ToolTipText = "Banque"
        Me.libbanc.Visible = False
        '
        'AdragcDataGridViewTextBoxColumn
        '
        Me.AdragcDataGridViewTextBoxColumn.DataPropertyName = "adr_agc"
        Me.AdragcDataGridViewTextBoxColumn.HeaderText = "Adresse"
        Me.AdragcDataGridViewTextBoxColumn.Name = "AdragcDataGridViewTextBoxColumn"
        Me.AdragcDataGridViewTextBoxColumn.ReadOnly = True
        Me.AdragcDataGridViewTextBoxColumn.ToolTipText = "Adresse"
        Me.AdragcDataGridViewTextBoxColumn.Visible = False
        Me.AdragcDataGridViewTextBoxColumn.Width = 200
        '
        'CoddeviseDataGridViewTextBoxColumn
        '
        Me.CoddeviseDataGridViewTextBoxColumn.DataPropertyName = "cod_devise"
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CoddeviseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.CoddeviseDataGridViewTextBoxColumn.HeaderText = "Devise"
        Me.CoddeviseDataGridViewTextBoxColumn.Name = "CoddeviseDataGridViewTextBoxColumn"
        Me.CoddeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoddeviseDataGridViewTextBoxColumn.ToolTipText = "Code Devise"
        Me.CoddeviseDataGridViewTextBoxColumn.Visible = False
        Me.CoddeviseDataGridViewTextBoxColumn.Width = 68
        '
        'RibDataGridViewTextBoxColumn
        '
        Me.RibDataGridViewTextBoxColumn.DataPropertyName = "rib"
        Me.RibDataGridViewTextBoxColumn.HeaderText = "RIB"
        Me.RibDataGridViewTextBoxColumn.Name = "RibDataGridViewTextBoxColumn"
        Me.RibDataGridViewTextBoxColumn.ReadOnly = True
        Me.RibDataGridViewTextBoxColumn.ToolTipText = "RIB"
        Me.RibDataGridViewTextBoxColumn.Visible = False
        '
        'V_AgencyTableAdapter
        '
        Me.V_AgencyTableAdapter.ClearBeforeFill = True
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
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(163, 168)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(95, 25)
        Me.BtnExit.TabIndex = 35
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'FrmAddAgency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 199)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.V_AgencyDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAddAgency"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Agence"
        CType(Me.VAgencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_AgencyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VAgencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents V_AgencyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdagcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibagcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idbanc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libbanc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdragcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoddeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RibDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V_AgencyTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.V_AgencyTableAdapter
    Friend WithEvents TableAdapterManager As SlipChecks.SlipChecksDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BtnExit As System.Windows.Forms.Button
End Class

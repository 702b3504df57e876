<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReportSLip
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReportSLip))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.CmdPrint = New System.Windows.Forms.ToolStripButton()
        Me.CmdPDF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.CmbZoom = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.PrintSlip = New System.Drawing.Printing.PrintDocument()
        Me.QueryCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.V_BordereauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QueryCheckTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.QueryCheckTableAdapter()
        Me.V_BordereauTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.V_BordereauTableAdapter()
        Me.TblSocieteTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblSocieteTableAdapter()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_BordereauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "SlipChecksDataSet_QueryCheck"
        ReportDataSource1.Value = Me.QueryCheckBindingSource
        ReportDataSource2.Name = "SlipChecksDataSet_V_Bordereau"
        ReportDataSource2.Value = Me.V_BordereauBindingSource
        ReportDataSource3.Name = "SlipChecksDataSet_TblSociete"
        ReportDataSource3.Value = Me.TblSocieteBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SlipChecks.RptSlipChecks.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowContextMenu = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowPageNavigationControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowPrintButton = False
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.ShowToolBar = False
        Me.ReportViewer1.ShowZoomControl = False
        Me.ReportViewer1.Size = New System.Drawing.Size(840, 532)
        Me.ReportViewer1.TabIndex = 2
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdPrint, Me.CmdPDF, Me.ToolStripSeparator4, Me.ToolStripLabel1, Me.CmbZoom, Me.ToolStripSeparator2, Me.CmdExit})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(840, 39)
        Me.ToolStrip2.TabIndex = 831
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'CmdPrint
        '
        Me.CmdPrint.Image = My.Resources.Resources.print32
        Me.CmdPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(92, 36)
        Me.CmdPrint.Text = "Imprimer"
        '
        'CmdPDF
        '
        Me.CmdPDF.Image = My.Resources.Resources.pdf32
        Me.CmdPDF.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdPDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdPDF.Name = "CmdPDF"
        Me.CmdPDF.Size = New System.Drawing.Size(64, 36)
        Me.CmdPDF.Text = "PDF"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(39, 36)
        Me.ToolStripLabel1.Text = "Zoom"
        '
        'CmbZoom
        '
        Me.CmbZoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbZoom.Items.AddRange(New Object() {"Largeur de page", "Page entière", "500 %", "200 %", "150 %", "100 %", "75 %", "50 %", "25 %"})
        Me.CmbZoom.MaxDropDownItems = 9
        Me.CmbZoom.Name = "CmbZoom"
        Me.CmbZoom.Size = New System.Drawing.Size(121, 39)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdExit
        '
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(80, 36)
        Me.CmdExit.Text = "Quitter"
        '
        'PrintSlip
        '
        Me.PrintSlip.DocumentName = "SlipChecks"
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
        'V_BordereauBindingSource
        '
        Me.V_BordereauBindingSource.DataMember = "V_Bordereau"
        Me.V_BordereauBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'QueryCheckTableAdapter
        '
        Me.QueryCheckTableAdapter.ClearBeforeFill = True
        '
        'V_BordereauTableAdapter
        '
        Me.V_BordereauTableAdapter.ClearBeforeFill = True
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'FrmReportSLip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 571)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FrmReportSLip"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bordereau"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_BordereauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents journal_detailleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents V_BordereauBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryCheckTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.QueryCheckTableAdapter
    Friend WithEvents V_BordereauTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.V_BordereauTableAdapter
    Friend WithEvents TblSocieteTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents CmdPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdPDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmbZoom As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PrintSlip As System.Drawing.Printing.PrintDocument
End Class

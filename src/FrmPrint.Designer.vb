<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrint))
        Me.CmbPrinters = New System.Windows.Forms.ComboBox
        Me.GrbPrinter = New System.Windows.Forms.GroupBox
        Me.LinkDownloadAgencyList = New System.Windows.Forms.LinkLabel
        Me.BtnExit = New System.Windows.Forms.Button
        Me.InfosSocCheckBox = New System.Windows.Forms.CheckBox
        Me.LinkUpdates = New System.Windows.Forms.LinkLabel
        Me.GrbPrinter.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmbPrinters
        '
        Me.CmbPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPrinters.FormattingEnabled = True
        Me.CmbPrinters.Location = New System.Drawing.Point(7, 22)
        Me.CmbPrinters.Name = "CmbPrinters"
        Me.CmbPrinters.Size = New System.Drawing.Size(269, 21)
        Me.CmbPrinters.TabIndex = 1
        '
        'GrbPrinter
        '
        Me.GrbPrinter.Controls.Add(Me.CmbPrinters)
        Me.GrbPrinter.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.GrbPrinter.Location = New System.Drawing.Point(12, 12)
        Me.GrbPrinter.Name = "GrbPrinter"
        Me.GrbPrinter.Size = New System.Drawing.Size(283, 55)
        Me.GrbPrinter.TabIndex = 2
        Me.GrbPrinter.TabStop = False
        Me.GrbPrinter.Text = "Imprimante"
        '
        'LinkDownloadAgencyList
        '
        Me.LinkDownloadAgencyList.AutoSize = True
        Me.LinkDownloadAgencyList.Enabled = False
        Me.LinkDownloadAgencyList.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkDownloadAgencyList.Location = New System.Drawing.Point(16, 126)
        Me.LinkDownloadAgencyList.Name = "LinkDownloadAgencyList"
        Me.LinkDownloadAgencyList.Size = New System.Drawing.Size(211, 13)
        Me.LinkDownloadAgencyList.TabIndex = 33
        Me.LinkDownloadAgencyList.TabStop = True
        Me.LinkDownloadAgencyList.Text = "Ajouter la liste des Agences tunisiennes"
        Me.LinkDownloadAgencyList.Visible = False
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(200, 121)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(95, 25)
        Me.BtnExit.TabIndex = 34
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'InfosSocCheckBox
        '
        Me.InfosSocCheckBox.AutoSize = True
        Me.InfosSocCheckBox.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.InfosSocCheckBox.Location = New System.Drawing.Point(19, 74)
        Me.InfosSocCheckBox.Name = "InfosSocCheckBox"
        Me.InfosSocCheckBox.Size = New System.Drawing.Size(171, 17)
        Me.InfosSocCheckBox.TabIndex = 35
        Me.InfosSocCheckBox.Text = "Infos client sur le bordereau"
        Me.InfosSocCheckBox.UseVisualStyleBackColor = True
        '
        'LinkUpdates
        '
        Me.LinkUpdates.AutoSize = True
        Me.LinkUpdates.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkUpdates.Location = New System.Drawing.Point(16, 103)
        Me.LinkUpdates.Name = "LinkUpdates"
        Me.LinkUpdates.Size = New System.Drawing.Size(65, 13)
        Me.LinkUpdates.TabIndex = 39
        Me.LinkUpdates.TabStop = True
        Me.LinkUpdates.Tag = ""
        Me.LinkUpdates.Text = "Mise à Jour"
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(307, 154)
        Me.Controls.Add(Me.LinkUpdates)
        Me.Controls.Add(Me.InfosSocCheckBox)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LinkDownloadAgencyList)
        Me.Controls.Add(Me.GrbPrinter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres"
        Me.GrbPrinter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents GrbPrinter As System.Windows.Forms.GroupBox
    Friend WithEvents LinkDownloadAgencyList As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents InfosSocCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LinkUpdates As System.Windows.Forms.LinkLabel
End Class

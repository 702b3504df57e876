<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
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
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.LblCompany = New System.Windows.Forms.Label()
        Me.CmbCompany = New System.Windows.Forms.ComboBox()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet()
        Me.LblUsername = New System.Windows.Forms.Label()
        Me.TxtUsername = New System.Windows.Forms.TextBox()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.TblSocieteTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblSocieteTableAdapter()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.SlipChecks.My.Resources.Resources.users96
        Me.LogoPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(120, 150)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'LblCompany
        '
        Me.LblCompany.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.LblCompany.Location = New System.Drawing.Point(145, 12)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(220, 20)
        Me.LblCompany.TabIndex = 1
        Me.LblCompany.Text = "&Société"
        '
        'CmbCompany
        '
        Me.CmbCompany.DataSource = Me.TblSocieteBindingSource
        Me.CmbCompany.DisplayMember = "Lib_Soc"
        Me.CmbCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCompany.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.CmbCompany.Location = New System.Drawing.Point(148, 33)
        Me.CmbCompany.Name = "CmbCompany"
        Me.CmbCompany.Size = New System.Drawing.Size(220, 23)
        Me.CmbCompany.TabIndex = 2
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.SlipChecksDataSet
        '
        'SlipChecksDataSet
        '
        Me.SlipChecksDataSet.DataSetName = "SlipChecksDataSet"
        Me.SlipChecksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblUsername
        '
        Me.LblUsername.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.LblUsername.Location = New System.Drawing.Point(145, 62)
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(220, 20)
        Me.LblUsername.TabIndex = 3
        Me.LblUsername.Text = "&Nom d'utilisateur"
        '
        'TxtUsername
        '
        Me.TxtUsername.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.TxtUsername.Location = New System.Drawing.Point(148, 83)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(220, 23)
        Me.TxtUsername.TabIndex = 4
        '
        'LblPassword
        '
        Me.LblPassword.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.LblPassword.Location = New System.Drawing.Point(145, 112)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(220, 20)
        Me.LblPassword.TabIndex = 5
        Me.LblPassword.Text = "&Mot de passe"
        '
        'TxtPassword
        '
        Me.TxtPassword.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.TxtPassword.Location = New System.Drawing.Point(148, 133)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(220, 23)
        Me.TxtPassword.TabIndex = 6
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.OK.Location = New System.Drawing.Point(170, 172)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 7
        Me.OK.Text = "&OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Cancel.Location = New System.Drawing.Point(273, 172)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 8
        Me.Cancel.Text = "&Annuler"
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'LoginForm
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(384, 212)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.LblPassword)
        Me.Controls.Add(Me.TxtUsername)
        Me.Controls.Add(Me.LblUsername)
        Me.Controls.Add(Me.CmbCompany)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connexion"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents CmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents LblUsername As System.Windows.Forms.Label
    Friend WithEvents TxtUsername As System.Windows.Forms.TextBox
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents TblSocieteTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblSocieteTableAdapter

End Class

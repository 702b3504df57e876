<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.PnlTitle = New System.Windows.Forms.Panel
        Me.LinkActivate = New System.Windows.Forms.LinkLabel
        Me.PicBetaActivation = New System.Windows.Forms.PictureBox
        Me.PicPanelTitle = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.LblUsername = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.LblRole = New System.Windows.Forms.ToolStripStatusLabel
        Me.TxtTitle = New System.Windows.Forms.ToolStripStatusLabel
        Me.TxtCopyright = New System.Windows.Forms.ToolStripStatusLabel
        Me.PnlMain = New System.Windows.Forms.Panel
        Me.CmdAgency = New CloudToolkitN6.CloudDesktopButton
        Me.CmdBank = New CloudToolkitN6.CloudDesktopButton
        Me.CmdSettings = New CloudToolkitN6.CloudDesktopButton
        Me.CmdCompany = New CloudToolkitN6.CloudDesktopButton
        Me.CmdExit = New CloudToolkitN6.CloudDesktopButton
        Me.CmdAdmin = New CloudToolkitN6.CloudDesktopButton
        Me.CmdAbout = New CloudToolkitN6.CloudDesktopButton
        Me.CmdUsers = New CloudToolkitN6.CloudDesktopButton
        Me.CmdSlip = New CloudToolkitN6.CloudDesktopButton
        Me.CmdCheck = New CloudToolkitN6.CloudDesktopButton
        Me.LblCompany = New System.Windows.Forms.Label
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlipChecksDataSet = New SlipChecks.SlipChecksDataSet
        Me.LblDateTime = New System.Windows.Forms.Label
        Me.TblSocieteTableAdapter = New SlipChecks.SlipChecksDataSetTableAdapters.TblSocieteTableAdapter
        Me.PicBeta = New System.Windows.Forms.PictureBox
        Me.PnlTitle.SuspendLayout()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.PnlMain.SuspendLayout()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlTitle
        '
        Me.PnlTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnlTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlTitle.Controls.Add(Me.LinkActivate)
        Me.PnlTitle.Controls.Add(Me.PicBetaActivation)
        Me.PnlTitle.Controls.Add(Me.PicPanelTitle)
        Me.PnlTitle.Location = New System.Drawing.Point(12, 10)
        Me.PnlTitle.Name = "PnlTitle"
        Me.PnlTitle.Size = New System.Drawing.Size(470, 122)
        Me.PnlTitle.TabIndex = 835
        '
        'LinkActivate
        '
        Me.LinkActivate.AutoSize = True
        Me.LinkActivate.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LinkActivate.Location = New System.Drawing.Point(140, 93)
        Me.LinkActivate.Name = "LinkActivate"
        Me.LinkActivate.Size = New System.Drawing.Size(216, 17)
        Me.LinkActivate.TabIndex = 10
        Me.LinkActivate.TabStop = True
        Me.LinkActivate.Text = "Version d'essai, Activer l'application"
        Me.LinkActivate.Visible = False
        '
        'PicBetaActivation
        '
        Me.PicBetaActivation.Image = Global.SlipChecks.My.Resources.Resources.Activation32
        Me.PicBetaActivation.Location = New System.Drawing.Point(102, 85)
        Me.PicBetaActivation.Name = "PicBetaActivation"
        Me.PicBetaActivation.Size = New System.Drawing.Size(32, 32)
        Me.PicBetaActivation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBetaActivation.TabIndex = 11
        Me.PicBetaActivation.TabStop = False
        Me.PicBetaActivation.Visible = False
        '
        'PicPanelTitle
        '
        Me.PicPanelTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicPanelTitle.Image = Global.SlipChecks.My.Resources.Resources.PritenoSlipChecks
        Me.PicPanelTitle.Location = New System.Drawing.Point(0, 0)
        Me.PicPanelTitle.Name = "PicPanelTitle"
        Me.PicPanelTitle.Size = New System.Drawing.Size(468, 83)
        Me.PicPanelTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPanelTitle.TabIndex = 9
        Me.PicPanelTitle.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.LblUsername, Me.ToolStripStatusLabel4, Me.LblRole, Me.TxtTitle, Me.TxtCopyright})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 524)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 838
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel3.Image = Global.SlipChecks.My.Resources.Resources.users32
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(128, 17)
        Me.ToolStripStatusLabel3.Text = "&Nom d'utilisateur : "
        '
        'LblUsername
        '
        Me.LblUsername.BackColor = System.Drawing.Color.Transparent
        Me.LblUsername.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsername.ForeColor = System.Drawing.Color.Red
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(42, 17)
        Me.LblUsername.Text = "admin"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel4.Text = "&Type : "
        '
        'LblRole
        '
        Me.LblRole.BackColor = System.Drawing.Color.Transparent
        Me.LblRole.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRole.ForeColor = System.Drawing.Color.Red
        Me.LblRole.Name = "LblRole"
        Me.LblRole.Size = New System.Drawing.Size(93, 17)
        Me.LblRole.Text = "Administrateur"
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.Color.Transparent
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(400, 17)
        Me.TxtTitle.Spring = True
        Me.TxtTitle.Text = "Title et Version"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCopyright
        '
        Me.TxtCopyright.BackColor = System.Drawing.Color.Transparent
        Me.TxtCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCopyright.ForeColor = System.Drawing.Color.Red
        Me.TxtCopyright.Name = "TxtCopyright"
        Me.TxtCopyright.Size = New System.Drawing.Size(62, 17)
        Me.TxtCopyright.Text = "Copyright"
        Me.TxtCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlMain
        '
        Me.PnlMain.BackColor = System.Drawing.Color.Gainsboro
        Me.PnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlMain.Controls.Add(Me.CmdAgency)
        Me.PnlMain.Controls.Add(Me.CmdBank)
        Me.PnlMain.Controls.Add(Me.CmdSettings)
        Me.PnlMain.Controls.Add(Me.CmdCompany)
        Me.PnlMain.Controls.Add(Me.CmdExit)
        Me.PnlMain.Controls.Add(Me.CmdAdmin)
        Me.PnlMain.Controls.Add(Me.CmdAbout)
        Me.PnlMain.Controls.Add(Me.CmdUsers)
        Me.PnlMain.Controls.Add(Me.CmdSlip)
        Me.PnlMain.Controls.Add(Me.CmdCheck)
        Me.PnlMain.Location = New System.Drawing.Point(12, 140)
        Me.PnlMain.Name = "PnlMain"
        Me.PnlMain.Size = New System.Drawing.Size(759, 307)
        Me.PnlMain.TabIndex = 839
        '
        'CmdAgency
        '
        Me.CmdAgency.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdAgency.AnimationSpeed = 5
        Me.CmdAgency.BackColor = System.Drawing.Color.White
        Me.CmdAgency.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdAgency.BackgroundOpacity = 100
        Me.CmdAgency.BackgroundOpacity_MouseDown = 250
        Me.CmdAgency.BorderColor = System.Drawing.Color.White
        Me.CmdAgency.BorderOpacity = 200
        Me.CmdAgency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdAgency.BorderWidth = 0
        Me.CmdAgency.ControlText = "Agences"
        Me.CmdAgency.CornerRadius = 1
        Me.CmdAgency.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdAgency.DrawBlackTextBackground = True
        Me.CmdAgency.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdAgency.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAgency.ForeColor = System.Drawing.Color.Black
        Me.CmdAgency.Icon = Global.SlipChecks.My.Resources.Resources.agency96
        Me.CmdAgency.Location = New System.Drawing.Point(461, 16)
        Me.CmdAgency.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAgency.Name = "CmdAgency"
        Me.CmdAgency.Size = New System.Drawing.Size(130, 130)
        Me.CmdAgency.TabIndex = 4
        '
        'CmdBank
        '
        Me.CmdBank.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdBank.AnimationSpeed = 5
        Me.CmdBank.BackColor = System.Drawing.Color.White
        Me.CmdBank.BackgroundOpacity = 100
        Me.CmdBank.BackgroundOpacity_MouseDown = 250
        Me.CmdBank.BorderColor = System.Drawing.Color.White
        Me.CmdBank.BorderOpacity = 200
        Me.CmdBank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdBank.BorderWidth = 0
        Me.CmdBank.ControlText = "Banques"
        Me.CmdBank.CornerRadius = 1
        Me.CmdBank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdBank.DrawBlackTextBackground = True
        Me.CmdBank.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdBank.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBank.ForeColor = System.Drawing.Color.Black
        Me.CmdBank.Icon = Global.SlipChecks.My.Resources.Resources.bank96
        Me.CmdBank.Location = New System.Drawing.Point(313, 16)
        Me.CmdBank.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdBank.Name = "CmdBank"
        Me.CmdBank.Size = New System.Drawing.Size(130, 130)
        Me.CmdBank.TabIndex = 3
        '
        'CmdSettings
        '
        Me.CmdSettings.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdSettings.AnimationSpeed = 5
        Me.CmdSettings.BackColor = System.Drawing.Color.White
        Me.CmdSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSettings.BackgroundOpacity = 100
        Me.CmdSettings.BackgroundOpacity_MouseDown = 250
        Me.CmdSettings.BorderColor = System.Drawing.Color.White
        Me.CmdSettings.BorderOpacity = 200
        Me.CmdSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdSettings.BorderWidth = 0
        Me.CmdSettings.ControlText = "Paramétres"
        Me.CmdSettings.CornerRadius = 1
        Me.CmdSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSettings.DrawBlackTextBackground = True
        Me.CmdSettings.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSettings.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSettings.ForeColor = System.Drawing.Color.Black
        Me.CmdSettings.Icon = Global.SlipChecks.My.Resources.Resources.settings96
        Me.CmdSettings.Location = New System.Drawing.Point(165, 159)
        Me.CmdSettings.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSettings.Name = "CmdSettings"
        Me.CmdSettings.Size = New System.Drawing.Size(130, 130)
        Me.CmdSettings.TabIndex = 843
        '
        'CmdCompany
        '
        Me.CmdCompany.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdCompany.AnimationSpeed = 5
        Me.CmdCompany.BackColor = System.Drawing.Color.White
        Me.CmdCompany.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdCompany.BackgroundOpacity = 100
        Me.CmdCompany.BackgroundOpacity_MouseDown = 250
        Me.CmdCompany.BorderColor = System.Drawing.Color.White
        Me.CmdCompany.BorderOpacity = 200
        Me.CmdCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdCompany.BorderWidth = 0
        Me.CmdCompany.ControlText = "Société"
        Me.CmdCompany.CornerRadius = 1
        Me.CmdCompany.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCompany.DrawBlackTextBackground = True
        Me.CmdCompany.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCompany.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCompany.ForeColor = System.Drawing.Color.Black
        Me.CmdCompany.Icon = Global.SlipChecks.My.Resources.Resources.company96
        Me.CmdCompany.Location = New System.Drawing.Point(609, 16)
        Me.CmdCompany.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCompany.Name = "CmdCompany"
        Me.CmdCompany.Size = New System.Drawing.Size(130, 130)
        Me.CmdCompany.TabIndex = 5
        '
        'CmdExit
        '
        Me.CmdExit.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdExit.AnimationSpeed = 5
        Me.CmdExit.BackColor = System.Drawing.Color.White
        Me.CmdExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdExit.BackgroundOpacity = 100
        Me.CmdExit.BackgroundOpacity_MouseDown = 250
        Me.CmdExit.BorderColor = System.Drawing.Color.White
        Me.CmdExit.BorderOpacity = 200
        Me.CmdExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdExit.BorderWidth = 0
        Me.CmdExit.ControlText = "Quitter"
        Me.CmdExit.CornerRadius = 1
        Me.CmdExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdExit.DrawBlackTextBackground = True
        Me.CmdExit.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdExit.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExit.ForeColor = System.Drawing.Color.Black
        Me.CmdExit.Icon = Global.SlipChecks.My.Resources.Resources.exit96
        Me.CmdExit.Location = New System.Drawing.Point(609, 159)
        Me.CmdExit.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(130, 130)
        Me.CmdExit.TabIndex = 9
        '
        'CmdAdmin
        '
        Me.CmdAdmin.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdAdmin.AnimationSpeed = 5
        Me.CmdAdmin.BackColor = System.Drawing.Color.White
        Me.CmdAdmin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdAdmin.BackgroundOpacity = 100
        Me.CmdAdmin.BackgroundOpacity_MouseDown = 250
        Me.CmdAdmin.BorderColor = System.Drawing.Color.White
        Me.CmdAdmin.BorderOpacity = 200
        Me.CmdAdmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdAdmin.BorderWidth = 0
        Me.CmdAdmin.ControlText = "Administration"
        Me.CmdAdmin.CornerRadius = 1
        Me.CmdAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdAdmin.DrawBlackTextBackground = True
        Me.CmdAdmin.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdAdmin.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAdmin.ForeColor = System.Drawing.Color.Black
        Me.CmdAdmin.Icon = Global.SlipChecks.My.Resources.Resources.admin96
        Me.CmdAdmin.Location = New System.Drawing.Point(313, 159)
        Me.CmdAdmin.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAdmin.Name = "CmdAdmin"
        Me.CmdAdmin.Size = New System.Drawing.Size(130, 130)
        Me.CmdAdmin.TabIndex = 7
        '
        'CmdAbout
        '
        Me.CmdAbout.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdAbout.AnimationSpeed = 5
        Me.CmdAbout.BackColor = System.Drawing.Color.White
        Me.CmdAbout.BackgroundOpacity = 100
        Me.CmdAbout.BackgroundOpacity_MouseDown = 250
        Me.CmdAbout.BorderColor = System.Drawing.Color.White
        Me.CmdAbout.BorderOpacity = 200
        Me.CmdAbout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdAbout.BorderWidth = 0
        Me.CmdAbout.ControlText = "À propos"
        Me.CmdAbout.CornerRadius = 1
        Me.CmdAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdAbout.DrawBlackTextBackground = True
        Me.CmdAbout.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdAbout.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAbout.ForeColor = System.Drawing.Color.Black
        Me.CmdAbout.Icon = Global.SlipChecks.My.Resources.Resources.about96
        Me.CmdAbout.Location = New System.Drawing.Point(461, 159)
        Me.CmdAbout.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAbout.Name = "CmdAbout"
        Me.CmdAbout.Size = New System.Drawing.Size(130, 130)
        Me.CmdAbout.TabIndex = 8
        '
        'CmdUsers
        '
        Me.CmdUsers.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdUsers.AnimationSpeed = 5
        Me.CmdUsers.BackColor = System.Drawing.Color.White
        Me.CmdUsers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdUsers.BackgroundOpacity = 100
        Me.CmdUsers.BackgroundOpacity_MouseDown = 250
        Me.CmdUsers.BorderColor = System.Drawing.Color.White
        Me.CmdUsers.BorderOpacity = 200
        Me.CmdUsers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdUsers.BorderWidth = 0
        Me.CmdUsers.ControlText = "Utilisateurs"
        Me.CmdUsers.CornerRadius = 1
        Me.CmdUsers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdUsers.DrawBlackTextBackground = True
        Me.CmdUsers.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdUsers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdUsers.ForeColor = System.Drawing.Color.Black
        Me.CmdUsers.Icon = Global.SlipChecks.My.Resources.Resources.users96
        Me.CmdUsers.Location = New System.Drawing.Point(17, 159)
        Me.CmdUsers.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdUsers.Name = "CmdUsers"
        Me.CmdUsers.Size = New System.Drawing.Size(130, 130)
        Me.CmdUsers.TabIndex = 6
        '
        'CmdSlip
        '
        Me.CmdSlip.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdSlip.AnimationSpeed = 5
        Me.CmdSlip.BackColor = System.Drawing.Color.White
        Me.CmdSlip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdSlip.BackgroundOpacity = 100
        Me.CmdSlip.BackgroundOpacity_MouseDown = 250
        Me.CmdSlip.BorderColor = System.Drawing.Color.White
        Me.CmdSlip.BorderOpacity = 200
        Me.CmdSlip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdSlip.BorderWidth = 0
        Me.CmdSlip.ControlText = "Bordereaux"
        Me.CmdSlip.CornerRadius = 1
        Me.CmdSlip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSlip.DrawBlackTextBackground = True
        Me.CmdSlip.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSlip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSlip.ForeColor = System.Drawing.Color.Black
        Me.CmdSlip.Icon = Global.SlipChecks.My.Resources.Resources.slip96
        Me.CmdSlip.Location = New System.Drawing.Point(165, 16)
        Me.CmdSlip.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdSlip.Name = "CmdSlip"
        Me.CmdSlip.Size = New System.Drawing.Size(130, 130)
        Me.CmdSlip.TabIndex = 2
        '
        'CmdCheck
        '
        Me.CmdCheck.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdCheck.AnimationSpeed = 5
        Me.CmdCheck.BackColor = System.Drawing.Color.White
        Me.CmdCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CmdCheck.BackgroundOpacity = 100
        Me.CmdCheck.BackgroundOpacity_MouseDown = 250
        Me.CmdCheck.BorderColor = System.Drawing.Color.White
        Me.CmdCheck.BorderOpacity = 200
        Me.CmdCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CmdCheck.BorderWidth = 0
        Me.CmdCheck.ControlText = "Chèques"
        Me.CmdCheck.CornerRadius = 1
        Me.CmdCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCheck.DrawBlackTextBackground = True
        Me.CmdCheck.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCheck.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCheck.ForeColor = System.Drawing.Color.Black
        Me.CmdCheck.Icon = Global.SlipChecks.My.Resources.Resources.check96
        Me.CmdCheck.Location = New System.Drawing.Point(17, 16)
        Me.CmdCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCheck.Name = "CmdCheck"
        Me.CmdCheck.Size = New System.Drawing.Size(130, 130)
        Me.CmdCheck.TabIndex = 1
        '
        'LblCompany
        '
        Me.LblCompany.BackColor = System.Drawing.Color.White
        Me.LblCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "cod_soc", True))
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Lib_Soc", True))
        Me.LblCompany.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.ForeColor = System.Drawing.Color.Blue
        Me.LblCompany.Location = New System.Drawing.Point(12, 455)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(350, 60)
        Me.LblCompany.TabIndex = 840
        Me.LblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'LblDateTime
        '
        Me.LblDateTime.BackColor = System.Drawing.Color.White
        Me.LblDateTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDateTime.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDateTime.Location = New System.Drawing.Point(371, 455)
        Me.LblDateTime.Name = "LblDateTime"
        Me.LblDateTime.Size = New System.Drawing.Size(400, 60)
        Me.LblDateTime.TabIndex = 841
        Me.LblDateTime.Text = "Date and Time"
        Me.LblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'PicBeta
        '
        Me.PicBeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBeta.Image = Global.SlipChecks.My.Resources.Resources.Logo_Priteno
        Me.PicBeta.Location = New System.Drawing.Point(489, 10)
        Me.PicBeta.Name = "PicBeta"
        Me.PicBeta.Size = New System.Drawing.Size(282, 122)
        Me.PicBeta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBeta.TabIndex = 836
        Me.PicBeta.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 546)
        Me.Controls.Add(Me.LblDateTime)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.PnlMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PicBeta)
        Me.Controls.Add(Me.PnlTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PnlTitle.ResumeLayout(False)
        Me.PnlTitle.PerformLayout()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PnlMain.ResumeLayout(False)
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlipChecksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicBeta As System.Windows.Forms.PictureBox
    Friend WithEvents PnlTitle As System.Windows.Forms.Panel
    Friend WithEvents PicPanelTitle As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblUsername As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblRole As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TxtTitle As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TxtCopyright As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PnlMain As System.Windows.Forms.Panel
    Friend WithEvents CmdCompany As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdExit As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdAdmin As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdAbout As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdUsers As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSlip As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdCheck As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdAgency As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdBank As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSettings As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents LinkActivate As System.Windows.Forms.LinkLabel
    Friend WithEvents PicBetaActivation As System.Windows.Forms.PictureBox
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents LblDateTime As System.Windows.Forms.Label
    Friend WithEvents SlipChecksDataSet As SlipChecks.SlipChecksDataSet
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As SlipChecks.SlipChecksDataSetTableAdapters.TblSocieteTableAdapter

End Class

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pctImage = New System.Windows.Forms.PictureBox
        Me.lblKeyWord = New System.Windows.Forms.Label
        Me.txtKeyWord = New System.Windows.Forms.TextBox
        Me.dlgLoad = New System.Windows.Forms.OpenFileDialog
        Me.txtImageName = New System.Windows.Forms.TextBox
        Me.btnLoadImage = New System.Windows.Forms.Button
        Me.btnSaveAs = New System.Windows.Forms.Button
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.lblLR = New System.Windows.Forms.Label
        Me.lblRem = New System.Windows.Forms.Label
        Me.btnEncrypt = New System.Windows.Forms.Button
        Me.btnDecrypt = New System.Windows.Forms.Button
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.chbSecure = New System.Windows.Forms.CheckBox
        Me.chbSecureWord = New System.Windows.Forms.CheckBox
        Me.grpChannel = New System.Windows.Forms.GroupBox
        Me.btnGreen = New System.Windows.Forms.RadioButton
        Me.btnBlue = New System.Windows.Forms.RadioButton
        Me.btnRed = New System.Windows.Forms.RadioButton
        Me.btnAuto = New System.Windows.Forms.Button
        Me.grpZoom = New System.Windows.Forms.GroupBox
        Me.btn4X = New System.Windows.Forms.RadioButton
        Me.btn3X = New System.Windows.Forms.RadioButton
        Me.btn2X = New System.Windows.Forms.RadioButton
        Me.btn1X = New System.Windows.Forms.RadioButton
        Me.msgTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.pgsBar = New System.Windows.Forms.ProgressBar
        Me.lblStep = New System.Windows.Forms.Label
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuLImage = New System.Windows.Forms.MenuItem
        Me.mnuSImage = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuChannel = New System.Windows.Forms.MenuItem
        Me.mnuRChan = New System.Windows.Forms.MenuItem
        Me.mnuGChan = New System.Windows.Forms.MenuItem
        Me.mnuBChan = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuAuto = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuEMessage = New System.Windows.Forms.MenuItem
        Me.mnuDMessage = New System.Windows.Forms.MenuItem
        Me.mnuZoom = New System.Windows.Forms.MenuItem
        Me.mnu1X = New System.Windows.Forms.MenuItem
        Me.mnu2X = New System.Windows.Forms.MenuItem
        Me.mnu3X = New System.Windows.Forms.MenuItem
        Me.mnu4X = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuPHelp = New System.Windows.Forms.MenuItem
        Me.mnuAUs = New System.Windows.Forms.MenuItem
        Me.Panel1.SuspendLayout()
        Me.grpChannel.SuspendLayout()
        Me.grpZoom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pctImage)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.msgTip.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'pctImage
        '
        Me.pctImage.AccessibleDescription = resources.GetString("pctImage.AccessibleDescription")
        Me.pctImage.AccessibleName = resources.GetString("pctImage.AccessibleName")
        Me.pctImage.Anchor = CType(resources.GetObject("pctImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pctImage.BackgroundImage = CType(resources.GetObject("pctImage.BackgroundImage"), System.Drawing.Image)
        Me.pctImage.Dock = CType(resources.GetObject("pctImage.Dock"), System.Windows.Forms.DockStyle)
        Me.pctImage.Enabled = CType(resources.GetObject("pctImage.Enabled"), Boolean)
        Me.pctImage.Font = CType(resources.GetObject("pctImage.Font"), System.Drawing.Font)
        Me.pctImage.Image = CType(resources.GetObject("pctImage.Image"), System.Drawing.Image)
        Me.pctImage.ImeMode = CType(resources.GetObject("pctImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pctImage.Location = CType(resources.GetObject("pctImage.Location"), System.Drawing.Point)
        Me.pctImage.Name = "pctImage"
        Me.pctImage.RightToLeft = CType(resources.GetObject("pctImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pctImage.Size = CType(resources.GetObject("pctImage.Size"), System.Drawing.Size)
        Me.pctImage.SizeMode = CType(resources.GetObject("pctImage.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pctImage.TabIndex = CType(resources.GetObject("pctImage.TabIndex"), Integer)
        Me.pctImage.TabStop = False
        Me.pctImage.Text = resources.GetString("pctImage.Text")
        Me.msgTip.SetToolTip(Me.pctImage, resources.GetString("pctImage.ToolTip"))
        Me.pctImage.Visible = CType(resources.GetObject("pctImage.Visible"), Boolean)
        '
        'lblKeyWord
        '
        Me.lblKeyWord.AccessibleDescription = resources.GetString("lblKeyWord.AccessibleDescription")
        Me.lblKeyWord.AccessibleName = resources.GetString("lblKeyWord.AccessibleName")
        Me.lblKeyWord.Anchor = CType(resources.GetObject("lblKeyWord.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblKeyWord.AutoSize = CType(resources.GetObject("lblKeyWord.AutoSize"), Boolean)
        Me.lblKeyWord.Dock = CType(resources.GetObject("lblKeyWord.Dock"), System.Windows.Forms.DockStyle)
        Me.lblKeyWord.Enabled = CType(resources.GetObject("lblKeyWord.Enabled"), Boolean)
        Me.lblKeyWord.Font = CType(resources.GetObject("lblKeyWord.Font"), System.Drawing.Font)
        Me.lblKeyWord.Image = CType(resources.GetObject("lblKeyWord.Image"), System.Drawing.Image)
        Me.lblKeyWord.ImageAlign = CType(resources.GetObject("lblKeyWord.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblKeyWord.ImageIndex = CType(resources.GetObject("lblKeyWord.ImageIndex"), Integer)
        Me.lblKeyWord.ImeMode = CType(resources.GetObject("lblKeyWord.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblKeyWord.Location = CType(resources.GetObject("lblKeyWord.Location"), System.Drawing.Point)
        Me.lblKeyWord.Name = "lblKeyWord"
        Me.lblKeyWord.RightToLeft = CType(resources.GetObject("lblKeyWord.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblKeyWord.Size = CType(resources.GetObject("lblKeyWord.Size"), System.Drawing.Size)
        Me.lblKeyWord.TabIndex = CType(resources.GetObject("lblKeyWord.TabIndex"), Integer)
        Me.lblKeyWord.Text = resources.GetString("lblKeyWord.Text")
        Me.lblKeyWord.TextAlign = CType(resources.GetObject("lblKeyWord.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.lblKeyWord, resources.GetString("lblKeyWord.ToolTip"))
        Me.lblKeyWord.Visible = CType(resources.GetObject("lblKeyWord.Visible"), Boolean)
        '
        'txtKeyWord
        '
        Me.txtKeyWord.AccessibleDescription = resources.GetString("txtKeyWord.AccessibleDescription")
        Me.txtKeyWord.AccessibleName = resources.GetString("txtKeyWord.AccessibleName")
        Me.txtKeyWord.Anchor = CType(resources.GetObject("txtKeyWord.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKeyWord.AutoSize = CType(resources.GetObject("txtKeyWord.AutoSize"), Boolean)
        Me.txtKeyWord.BackColor = System.Drawing.SystemColors.Window
        Me.txtKeyWord.BackgroundImage = CType(resources.GetObject("txtKeyWord.BackgroundImage"), System.Drawing.Image)
        Me.txtKeyWord.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKeyWord.Dock = CType(resources.GetObject("txtKeyWord.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKeyWord.Enabled = CType(resources.GetObject("txtKeyWord.Enabled"), Boolean)
        Me.txtKeyWord.Font = CType(resources.GetObject("txtKeyWord.Font"), System.Drawing.Font)
        Me.txtKeyWord.ImeMode = CType(resources.GetObject("txtKeyWord.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKeyWord.Location = CType(resources.GetObject("txtKeyWord.Location"), System.Drawing.Point)
        Me.txtKeyWord.MaxLength = CType(resources.GetObject("txtKeyWord.MaxLength"), Integer)
        Me.txtKeyWord.Multiline = CType(resources.GetObject("txtKeyWord.Multiline"), Boolean)
        Me.txtKeyWord.Name = "txtKeyWord"
        Me.txtKeyWord.PasswordChar = CType(resources.GetObject("txtKeyWord.PasswordChar"), Char)
        Me.txtKeyWord.RightToLeft = CType(resources.GetObject("txtKeyWord.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKeyWord.ScrollBars = CType(resources.GetObject("txtKeyWord.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKeyWord.Size = CType(resources.GetObject("txtKeyWord.Size"), System.Drawing.Size)
        Me.txtKeyWord.TabIndex = CType(resources.GetObject("txtKeyWord.TabIndex"), Integer)
        Me.txtKeyWord.Text = resources.GetString("txtKeyWord.Text")
        Me.txtKeyWord.TextAlign = CType(resources.GetObject("txtKeyWord.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.msgTip.SetToolTip(Me.txtKeyWord, resources.GetString("txtKeyWord.ToolTip"))
        Me.txtKeyWord.Visible = CType(resources.GetObject("txtKeyWord.Visible"), Boolean)
        Me.txtKeyWord.WordWrap = CType(resources.GetObject("txtKeyWord.WordWrap"), Boolean)
        '
        'dlgLoad
        '
        Me.dlgLoad.Filter = resources.GetString("dlgLoad.Filter")
        Me.dlgLoad.Title = resources.GetString("dlgLoad.Title")
        '
        'txtImageName
        '
        Me.txtImageName.AccessibleDescription = resources.GetString("txtImageName.AccessibleDescription")
        Me.txtImageName.AccessibleName = resources.GetString("txtImageName.AccessibleName")
        Me.txtImageName.Anchor = CType(resources.GetObject("txtImageName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtImageName.AutoSize = CType(resources.GetObject("txtImageName.AutoSize"), Boolean)
        Me.txtImageName.BackColor = System.Drawing.SystemColors.Control
        Me.txtImageName.BackgroundImage = CType(resources.GetObject("txtImageName.BackgroundImage"), System.Drawing.Image)
        Me.txtImageName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImageName.Dock = CType(resources.GetObject("txtImageName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtImageName.Enabled = CType(resources.GetObject("txtImageName.Enabled"), Boolean)
        Me.txtImageName.Font = CType(resources.GetObject("txtImageName.Font"), System.Drawing.Font)
        Me.txtImageName.ImeMode = CType(resources.GetObject("txtImageName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtImageName.Location = CType(resources.GetObject("txtImageName.Location"), System.Drawing.Point)
        Me.txtImageName.MaxLength = CType(resources.GetObject("txtImageName.MaxLength"), Integer)
        Me.txtImageName.Multiline = CType(resources.GetObject("txtImageName.Multiline"), Boolean)
        Me.txtImageName.Name = "txtImageName"
        Me.txtImageName.PasswordChar = CType(resources.GetObject("txtImageName.PasswordChar"), Char)
        Me.txtImageName.ReadOnly = True
        Me.txtImageName.RightToLeft = CType(resources.GetObject("txtImageName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtImageName.ScrollBars = CType(resources.GetObject("txtImageName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtImageName.Size = CType(resources.GetObject("txtImageName.Size"), System.Drawing.Size)
        Me.txtImageName.TabIndex = CType(resources.GetObject("txtImageName.TabIndex"), Integer)
        Me.txtImageName.TabStop = False
        Me.txtImageName.Text = resources.GetString("txtImageName.Text")
        Me.txtImageName.TextAlign = CType(resources.GetObject("txtImageName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.msgTip.SetToolTip(Me.txtImageName, resources.GetString("txtImageName.ToolTip"))
        Me.txtImageName.Visible = CType(resources.GetObject("txtImageName.Visible"), Boolean)
        Me.txtImageName.WordWrap = CType(resources.GetObject("txtImageName.WordWrap"), Boolean)
        '
        'btnLoadImage
        '
        Me.btnLoadImage.AccessibleDescription = resources.GetString("btnLoadImage.AccessibleDescription")
        Me.btnLoadImage.AccessibleName = resources.GetString("btnLoadImage.AccessibleName")
        Me.btnLoadImage.Anchor = CType(resources.GetObject("btnLoadImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnLoadImage.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnLoadImage.BackgroundImage = CType(resources.GetObject("btnLoadImage.BackgroundImage"), System.Drawing.Image)
        Me.btnLoadImage.Dock = CType(resources.GetObject("btnLoadImage.Dock"), System.Windows.Forms.DockStyle)
        Me.btnLoadImage.Enabled = CType(resources.GetObject("btnLoadImage.Enabled"), Boolean)
        Me.btnLoadImage.FlatStyle = CType(resources.GetObject("btnLoadImage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnLoadImage.Font = CType(resources.GetObject("btnLoadImage.Font"), System.Drawing.Font)
        Me.btnLoadImage.Image = CType(resources.GetObject("btnLoadImage.Image"), System.Drawing.Image)
        Me.btnLoadImage.ImageAlign = CType(resources.GetObject("btnLoadImage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnLoadImage.ImageIndex = CType(resources.GetObject("btnLoadImage.ImageIndex"), Integer)
        Me.btnLoadImage.ImeMode = CType(resources.GetObject("btnLoadImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnLoadImage.Location = CType(resources.GetObject("btnLoadImage.Location"), System.Drawing.Point)
        Me.btnLoadImage.Name = "btnLoadImage"
        Me.btnLoadImage.RightToLeft = CType(resources.GetObject("btnLoadImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnLoadImage.Size = CType(resources.GetObject("btnLoadImage.Size"), System.Drawing.Size)
        Me.btnLoadImage.TabIndex = CType(resources.GetObject("btnLoadImage.TabIndex"), Integer)
        Me.btnLoadImage.Text = resources.GetString("btnLoadImage.Text")
        Me.btnLoadImage.TextAlign = CType(resources.GetObject("btnLoadImage.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnLoadImage, resources.GetString("btnLoadImage.ToolTip"))
        Me.btnLoadImage.Visible = CType(resources.GetObject("btnLoadImage.Visible"), Boolean)
        '
        'btnSaveAs
        '
        Me.btnSaveAs.AccessibleDescription = resources.GetString("btnSaveAs.AccessibleDescription")
        Me.btnSaveAs.AccessibleName = resources.GetString("btnSaveAs.AccessibleName")
        Me.btnSaveAs.Anchor = CType(resources.GetObject("btnSaveAs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSaveAs.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnSaveAs.BackgroundImage = CType(resources.GetObject("btnSaveAs.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveAs.Dock = CType(resources.GetObject("btnSaveAs.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSaveAs.Enabled = CType(resources.GetObject("btnSaveAs.Enabled"), Boolean)
        Me.btnSaveAs.FlatStyle = CType(resources.GetObject("btnSaveAs.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSaveAs.Font = CType(resources.GetObject("btnSaveAs.Font"), System.Drawing.Font)
        Me.btnSaveAs.Image = CType(resources.GetObject("btnSaveAs.Image"), System.Drawing.Image)
        Me.btnSaveAs.ImageAlign = CType(resources.GetObject("btnSaveAs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSaveAs.ImageIndex = CType(resources.GetObject("btnSaveAs.ImageIndex"), Integer)
        Me.btnSaveAs.ImeMode = CType(resources.GetObject("btnSaveAs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSaveAs.Location = CType(resources.GetObject("btnSaveAs.Location"), System.Drawing.Point)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.RightToLeft = CType(resources.GetObject("btnSaveAs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSaveAs.Size = CType(resources.GetObject("btnSaveAs.Size"), System.Drawing.Size)
        Me.btnSaveAs.TabIndex = CType(resources.GetObject("btnSaveAs.TabIndex"), Integer)
        Me.btnSaveAs.Text = resources.GetString("btnSaveAs.Text")
        Me.btnSaveAs.TextAlign = CType(resources.GetObject("btnSaveAs.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnSaveAs, resources.GetString("btnSaveAs.ToolTip"))
        Me.btnSaveAs.Visible = CType(resources.GetObject("btnSaveAs.Visible"), Boolean)
        '
        'txtMessage
        '
        Me.txtMessage.AccessibleDescription = resources.GetString("txtMessage.AccessibleDescription")
        Me.txtMessage.AccessibleName = resources.GetString("txtMessage.AccessibleName")
        Me.txtMessage.Anchor = CType(resources.GetObject("txtMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.AutoSize = CType(resources.GetObject("txtMessage.AutoSize"), Boolean)
        Me.txtMessage.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage.BackgroundImage = CType(resources.GetObject("txtMessage.BackgroundImage"), System.Drawing.Image)
        Me.txtMessage.Dock = CType(resources.GetObject("txtMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMessage.Enabled = CType(resources.GetObject("txtMessage.Enabled"), Boolean)
        Me.txtMessage.Font = CType(resources.GetObject("txtMessage.Font"), System.Drawing.Font)
        Me.txtMessage.ImeMode = CType(resources.GetObject("txtMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMessage.Location = CType(resources.GetObject("txtMessage.Location"), System.Drawing.Point)
        Me.txtMessage.MaxLength = CType(resources.GetObject("txtMessage.MaxLength"), Integer)
        Me.txtMessage.Multiline = CType(resources.GetObject("txtMessage.Multiline"), Boolean)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.PasswordChar = CType(resources.GetObject("txtMessage.PasswordChar"), Char)
        Me.txtMessage.RightToLeft = CType(resources.GetObject("txtMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMessage.ScrollBars = CType(resources.GetObject("txtMessage.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMessage.Size = CType(resources.GetObject("txtMessage.Size"), System.Drawing.Size)
        Me.txtMessage.TabIndex = CType(resources.GetObject("txtMessage.TabIndex"), Integer)
        Me.txtMessage.Text = resources.GetString("txtMessage.Text")
        Me.txtMessage.TextAlign = CType(resources.GetObject("txtMessage.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.msgTip.SetToolTip(Me.txtMessage, resources.GetString("txtMessage.ToolTip"))
        Me.txtMessage.Visible = CType(resources.GetObject("txtMessage.Visible"), Boolean)
        Me.txtMessage.WordWrap = CType(resources.GetObject("txtMessage.WordWrap"), Boolean)
        '
        'lblLR
        '
        Me.lblLR.AccessibleDescription = resources.GetString("lblLR.AccessibleDescription")
        Me.lblLR.AccessibleName = resources.GetString("lblLR.AccessibleName")
        Me.lblLR.Anchor = CType(resources.GetObject("lblLR.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLR.AutoSize = CType(resources.GetObject("lblLR.AutoSize"), Boolean)
        Me.lblLR.Dock = CType(resources.GetObject("lblLR.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLR.Enabled = CType(resources.GetObject("lblLR.Enabled"), Boolean)
        Me.lblLR.Font = CType(resources.GetObject("lblLR.Font"), System.Drawing.Font)
        Me.lblLR.Image = CType(resources.GetObject("lblLR.Image"), System.Drawing.Image)
        Me.lblLR.ImageAlign = CType(resources.GetObject("lblLR.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLR.ImageIndex = CType(resources.GetObject("lblLR.ImageIndex"), Integer)
        Me.lblLR.ImeMode = CType(resources.GetObject("lblLR.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLR.Location = CType(resources.GetObject("lblLR.Location"), System.Drawing.Point)
        Me.lblLR.Name = "lblLR"
        Me.lblLR.RightToLeft = CType(resources.GetObject("lblLR.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLR.Size = CType(resources.GetObject("lblLR.Size"), System.Drawing.Size)
        Me.lblLR.TabIndex = CType(resources.GetObject("lblLR.TabIndex"), Integer)
        Me.lblLR.Text = resources.GetString("lblLR.Text")
        Me.lblLR.TextAlign = CType(resources.GetObject("lblLR.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.lblLR, resources.GetString("lblLR.ToolTip"))
        Me.lblLR.Visible = CType(resources.GetObject("lblLR.Visible"), Boolean)
        '
        'lblRem
        '
        Me.lblRem.AccessibleDescription = resources.GetString("lblRem.AccessibleDescription")
        Me.lblRem.AccessibleName = resources.GetString("lblRem.AccessibleName")
        Me.lblRem.Anchor = CType(resources.GetObject("lblRem.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblRem.AutoSize = CType(resources.GetObject("lblRem.AutoSize"), Boolean)
        Me.lblRem.Dock = CType(resources.GetObject("lblRem.Dock"), System.Windows.Forms.DockStyle)
        Me.lblRem.Enabled = CType(resources.GetObject("lblRem.Enabled"), Boolean)
        Me.lblRem.Font = CType(resources.GetObject("lblRem.Font"), System.Drawing.Font)
        Me.lblRem.Image = CType(resources.GetObject("lblRem.Image"), System.Drawing.Image)
        Me.lblRem.ImageAlign = CType(resources.GetObject("lblRem.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblRem.ImageIndex = CType(resources.GetObject("lblRem.ImageIndex"), Integer)
        Me.lblRem.ImeMode = CType(resources.GetObject("lblRem.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblRem.Location = CType(resources.GetObject("lblRem.Location"), System.Drawing.Point)
        Me.lblRem.Name = "lblRem"
        Me.lblRem.RightToLeft = CType(resources.GetObject("lblRem.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblRem.Size = CType(resources.GetObject("lblRem.Size"), System.Drawing.Size)
        Me.lblRem.TabIndex = CType(resources.GetObject("lblRem.TabIndex"), Integer)
        Me.lblRem.Text = resources.GetString("lblRem.Text")
        Me.lblRem.TextAlign = CType(resources.GetObject("lblRem.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.lblRem, resources.GetString("lblRem.ToolTip"))
        Me.lblRem.Visible = CType(resources.GetObject("lblRem.Visible"), Boolean)
        '
        'btnEncrypt
        '
        Me.btnEncrypt.AccessibleDescription = resources.GetString("btnEncrypt.AccessibleDescription")
        Me.btnEncrypt.AccessibleName = resources.GetString("btnEncrypt.AccessibleName")
        Me.btnEncrypt.Anchor = CType(resources.GetObject("btnEncrypt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnEncrypt.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnEncrypt.BackgroundImage = CType(resources.GetObject("btnEncrypt.BackgroundImage"), System.Drawing.Image)
        Me.btnEncrypt.Dock = CType(resources.GetObject("btnEncrypt.Dock"), System.Windows.Forms.DockStyle)
        Me.btnEncrypt.Enabled = CType(resources.GetObject("btnEncrypt.Enabled"), Boolean)
        Me.btnEncrypt.FlatStyle = CType(resources.GetObject("btnEncrypt.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnEncrypt.Font = CType(resources.GetObject("btnEncrypt.Font"), System.Drawing.Font)
        Me.btnEncrypt.Image = CType(resources.GetObject("btnEncrypt.Image"), System.Drawing.Image)
        Me.btnEncrypt.ImageAlign = CType(resources.GetObject("btnEncrypt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnEncrypt.ImageIndex = CType(resources.GetObject("btnEncrypt.ImageIndex"), Integer)
        Me.btnEncrypt.ImeMode = CType(resources.GetObject("btnEncrypt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnEncrypt.Location = CType(resources.GetObject("btnEncrypt.Location"), System.Drawing.Point)
        Me.btnEncrypt.Name = "btnEncrypt"
        Me.btnEncrypt.RightToLeft = CType(resources.GetObject("btnEncrypt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnEncrypt.Size = CType(resources.GetObject("btnEncrypt.Size"), System.Drawing.Size)
        Me.btnEncrypt.TabIndex = CType(resources.GetObject("btnEncrypt.TabIndex"), Integer)
        Me.btnEncrypt.Text = resources.GetString("btnEncrypt.Text")
        Me.btnEncrypt.TextAlign = CType(resources.GetObject("btnEncrypt.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnEncrypt, resources.GetString("btnEncrypt.ToolTip"))
        Me.btnEncrypt.Visible = CType(resources.GetObject("btnEncrypt.Visible"), Boolean)
        '
        'btnDecrypt
        '
        Me.btnDecrypt.AccessibleDescription = resources.GetString("btnDecrypt.AccessibleDescription")
        Me.btnDecrypt.AccessibleName = resources.GetString("btnDecrypt.AccessibleName")
        Me.btnDecrypt.Anchor = CType(resources.GetObject("btnDecrypt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDecrypt.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnDecrypt.BackgroundImage = CType(resources.GetObject("btnDecrypt.BackgroundImage"), System.Drawing.Image)
        Me.btnDecrypt.Dock = CType(resources.GetObject("btnDecrypt.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDecrypt.Enabled = CType(resources.GetObject("btnDecrypt.Enabled"), Boolean)
        Me.btnDecrypt.FlatStyle = CType(resources.GetObject("btnDecrypt.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDecrypt.Font = CType(resources.GetObject("btnDecrypt.Font"), System.Drawing.Font)
        Me.btnDecrypt.Image = CType(resources.GetObject("btnDecrypt.Image"), System.Drawing.Image)
        Me.btnDecrypt.ImageAlign = CType(resources.GetObject("btnDecrypt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDecrypt.ImageIndex = CType(resources.GetObject("btnDecrypt.ImageIndex"), Integer)
        Me.btnDecrypt.ImeMode = CType(resources.GetObject("btnDecrypt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDecrypt.Location = CType(resources.GetObject("btnDecrypt.Location"), System.Drawing.Point)
        Me.btnDecrypt.Name = "btnDecrypt"
        Me.btnDecrypt.RightToLeft = CType(resources.GetObject("btnDecrypt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDecrypt.Size = CType(resources.GetObject("btnDecrypt.Size"), System.Drawing.Size)
        Me.btnDecrypt.TabIndex = CType(resources.GetObject("btnDecrypt.TabIndex"), Integer)
        Me.btnDecrypt.Text = resources.GetString("btnDecrypt.Text")
        Me.btnDecrypt.TextAlign = CType(resources.GetObject("btnDecrypt.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnDecrypt, resources.GetString("btnDecrypt.ToolTip"))
        Me.btnDecrypt.Visible = CType(resources.GetObject("btnDecrypt.Visible"), Boolean)
        '
        'dlgSave
        '
        Me.dlgSave.Filter = resources.GetString("dlgSave.Filter")
        Me.dlgSave.Title = resources.GetString("dlgSave.Title")
        '
        'chbSecure
        '
        Me.chbSecure.AccessibleDescription = resources.GetString("chbSecure.AccessibleDescription")
        Me.chbSecure.AccessibleName = resources.GetString("chbSecure.AccessibleName")
        Me.chbSecure.Anchor = CType(resources.GetObject("chbSecure.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chbSecure.Appearance = CType(resources.GetObject("chbSecure.Appearance"), System.Windows.Forms.Appearance)
        Me.chbSecure.AutoCheck = False
        Me.chbSecure.BackgroundImage = CType(resources.GetObject("chbSecure.BackgroundImage"), System.Drawing.Image)
        Me.chbSecure.CheckAlign = CType(resources.GetObject("chbSecure.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chbSecure.Dock = CType(resources.GetObject("chbSecure.Dock"), System.Windows.Forms.DockStyle)
        Me.chbSecure.Enabled = CType(resources.GetObject("chbSecure.Enabled"), Boolean)
        Me.chbSecure.FlatStyle = CType(resources.GetObject("chbSecure.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chbSecure.Font = CType(resources.GetObject("chbSecure.Font"), System.Drawing.Font)
        Me.chbSecure.Image = CType(resources.GetObject("chbSecure.Image"), System.Drawing.Image)
        Me.chbSecure.ImageAlign = CType(resources.GetObject("chbSecure.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chbSecure.ImageIndex = CType(resources.GetObject("chbSecure.ImageIndex"), Integer)
        Me.chbSecure.ImeMode = CType(resources.GetObject("chbSecure.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chbSecure.Location = CType(resources.GetObject("chbSecure.Location"), System.Drawing.Point)
        Me.chbSecure.Name = "chbSecure"
        Me.chbSecure.RightToLeft = CType(resources.GetObject("chbSecure.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chbSecure.Size = CType(resources.GetObject("chbSecure.Size"), System.Drawing.Size)
        Me.chbSecure.TabIndex = CType(resources.GetObject("chbSecure.TabIndex"), Integer)
        Me.chbSecure.TabStop = False
        Me.chbSecure.Text = resources.GetString("chbSecure.Text")
        Me.chbSecure.TextAlign = CType(resources.GetObject("chbSecure.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.chbSecure, resources.GetString("chbSecure.ToolTip"))
        Me.chbSecure.Visible = CType(resources.GetObject("chbSecure.Visible"), Boolean)
        '
        'chbSecureWord
        '
        Me.chbSecureWord.AccessibleDescription = resources.GetString("chbSecureWord.AccessibleDescription")
        Me.chbSecureWord.AccessibleName = resources.GetString("chbSecureWord.AccessibleName")
        Me.chbSecureWord.Anchor = CType(resources.GetObject("chbSecureWord.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chbSecureWord.Appearance = CType(resources.GetObject("chbSecureWord.Appearance"), System.Windows.Forms.Appearance)
        Me.chbSecureWord.AutoCheck = False
        Me.chbSecureWord.BackgroundImage = CType(resources.GetObject("chbSecureWord.BackgroundImage"), System.Drawing.Image)
        Me.chbSecureWord.CheckAlign = CType(resources.GetObject("chbSecureWord.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chbSecureWord.Dock = CType(resources.GetObject("chbSecureWord.Dock"), System.Windows.Forms.DockStyle)
        Me.chbSecureWord.Enabled = CType(resources.GetObject("chbSecureWord.Enabled"), Boolean)
        Me.chbSecureWord.FlatStyle = CType(resources.GetObject("chbSecureWord.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chbSecureWord.Font = CType(resources.GetObject("chbSecureWord.Font"), System.Drawing.Font)
        Me.chbSecureWord.Image = CType(resources.GetObject("chbSecureWord.Image"), System.Drawing.Image)
        Me.chbSecureWord.ImageAlign = CType(resources.GetObject("chbSecureWord.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chbSecureWord.ImageIndex = CType(resources.GetObject("chbSecureWord.ImageIndex"), Integer)
        Me.chbSecureWord.ImeMode = CType(resources.GetObject("chbSecureWord.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chbSecureWord.Location = CType(resources.GetObject("chbSecureWord.Location"), System.Drawing.Point)
        Me.chbSecureWord.Name = "chbSecureWord"
        Me.chbSecureWord.RightToLeft = CType(resources.GetObject("chbSecureWord.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chbSecureWord.Size = CType(resources.GetObject("chbSecureWord.Size"), System.Drawing.Size)
        Me.chbSecureWord.TabIndex = CType(resources.GetObject("chbSecureWord.TabIndex"), Integer)
        Me.chbSecureWord.TabStop = False
        Me.chbSecureWord.Text = resources.GetString("chbSecureWord.Text")
        Me.chbSecureWord.TextAlign = CType(resources.GetObject("chbSecureWord.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.chbSecureWord, resources.GetString("chbSecureWord.ToolTip"))
        Me.chbSecureWord.Visible = CType(resources.GetObject("chbSecureWord.Visible"), Boolean)
        '
        'grpChannel
        '
        Me.grpChannel.AccessibleDescription = resources.GetString("grpChannel.AccessibleDescription")
        Me.grpChannel.AccessibleName = resources.GetString("grpChannel.AccessibleName")
        Me.grpChannel.Anchor = CType(resources.GetObject("grpChannel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grpChannel.BackgroundImage = CType(resources.GetObject("grpChannel.BackgroundImage"), System.Drawing.Image)
        Me.grpChannel.Controls.Add(Me.btnGreen)
        Me.grpChannel.Controls.Add(Me.btnBlue)
        Me.grpChannel.Controls.Add(Me.btnRed)
        Me.grpChannel.Dock = CType(resources.GetObject("grpChannel.Dock"), System.Windows.Forms.DockStyle)
        Me.grpChannel.Enabled = CType(resources.GetObject("grpChannel.Enabled"), Boolean)
        Me.grpChannel.Font = CType(resources.GetObject("grpChannel.Font"), System.Drawing.Font)
        Me.grpChannel.ImeMode = CType(resources.GetObject("grpChannel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grpChannel.Location = CType(resources.GetObject("grpChannel.Location"), System.Drawing.Point)
        Me.grpChannel.Name = "grpChannel"
        Me.grpChannel.RightToLeft = CType(resources.GetObject("grpChannel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grpChannel.Size = CType(resources.GetObject("grpChannel.Size"), System.Drawing.Size)
        Me.grpChannel.TabIndex = CType(resources.GetObject("grpChannel.TabIndex"), Integer)
        Me.grpChannel.TabStop = False
        Me.grpChannel.Text = resources.GetString("grpChannel.Text")
        Me.msgTip.SetToolTip(Me.grpChannel, resources.GetString("grpChannel.ToolTip"))
        Me.grpChannel.Visible = CType(resources.GetObject("grpChannel.Visible"), Boolean)
        '
        'btnGreen
        '
        Me.btnGreen.AccessibleDescription = resources.GetString("btnGreen.AccessibleDescription")
        Me.btnGreen.AccessibleName = resources.GetString("btnGreen.AccessibleName")
        Me.btnGreen.Anchor = CType(resources.GetObject("btnGreen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnGreen.Appearance = CType(resources.GetObject("btnGreen.Appearance"), System.Windows.Forms.Appearance)
        Me.btnGreen.AutoCheck = False
        Me.btnGreen.BackgroundImage = CType(resources.GetObject("btnGreen.BackgroundImage"), System.Drawing.Image)
        Me.btnGreen.CheckAlign = CType(resources.GetObject("btnGreen.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btnGreen.Dock = CType(resources.GetObject("btnGreen.Dock"), System.Windows.Forms.DockStyle)
        Me.btnGreen.Enabled = CType(resources.GetObject("btnGreen.Enabled"), Boolean)
        Me.btnGreen.FlatStyle = CType(resources.GetObject("btnGreen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnGreen.Font = CType(resources.GetObject("btnGreen.Font"), System.Drawing.Font)
        Me.btnGreen.Image = CType(resources.GetObject("btnGreen.Image"), System.Drawing.Image)
        Me.btnGreen.ImageAlign = CType(resources.GetObject("btnGreen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnGreen.ImageIndex = CType(resources.GetObject("btnGreen.ImageIndex"), Integer)
        Me.btnGreen.ImeMode = CType(resources.GetObject("btnGreen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnGreen.Location = CType(resources.GetObject("btnGreen.Location"), System.Drawing.Point)
        Me.btnGreen.Name = "btnGreen"
        Me.btnGreen.RightToLeft = CType(resources.GetObject("btnGreen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnGreen.Size = CType(resources.GetObject("btnGreen.Size"), System.Drawing.Size)
        Me.btnGreen.TabIndex = CType(resources.GetObject("btnGreen.TabIndex"), Integer)
        Me.btnGreen.Text = resources.GetString("btnGreen.Text")
        Me.btnGreen.TextAlign = CType(resources.GetObject("btnGreen.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnGreen, resources.GetString("btnGreen.ToolTip"))
        Me.btnGreen.Visible = CType(resources.GetObject("btnGreen.Visible"), Boolean)
        '
        'btnBlue
        '
        Me.btnBlue.AccessibleDescription = resources.GetString("btnBlue.AccessibleDescription")
        Me.btnBlue.AccessibleName = resources.GetString("btnBlue.AccessibleName")
        Me.btnBlue.Anchor = CType(resources.GetObject("btnBlue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnBlue.Appearance = CType(resources.GetObject("btnBlue.Appearance"), System.Windows.Forms.Appearance)
        Me.btnBlue.AutoCheck = False
        Me.btnBlue.BackgroundImage = CType(resources.GetObject("btnBlue.BackgroundImage"), System.Drawing.Image)
        Me.btnBlue.CheckAlign = CType(resources.GetObject("btnBlue.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btnBlue.Dock = CType(resources.GetObject("btnBlue.Dock"), System.Windows.Forms.DockStyle)
        Me.btnBlue.Enabled = CType(resources.GetObject("btnBlue.Enabled"), Boolean)
        Me.btnBlue.FlatStyle = CType(resources.GetObject("btnBlue.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnBlue.Font = CType(resources.GetObject("btnBlue.Font"), System.Drawing.Font)
        Me.btnBlue.Image = CType(resources.GetObject("btnBlue.Image"), System.Drawing.Image)
        Me.btnBlue.ImageAlign = CType(resources.GetObject("btnBlue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnBlue.ImageIndex = CType(resources.GetObject("btnBlue.ImageIndex"), Integer)
        Me.btnBlue.ImeMode = CType(resources.GetObject("btnBlue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnBlue.Location = CType(resources.GetObject("btnBlue.Location"), System.Drawing.Point)
        Me.btnBlue.Name = "btnBlue"
        Me.btnBlue.RightToLeft = CType(resources.GetObject("btnBlue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnBlue.Size = CType(resources.GetObject("btnBlue.Size"), System.Drawing.Size)
        Me.btnBlue.TabIndex = CType(resources.GetObject("btnBlue.TabIndex"), Integer)
        Me.btnBlue.Text = resources.GetString("btnBlue.Text")
        Me.btnBlue.TextAlign = CType(resources.GetObject("btnBlue.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnBlue, resources.GetString("btnBlue.ToolTip"))
        Me.btnBlue.Visible = CType(resources.GetObject("btnBlue.Visible"), Boolean)
        '
        'btnRed
        '
        Me.btnRed.AccessibleDescription = resources.GetString("btnRed.AccessibleDescription")
        Me.btnRed.AccessibleName = resources.GetString("btnRed.AccessibleName")
        Me.btnRed.Anchor = CType(resources.GetObject("btnRed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRed.Appearance = CType(resources.GetObject("btnRed.Appearance"), System.Windows.Forms.Appearance)
        Me.btnRed.BackgroundImage = CType(resources.GetObject("btnRed.BackgroundImage"), System.Drawing.Image)
        Me.btnRed.CheckAlign = CType(resources.GetObject("btnRed.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btnRed.Checked = True
        Me.btnRed.Dock = CType(resources.GetObject("btnRed.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRed.Enabled = CType(resources.GetObject("btnRed.Enabled"), Boolean)
        Me.btnRed.FlatStyle = CType(resources.GetObject("btnRed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRed.Font = CType(resources.GetObject("btnRed.Font"), System.Drawing.Font)
        Me.btnRed.Image = CType(resources.GetObject("btnRed.Image"), System.Drawing.Image)
        Me.btnRed.ImageAlign = CType(resources.GetObject("btnRed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRed.ImageIndex = CType(resources.GetObject("btnRed.ImageIndex"), Integer)
        Me.btnRed.ImeMode = CType(resources.GetObject("btnRed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRed.Location = CType(resources.GetObject("btnRed.Location"), System.Drawing.Point)
        Me.btnRed.Name = "btnRed"
        Me.btnRed.RightToLeft = CType(resources.GetObject("btnRed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRed.Size = CType(resources.GetObject("btnRed.Size"), System.Drawing.Size)
        Me.btnRed.TabIndex = CType(resources.GetObject("btnRed.TabIndex"), Integer)
        Me.btnRed.TabStop = True
        Me.btnRed.Text = resources.GetString("btnRed.Text")
        Me.btnRed.TextAlign = CType(resources.GetObject("btnRed.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnRed, resources.GetString("btnRed.ToolTip"))
        Me.btnRed.Visible = CType(resources.GetObject("btnRed.Visible"), Boolean)
        '
        'btnAuto
        '
        Me.btnAuto.AccessibleDescription = resources.GetString("btnAuto.AccessibleDescription")
        Me.btnAuto.AccessibleName = resources.GetString("btnAuto.AccessibleName")
        Me.btnAuto.Anchor = CType(resources.GetObject("btnAuto.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAuto.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAuto.BackgroundImage = CType(resources.GetObject("btnAuto.BackgroundImage"), System.Drawing.Image)
        Me.btnAuto.Dock = CType(resources.GetObject("btnAuto.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAuto.Enabled = CType(resources.GetObject("btnAuto.Enabled"), Boolean)
        Me.btnAuto.FlatStyle = CType(resources.GetObject("btnAuto.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAuto.Font = CType(resources.GetObject("btnAuto.Font"), System.Drawing.Font)
        Me.btnAuto.Image = CType(resources.GetObject("btnAuto.Image"), System.Drawing.Image)
        Me.btnAuto.ImageAlign = CType(resources.GetObject("btnAuto.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAuto.ImageIndex = CType(resources.GetObject("btnAuto.ImageIndex"), Integer)
        Me.btnAuto.ImeMode = CType(resources.GetObject("btnAuto.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAuto.Location = CType(resources.GetObject("btnAuto.Location"), System.Drawing.Point)
        Me.btnAuto.Name = "btnAuto"
        Me.btnAuto.RightToLeft = CType(resources.GetObject("btnAuto.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAuto.Size = CType(resources.GetObject("btnAuto.Size"), System.Drawing.Size)
        Me.btnAuto.TabIndex = CType(resources.GetObject("btnAuto.TabIndex"), Integer)
        Me.btnAuto.Text = resources.GetString("btnAuto.Text")
        Me.btnAuto.TextAlign = CType(resources.GetObject("btnAuto.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btnAuto, resources.GetString("btnAuto.ToolTip"))
        Me.btnAuto.Visible = CType(resources.GetObject("btnAuto.Visible"), Boolean)
        '
        'grpZoom
        '
        Me.grpZoom.AccessibleDescription = resources.GetString("grpZoom.AccessibleDescription")
        Me.grpZoom.AccessibleName = resources.GetString("grpZoom.AccessibleName")
        Me.grpZoom.Anchor = CType(resources.GetObject("grpZoom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grpZoom.BackgroundImage = CType(resources.GetObject("grpZoom.BackgroundImage"), System.Drawing.Image)
        Me.grpZoom.Controls.Add(Me.btn4X)
        Me.grpZoom.Controls.Add(Me.btn3X)
        Me.grpZoom.Controls.Add(Me.btn2X)
        Me.grpZoom.Controls.Add(Me.btn1X)
        Me.grpZoom.Dock = CType(resources.GetObject("grpZoom.Dock"), System.Windows.Forms.DockStyle)
        Me.grpZoom.Enabled = CType(resources.GetObject("grpZoom.Enabled"), Boolean)
        Me.grpZoom.Font = CType(resources.GetObject("grpZoom.Font"), System.Drawing.Font)
        Me.grpZoom.ImeMode = CType(resources.GetObject("grpZoom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grpZoom.Location = CType(resources.GetObject("grpZoom.Location"), System.Drawing.Point)
        Me.grpZoom.Name = "grpZoom"
        Me.grpZoom.RightToLeft = CType(resources.GetObject("grpZoom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grpZoom.Size = CType(resources.GetObject("grpZoom.Size"), System.Drawing.Size)
        Me.grpZoom.TabIndex = CType(resources.GetObject("grpZoom.TabIndex"), Integer)
        Me.grpZoom.TabStop = False
        Me.grpZoom.Text = resources.GetString("grpZoom.Text")
        Me.msgTip.SetToolTip(Me.grpZoom, resources.GetString("grpZoom.ToolTip"))
        Me.grpZoom.Visible = CType(resources.GetObject("grpZoom.Visible"), Boolean)
        '
        'btn4X
        '
        Me.btn4X.AccessibleDescription = resources.GetString("btn4X.AccessibleDescription")
        Me.btn4X.AccessibleName = resources.GetString("btn4X.AccessibleName")
        Me.btn4X.Anchor = CType(resources.GetObject("btn4X.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn4X.Appearance = CType(resources.GetObject("btn4X.Appearance"), System.Windows.Forms.Appearance)
        Me.btn4X.BackgroundImage = CType(resources.GetObject("btn4X.BackgroundImage"), System.Drawing.Image)
        Me.btn4X.CheckAlign = CType(resources.GetObject("btn4X.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btn4X.Dock = CType(resources.GetObject("btn4X.Dock"), System.Windows.Forms.DockStyle)
        Me.btn4X.Enabled = CType(resources.GetObject("btn4X.Enabled"), Boolean)
        Me.btn4X.FlatStyle = CType(resources.GetObject("btn4X.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn4X.Font = CType(resources.GetObject("btn4X.Font"), System.Drawing.Font)
        Me.btn4X.Image = CType(resources.GetObject("btn4X.Image"), System.Drawing.Image)
        Me.btn4X.ImageAlign = CType(resources.GetObject("btn4X.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn4X.ImageIndex = CType(resources.GetObject("btn4X.ImageIndex"), Integer)
        Me.btn4X.ImeMode = CType(resources.GetObject("btn4X.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn4X.Location = CType(resources.GetObject("btn4X.Location"), System.Drawing.Point)
        Me.btn4X.Name = "btn4X"
        Me.btn4X.RightToLeft = CType(resources.GetObject("btn4X.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn4X.Size = CType(resources.GetObject("btn4X.Size"), System.Drawing.Size)
        Me.btn4X.TabIndex = CType(resources.GetObject("btn4X.TabIndex"), Integer)
        Me.btn4X.Text = resources.GetString("btn4X.Text")
        Me.btn4X.TextAlign = CType(resources.GetObject("btn4X.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btn4X, resources.GetString("btn4X.ToolTip"))
        Me.btn4X.Visible = CType(resources.GetObject("btn4X.Visible"), Boolean)
        '
        'btn3X
        '
        Me.btn3X.AccessibleDescription = resources.GetString("btn3X.AccessibleDescription")
        Me.btn3X.AccessibleName = resources.GetString("btn3X.AccessibleName")
        Me.btn3X.Anchor = CType(resources.GetObject("btn3X.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn3X.Appearance = CType(resources.GetObject("btn3X.Appearance"), System.Windows.Forms.Appearance)
        Me.btn3X.BackgroundImage = CType(resources.GetObject("btn3X.BackgroundImage"), System.Drawing.Image)
        Me.btn3X.CheckAlign = CType(resources.GetObject("btn3X.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btn3X.Dock = CType(resources.GetObject("btn3X.Dock"), System.Windows.Forms.DockStyle)
        Me.btn3X.Enabled = CType(resources.GetObject("btn3X.Enabled"), Boolean)
        Me.btn3X.FlatStyle = CType(resources.GetObject("btn3X.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn3X.Font = CType(resources.GetObject("btn3X.Font"), System.Drawing.Font)
        Me.btn3X.Image = CType(resources.GetObject("btn3X.Image"), System.Drawing.Image)
        Me.btn3X.ImageAlign = CType(resources.GetObject("btn3X.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn3X.ImageIndex = CType(resources.GetObject("btn3X.ImageIndex"), Integer)
        Me.btn3X.ImeMode = CType(resources.GetObject("btn3X.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn3X.Location = CType(resources.GetObject("btn3X.Location"), System.Drawing.Point)
        Me.btn3X.Name = "btn3X"
        Me.btn3X.RightToLeft = CType(resources.GetObject("btn3X.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn3X.Size = CType(resources.GetObject("btn3X.Size"), System.Drawing.Size)
        Me.btn3X.TabIndex = CType(resources.GetObject("btn3X.TabIndex"), Integer)
        Me.btn3X.Text = resources.GetString("btn3X.Text")
        Me.btn3X.TextAlign = CType(resources.GetObject("btn3X.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btn3X, resources.GetString("btn3X.ToolTip"))
        Me.btn3X.Visible = CType(resources.GetObject("btn3X.Visible"), Boolean)
        '
        'btn2X
        '
        Me.btn2X.AccessibleDescription = resources.GetString("btn2X.AccessibleDescription")
        Me.btn2X.AccessibleName = resources.GetString("btn2X.AccessibleName")
        Me.btn2X.Anchor = CType(resources.GetObject("btn2X.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn2X.Appearance = CType(resources.GetObject("btn2X.Appearance"), System.Windows.Forms.Appearance)
        Me.btn2X.BackgroundImage = CType(resources.GetObject("btn2X.BackgroundImage"), System.Drawing.Image)
        Me.btn2X.CheckAlign = CType(resources.GetObject("btn2X.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btn2X.Dock = CType(resources.GetObject("btn2X.Dock"), System.Windows.Forms.DockStyle)
        Me.btn2X.Enabled = CType(resources.GetObject("btn2X.Enabled"), Boolean)
        Me.btn2X.FlatStyle = CType(resources.GetObject("btn2X.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn2X.Font = CType(resources.GetObject("btn2X.Font"), System.Drawing.Font)
        Me.btn2X.Image = CType(resources.GetObject("btn2X.Image"), System.Drawing.Image)
        Me.btn2X.ImageAlign = CType(resources.GetObject("btn2X.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn2X.ImageIndex = CType(resources.GetObject("btn2X.ImageIndex"), Integer)
        Me.btn2X.ImeMode = CType(resources.GetObject("btn2X.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn2X.Location = CType(resources.GetObject("btn2X.Location"), System.Drawing.Point)
        Me.btn2X.Name = "btn2X"
        Me.btn2X.RightToLeft = CType(resources.GetObject("btn2X.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn2X.Size = CType(resources.GetObject("btn2X.Size"), System.Drawing.Size)
        Me.btn2X.TabIndex = CType(resources.GetObject("btn2X.TabIndex"), Integer)
        Me.btn2X.Text = resources.GetString("btn2X.Text")
        Me.btn2X.TextAlign = CType(resources.GetObject("btn2X.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btn2X, resources.GetString("btn2X.ToolTip"))
        Me.btn2X.Visible = CType(resources.GetObject("btn2X.Visible"), Boolean)
        '
        'btn1X
        '
        Me.btn1X.AccessibleDescription = resources.GetString("btn1X.AccessibleDescription")
        Me.btn1X.AccessibleName = resources.GetString("btn1X.AccessibleName")
        Me.btn1X.Anchor = CType(resources.GetObject("btn1X.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn1X.Appearance = CType(resources.GetObject("btn1X.Appearance"), System.Windows.Forms.Appearance)
        Me.btn1X.BackgroundImage = CType(resources.GetObject("btn1X.BackgroundImage"), System.Drawing.Image)
        Me.btn1X.CheckAlign = CType(resources.GetObject("btn1X.CheckAlign"), System.Drawing.ContentAlignment)
        Me.btn1X.Checked = True
        Me.btn1X.Dock = CType(resources.GetObject("btn1X.Dock"), System.Windows.Forms.DockStyle)
        Me.btn1X.Enabled = CType(resources.GetObject("btn1X.Enabled"), Boolean)
        Me.btn1X.FlatStyle = CType(resources.GetObject("btn1X.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn1X.Font = CType(resources.GetObject("btn1X.Font"), System.Drawing.Font)
        Me.btn1X.Image = CType(resources.GetObject("btn1X.Image"), System.Drawing.Image)
        Me.btn1X.ImageAlign = CType(resources.GetObject("btn1X.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn1X.ImageIndex = CType(resources.GetObject("btn1X.ImageIndex"), Integer)
        Me.btn1X.ImeMode = CType(resources.GetObject("btn1X.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn1X.Location = CType(resources.GetObject("btn1X.Location"), System.Drawing.Point)
        Me.btn1X.Name = "btn1X"
        Me.btn1X.RightToLeft = CType(resources.GetObject("btn1X.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn1X.Size = CType(resources.GetObject("btn1X.Size"), System.Drawing.Size)
        Me.btn1X.TabIndex = CType(resources.GetObject("btn1X.TabIndex"), Integer)
        Me.btn1X.TabStop = True
        Me.btn1X.Text = resources.GetString("btn1X.Text")
        Me.btn1X.TextAlign = CType(resources.GetObject("btn1X.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.btn1X, resources.GetString("btn1X.ToolTip"))
        Me.btn1X.Visible = CType(resources.GetObject("btn1X.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'pgsBar
        '
        Me.pgsBar.AccessibleDescription = resources.GetString("pgsBar.AccessibleDescription")
        Me.pgsBar.AccessibleName = resources.GetString("pgsBar.AccessibleName")
        Me.pgsBar.Anchor = CType(resources.GetObject("pgsBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pgsBar.BackgroundImage = CType(resources.GetObject("pgsBar.BackgroundImage"), System.Drawing.Image)
        Me.pgsBar.Dock = CType(resources.GetObject("pgsBar.Dock"), System.Windows.Forms.DockStyle)
        Me.pgsBar.Enabled = CType(resources.GetObject("pgsBar.Enabled"), Boolean)
        Me.pgsBar.Font = CType(resources.GetObject("pgsBar.Font"), System.Drawing.Font)
        Me.pgsBar.ImeMode = CType(resources.GetObject("pgsBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pgsBar.Location = CType(resources.GetObject("pgsBar.Location"), System.Drawing.Point)
        Me.pgsBar.Name = "pgsBar"
        Me.pgsBar.RightToLeft = CType(resources.GetObject("pgsBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pgsBar.Size = CType(resources.GetObject("pgsBar.Size"), System.Drawing.Size)
        Me.pgsBar.TabIndex = CType(resources.GetObject("pgsBar.TabIndex"), Integer)
        Me.pgsBar.Text = resources.GetString("pgsBar.Text")
        Me.msgTip.SetToolTip(Me.pgsBar, resources.GetString("pgsBar.ToolTip"))
        Me.pgsBar.Visible = CType(resources.GetObject("pgsBar.Visible"), Boolean)
        '
        'lblStep
        '
        Me.lblStep.AccessibleDescription = resources.GetString("lblStep.AccessibleDescription")
        Me.lblStep.AccessibleName = resources.GetString("lblStep.AccessibleName")
        Me.lblStep.Anchor = CType(resources.GetObject("lblStep.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblStep.AutoSize = CType(resources.GetObject("lblStep.AutoSize"), Boolean)
        Me.lblStep.Dock = CType(resources.GetObject("lblStep.Dock"), System.Windows.Forms.DockStyle)
        Me.lblStep.Enabled = CType(resources.GetObject("lblStep.Enabled"), Boolean)
        Me.lblStep.Font = CType(resources.GetObject("lblStep.Font"), System.Drawing.Font)
        Me.lblStep.Image = CType(resources.GetObject("lblStep.Image"), System.Drawing.Image)
        Me.lblStep.ImageAlign = CType(resources.GetObject("lblStep.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblStep.ImageIndex = CType(resources.GetObject("lblStep.ImageIndex"), Integer)
        Me.lblStep.ImeMode = CType(resources.GetObject("lblStep.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblStep.Location = CType(resources.GetObject("lblStep.Location"), System.Drawing.Point)
        Me.lblStep.Name = "lblStep"
        Me.lblStep.RightToLeft = CType(resources.GetObject("lblStep.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblStep.Size = CType(resources.GetObject("lblStep.Size"), System.Drawing.Size)
        Me.lblStep.TabIndex = CType(resources.GetObject("lblStep.TabIndex"), Integer)
        Me.lblStep.Text = resources.GetString("lblStep.Text")
        Me.lblStep.TextAlign = CType(resources.GetObject("lblStep.TextAlign"), System.Drawing.ContentAlignment)
        Me.msgTip.SetToolTip(Me.lblStep, resources.GetString("lblStep.ToolTip"))
        Me.lblStep.Visible = CType(resources.GetObject("lblStep.Visible"), Boolean)
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuZoom, Me.mnuHelp})
        Me.mnuMain.RightToLeft = CType(resources.GetObject("mnuMain.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuFile
        '
        Me.mnuFile.Enabled = CType(resources.GetObject("mnuFile.Enabled"), Boolean)
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLImage, Me.mnuSImage, Me.MenuItem1, Me.mnuChannel, Me.MenuItem2, Me.mnuEMessage, Me.mnuDMessage})
        Me.mnuFile.Shortcut = CType(resources.GetObject("mnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFile.ShowShortcut = CType(resources.GetObject("mnuFile.ShowShortcut"), Boolean)
        Me.mnuFile.Text = resources.GetString("mnuFile.Text")
        Me.mnuFile.Visible = CType(resources.GetObject("mnuFile.Visible"), Boolean)
        '
        'mnuLImage
        '
        Me.mnuLImage.Enabled = CType(resources.GetObject("mnuLImage.Enabled"), Boolean)
        Me.mnuLImage.Index = 0
        Me.mnuLImage.Shortcut = CType(resources.GetObject("mnuLImage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLImage.ShowShortcut = CType(resources.GetObject("mnuLImage.ShowShortcut"), Boolean)
        Me.mnuLImage.Text = resources.GetString("mnuLImage.Text")
        Me.mnuLImage.Visible = CType(resources.GetObject("mnuLImage.Visible"), Boolean)
        '
        'mnuSImage
        '
        Me.mnuSImage.Enabled = CType(resources.GetObject("mnuSImage.Enabled"), Boolean)
        Me.mnuSImage.Index = 1
        Me.mnuSImage.Shortcut = CType(resources.GetObject("mnuSImage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuSImage.ShowShortcut = CType(resources.GetObject("mnuSImage.ShowShortcut"), Boolean)
        Me.mnuSImage.Text = resources.GetString("mnuSImage.Text")
        Me.mnuSImage.Visible = CType(resources.GetObject("mnuSImage.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'mnuChannel
        '
        Me.mnuChannel.Enabled = CType(resources.GetObject("mnuChannel.Enabled"), Boolean)
        Me.mnuChannel.Index = 3
        Me.mnuChannel.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRChan, Me.mnuGChan, Me.mnuBChan, Me.MenuItem3, Me.mnuAuto})
        Me.mnuChannel.Shortcut = CType(resources.GetObject("mnuChannel.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuChannel.ShowShortcut = CType(resources.GetObject("mnuChannel.ShowShortcut"), Boolean)
        Me.mnuChannel.Text = resources.GetString("mnuChannel.Text")
        Me.mnuChannel.Visible = CType(resources.GetObject("mnuChannel.Visible"), Boolean)
        '
        'mnuRChan
        '
        Me.mnuRChan.Checked = True
        Me.mnuRChan.Enabled = CType(resources.GetObject("mnuRChan.Enabled"), Boolean)
        Me.mnuRChan.Index = 0
        Me.mnuRChan.RadioCheck = True
        Me.mnuRChan.Shortcut = CType(resources.GetObject("mnuRChan.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRChan.ShowShortcut = CType(resources.GetObject("mnuRChan.ShowShortcut"), Boolean)
        Me.mnuRChan.Text = resources.GetString("mnuRChan.Text")
        Me.mnuRChan.Visible = CType(resources.GetObject("mnuRChan.Visible"), Boolean)
        '
        'mnuGChan
        '
        Me.mnuGChan.Enabled = CType(resources.GetObject("mnuGChan.Enabled"), Boolean)
        Me.mnuGChan.Index = 1
        Me.mnuGChan.RadioCheck = True
        Me.mnuGChan.Shortcut = CType(resources.GetObject("mnuGChan.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuGChan.ShowShortcut = CType(resources.GetObject("mnuGChan.ShowShortcut"), Boolean)
        Me.mnuGChan.Text = resources.GetString("mnuGChan.Text")
        Me.mnuGChan.Visible = CType(resources.GetObject("mnuGChan.Visible"), Boolean)
        '
        'mnuBChan
        '
        Me.mnuBChan.Enabled = CType(resources.GetObject("mnuBChan.Enabled"), Boolean)
        Me.mnuBChan.Index = 2
        Me.mnuBChan.RadioCheck = True
        Me.mnuBChan.Shortcut = CType(resources.GetObject("mnuBChan.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuBChan.ShowShortcut = CType(resources.GetObject("mnuBChan.ShowShortcut"), Boolean)
        Me.mnuBChan.Text = resources.GetString("mnuBChan.Text")
        Me.mnuBChan.Visible = CType(resources.GetObject("mnuBChan.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'mnuAuto
        '
        Me.mnuAuto.Enabled = CType(resources.GetObject("mnuAuto.Enabled"), Boolean)
        Me.mnuAuto.Index = 4
        Me.mnuAuto.Shortcut = CType(resources.GetObject("mnuAuto.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAuto.ShowShortcut = CType(resources.GetObject("mnuAuto.ShowShortcut"), Boolean)
        Me.mnuAuto.Text = resources.GetString("mnuAuto.Text")
        Me.mnuAuto.Visible = CType(resources.GetObject("mnuAuto.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'mnuEMessage
        '
        Me.mnuEMessage.Enabled = CType(resources.GetObject("mnuEMessage.Enabled"), Boolean)
        Me.mnuEMessage.Index = 5
        Me.mnuEMessage.Shortcut = CType(resources.GetObject("mnuEMessage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuEMessage.ShowShortcut = CType(resources.GetObject("mnuEMessage.ShowShortcut"), Boolean)
        Me.mnuEMessage.Text = resources.GetString("mnuEMessage.Text")
        Me.mnuEMessage.Visible = CType(resources.GetObject("mnuEMessage.Visible"), Boolean)
        '
        'mnuDMessage
        '
        Me.mnuDMessage.Enabled = CType(resources.GetObject("mnuDMessage.Enabled"), Boolean)
        Me.mnuDMessage.Index = 6
        Me.mnuDMessage.Shortcut = CType(resources.GetObject("mnuDMessage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuDMessage.ShowShortcut = CType(resources.GetObject("mnuDMessage.ShowShortcut"), Boolean)
        Me.mnuDMessage.Text = resources.GetString("mnuDMessage.Text")
        Me.mnuDMessage.Visible = CType(resources.GetObject("mnuDMessage.Visible"), Boolean)
        '
        'mnuZoom
        '
        Me.mnuZoom.Enabled = CType(resources.GetObject("mnuZoom.Enabled"), Boolean)
        Me.mnuZoom.Index = 1
        Me.mnuZoom.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu1X, Me.mnu2X, Me.mnu3X, Me.mnu4X})
        Me.mnuZoom.Shortcut = CType(resources.GetObject("mnuZoom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuZoom.ShowShortcut = CType(resources.GetObject("mnuZoom.ShowShortcut"), Boolean)
        Me.mnuZoom.Text = resources.GetString("mnuZoom.Text")
        Me.mnuZoom.Visible = CType(resources.GetObject("mnuZoom.Visible"), Boolean)
        '
        'mnu1X
        '
        Me.mnu1X.Checked = True
        Me.mnu1X.Enabled = CType(resources.GetObject("mnu1X.Enabled"), Boolean)
        Me.mnu1X.Index = 0
        Me.mnu1X.RadioCheck = True
        Me.mnu1X.Shortcut = CType(resources.GetObject("mnu1X.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnu1X.ShowShortcut = CType(resources.GetObject("mnu1X.ShowShortcut"), Boolean)
        Me.mnu1X.Text = resources.GetString("mnu1X.Text")
        Me.mnu1X.Visible = CType(resources.GetObject("mnu1X.Visible"), Boolean)
        '
        'mnu2X
        '
        Me.mnu2X.Enabled = CType(resources.GetObject("mnu2X.Enabled"), Boolean)
        Me.mnu2X.Index = 1
        Me.mnu2X.RadioCheck = True
        Me.mnu2X.Shortcut = CType(resources.GetObject("mnu2X.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnu2X.ShowShortcut = CType(resources.GetObject("mnu2X.ShowShortcut"), Boolean)
        Me.mnu2X.Text = resources.GetString("mnu2X.Text")
        Me.mnu2X.Visible = CType(resources.GetObject("mnu2X.Visible"), Boolean)
        '
        'mnu3X
        '
        Me.mnu3X.Enabled = CType(resources.GetObject("mnu3X.Enabled"), Boolean)
        Me.mnu3X.Index = 2
        Me.mnu3X.RadioCheck = True
        Me.mnu3X.Shortcut = CType(resources.GetObject("mnu3X.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnu3X.ShowShortcut = CType(resources.GetObject("mnu3X.ShowShortcut"), Boolean)
        Me.mnu3X.Text = resources.GetString("mnu3X.Text")
        Me.mnu3X.Visible = CType(resources.GetObject("mnu3X.Visible"), Boolean)
        '
        'mnu4X
        '
        Me.mnu4X.Enabled = CType(resources.GetObject("mnu4X.Enabled"), Boolean)
        Me.mnu4X.Index = 3
        Me.mnu4X.RadioCheck = True
        Me.mnu4X.Shortcut = CType(resources.GetObject("mnu4X.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnu4X.ShowShortcut = CType(resources.GetObject("mnu4X.ShowShortcut"), Boolean)
        Me.mnu4X.Text = resources.GetString("mnu4X.Text")
        Me.mnu4X.Visible = CType(resources.GetObject("mnu4X.Visible"), Boolean)
        '
        'mnuHelp
        '
        Me.mnuHelp.Enabled = CType(resources.GetObject("mnuHelp.Enabled"), Boolean)
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPHelp, Me.mnuAUs})
        Me.mnuHelp.Shortcut = CType(resources.GetObject("mnuHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuHelp.ShowShortcut = CType(resources.GetObject("mnuHelp.ShowShortcut"), Boolean)
        Me.mnuHelp.Text = resources.GetString("mnuHelp.Text")
        Me.mnuHelp.Visible = CType(resources.GetObject("mnuHelp.Visible"), Boolean)
        '
        'mnuPHelp
        '
        Me.mnuPHelp.Enabled = CType(resources.GetObject("mnuPHelp.Enabled"), Boolean)
        Me.mnuPHelp.Index = 0
        Me.mnuPHelp.Shortcut = CType(resources.GetObject("mnuPHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuPHelp.ShowShortcut = CType(resources.GetObject("mnuPHelp.ShowShortcut"), Boolean)
        Me.mnuPHelp.Text = resources.GetString("mnuPHelp.Text")
        Me.mnuPHelp.Visible = CType(resources.GetObject("mnuPHelp.Visible"), Boolean)
        '
        'mnuAUs
        '
        Me.mnuAUs.Enabled = CType(resources.GetObject("mnuAUs.Enabled"), Boolean)
        Me.mnuAUs.Index = 1
        Me.mnuAUs.Shortcut = CType(resources.GetObject("mnuAUs.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAUs.ShowShortcut = CType(resources.GetObject("mnuAUs.ShowShortcut"), Boolean)
        Me.mnuAUs.Text = resources.GetString("mnuAUs.Text")
        Me.mnuAUs.Visible = CType(resources.GetObject("mnuAUs.Visible"), Boolean)
        '
        'frmMain
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.pgsBar)
        Me.Controls.Add(Me.lblStep)
        Me.Controls.Add(Me.lblLR)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grpZoom)
        Me.Controls.Add(Me.btnAuto)
        Me.Controls.Add(Me.grpChannel)
        Me.Controls.Add(Me.chbSecureWord)
        Me.Controls.Add(Me.chbSecure)
        Me.Controls.Add(Me.btnDecrypt)
        Me.Controls.Add(Me.btnEncrypt)
        Me.Controls.Add(Me.lblRem)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.txtImageName)
        Me.Controls.Add(Me.txtKeyWord)
        Me.Controls.Add(Me.btnSaveAs)
        Me.Controls.Add(Me.btnLoadImage)
        Me.Controls.Add(Me.lblKeyWord)
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.mnuMain
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.msgTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.grpChannel.ResumeLayout(False)
        Me.grpZoom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class

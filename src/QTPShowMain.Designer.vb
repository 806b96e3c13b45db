Partial Class QTPShowMain
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents txtCurrSet As System.Windows.Forms.TextBox
    Friend WithEvents HScrlBarExecPnt As System.Windows.Forms.HScrollBar
    Friend WithEvents BtnSetComm As System.Windows.Forms.Button
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents GroupBoxComm As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxShow As System.Windows.Forms.GroupBox
    Friend WithEvents BtnStop As System.Windows.Forms.Button
    Friend WithEvents LblExecPrg As System.Windows.Forms.Label
    Friend WithEvents TmrExecShow As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MnuInfo As System.Windows.Forms.MenuItem

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(QTPShowMain))
        Me.mnuMain = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.MnuExit = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.MnuInfo = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.BtnSetComm = New System.Windows.Forms.Button()
        Me.txtCurrSet = New System.Windows.Forms.TextBox()
        Me.TmrExecShow = New System.Windows.Forms.Timer(Me.components)
        Me.HScrlBarExecPnt = New System.Windows.Forms.HScrollBar()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.GroupBoxComm = New System.Windows.Forms.GroupBox()
        Me.GroupBoxShow = New System.Windows.Forms.GroupBox()
        Me.LblExecPrg = New System.Windows.Forms.Label()
        Me.BtnStop = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBoxComm.SuspendLayout()
        Me.GroupBoxShow.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        Me.mnuMain.RightToLeft = CType(resources.GetObject("mnuMain.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuFile
        '
        Me.mnuFile.Enabled = CType(resources.GetObject("mnuFile.Enabled"), Boolean)
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuExit})
        Me.mnuFile.Shortcut = CType(resources.GetObject("mnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFile.ShowShortcut = CType(resources.GetObject("mnuFile.ShowShortcut"), Boolean)
        Me.mnuFile.Text = resources.GetString("mnuFile.Text")
        Me.mnuFile.Visible = CType(resources.GetObject("mnuFile.Visible"), Boolean)
        '
        'MnuExit
        '
        Me.MnuExit.Enabled = CType(resources.GetObject("MnuExit.Enabled"), Boolean)
        Me.MnuExit.Index = 0
        Me.MnuExit.Shortcut = CType(resources.GetObject("MnuExit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MnuExit.ShowShortcut = CType(resources.GetObject("MnuExit.ShowShortcut"), Boolean)
        Me.MnuExit.Text = resources.GetString("MnuExit.Text")
        Me.MnuExit.Visible = CType(resources.GetObject("MnuExit.Visible"), Boolean)
        '
        'mnuHelp
        '
        Me.mnuHelp.Enabled = CType(resources.GetObject("mnuHelp.Enabled"), Boolean)
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuInfo, Me.mnuAbout})
        Me.mnuHelp.Shortcut = CType(resources.GetObject("mnuHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuHelp.ShowShortcut = CType(resources.GetObject("mnuHelp.ShowShortcut"), Boolean)
        Me.mnuHelp.Text = resources.GetString("mnuHelp.Text")
        Me.mnuHelp.Visible = CType(resources.GetObject("mnuHelp.Visible"), Boolean)
        '
        'MnuInfo
        '
        Me.MnuInfo.Enabled = CType(resources.GetObject("MnuInfo.Enabled"), Boolean)
        Me.MnuInfo.Index = 0
        Me.MnuInfo.Shortcut = CType(resources.GetObject("MnuInfo.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MnuInfo.ShowShortcut = CType(resources.GetObject("MnuInfo.ShowShortcut"), Boolean)
        Me.MnuInfo.Text = resources.GetString("MnuInfo.Text")
        Me.MnuInfo.Visible = CType(resources.GetObject("MnuInfo.Visible"), Boolean)
        '
        'mnuAbout
        '
        Me.mnuAbout.Enabled = CType(resources.GetObject("mnuAbout.Enabled"), Boolean)
        Me.mnuAbout.Index = 1
        Me.mnuAbout.Shortcut = CType(resources.GetObject("mnuAbout.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAbout.ShowShortcut = CType(resources.GetObject("mnuAbout.ShowShortcut"), Boolean)
        Me.mnuAbout.Text = resources.GetString("mnuAbout.Text")
        Me.mnuAbout.Visible = CType(resources.GetObject("mnuAbout.Visible"), Boolean)
        '
        'BtnSetComm
        '
        Me.BtnSetComm.AccessibleDescription = resources.GetString("BtnSetComm.AccessibleDescription")
        Me.BtnSetComm.AccessibleName = resources.GetString("BtnSetComm.AccessibleName")
        Me.BtnSetComm.Anchor = CType(resources.GetObject("BtnSetComm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BtnSetComm.BackgroundImage = CType(resources.GetObject("BtnSetComm.BackgroundImage"), System.Drawing.Image)
        Me.BtnSetComm.Dock = CType(resources.GetObject("BtnSetComm.Dock"), System.Windows.Forms.DockStyle)
        Me.BtnSetComm.Enabled = CType(resources.GetObject("BtnSetComm.Enabled"), Boolean)
        Me.BtnSetComm.FlatStyle = CType(resources.GetObject("BtnSetComm.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BtnSetComm.Font = CType(resources.GetObject("BtnSetComm.Font"), System.Drawing.Font)
        Me.BtnSetComm.Image = CType(resources.GetObject("BtnSetComm.Image"), System.Drawing.Image)
        Me.BtnSetComm.ImageAlign = CType(resources.GetObject("BtnSetComm.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BtnSetComm.ImageIndex = CType(resources.GetObject("BtnSetComm.ImageIndex"), Integer)
        Me.BtnSetComm.ImeMode = CType(resources.GetObject("BtnSetComm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BtnSetComm.Location = CType(resources.GetObject("BtnSetComm.Location"), System.Drawing.Point)
        Me.BtnSetComm.Name = "BtnSetComm"
        Me.BtnSetComm.RightToLeft = CType(resources.GetObject("BtnSetComm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BtnSetComm.Size = CType(resources.GetObject("BtnSetComm.Size"), System.Drawing.Size)
        Me.BtnSetComm.TabIndex = CType(resources.GetObject("BtnSetComm.TabIndex"), Integer)
        Me.BtnSetComm.Text = resources.GetString("BtnSetComm.Text")
        Me.BtnSetComm.TextAlign = CType(resources.GetObject("BtnSetComm.TextAlign"), System.Drawing.ContentAlignment)
        Me.BtnSetComm.Visible = CType(resources.GetObject("BtnSetComm.Visible"), Boolean)
        '
        'txtCurrSet
        '
        Me.txtCurrSet.AccessibleDescription = resources.GetString("txtCurrSet.AccessibleDescription")
        Me.txtCurrSet.AccessibleName = resources.GetString("txtCurrSet.AccessibleName")
        Me.txtCurrSet.Anchor = CType(resources.GetObject("txtCurrSet.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCurrSet.AutoSize = CType(resources.GetObject("txtCurrSet.AutoSize"), Boolean)
        Me.txtCurrSet.BackgroundImage = CType(resources.GetObject("txtCurrSet.BackgroundImage"), System.Drawing.Image)
        Me.txtCurrSet.Cursor = System.Windows.Forms.Cursors.No
        Me.txtCurrSet.Dock = CType(resources.GetObject("txtCurrSet.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCurrSet.Enabled = CType(resources.GetObject("txtCurrSet.Enabled"), Boolean)
        Me.txtCurrSet.Font = CType(resources.GetObject("txtCurrSet.Font"), System.Drawing.Font)
        Me.txtCurrSet.ImeMode = CType(resources.GetObject("txtCurrSet.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCurrSet.Location = CType(resources.GetObject("txtCurrSet.Location"), System.Drawing.Point)
        Me.txtCurrSet.MaxLength = CType(resources.GetObject("txtCurrSet.MaxLength"), Integer)
        Me.txtCurrSet.Multiline = CType(resources.GetObject("txtCurrSet.Multiline"), Boolean)
        Me.txtCurrSet.Name = "txtCurrSet"
        Me.txtCurrSet.PasswordChar = CType(resources.GetObject("txtCurrSet.PasswordChar"), Char)
        Me.txtCurrSet.RightToLeft = CType(resources.GetObject("txtCurrSet.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCurrSet.ScrollBars = CType(resources.GetObject("txtCurrSet.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCurrSet.Size = CType(resources.GetObject("txtCurrSet.Size"), System.Drawing.Size)
        Me.txtCurrSet.TabIndex = CType(resources.GetObject("txtCurrSet.TabIndex"), Integer)
        Me.txtCurrSet.TabStop = False
        Me.txtCurrSet.Text = resources.GetString("txtCurrSet.Text")
        Me.txtCurrSet.TextAlign = CType(resources.GetObject("txtCurrSet.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtCurrSet.Visible = CType(resources.GetObject("txtCurrSet.Visible"), Boolean)
        Me.txtCurrSet.WordWrap = CType(resources.GetObject("txtCurrSet.WordWrap"), Boolean)
        '
        'HScrlBarExecPnt
        '
        Me.HScrlBarExecPnt.AccessibleDescription = resources.GetString("HScrlBarExecPnt.AccessibleDescription")
        Me.HScrlBarExecPnt.AccessibleName = resources.GetString("HScrlBarExecPnt.AccessibleName")
        Me.HScrlBarExecPnt.Anchor = CType(resources.GetObject("HScrlBarExecPnt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.HScrlBarExecPnt.BackgroundImage = CType(resources.GetObject("HScrlBarExecPnt.BackgroundImage"), System.Drawing.Image)
        Me.HScrlBarExecPnt.Dock = CType(resources.GetObject("HScrlBarExecPnt.Dock"), System.Windows.Forms.DockStyle)
        Me.HScrlBarExecPnt.Enabled = CType(resources.GetObject("HScrlBarExecPnt.Enabled"), Boolean)
        Me.HScrlBarExecPnt.Font = CType(resources.GetObject("HScrlBarExecPnt.Font"), System.Drawing.Font)
        Me.HScrlBarExecPnt.ImeMode = CType(resources.GetObject("HScrlBarExecPnt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.HScrlBarExecPnt.LargeChange = 1
        Me.HScrlBarExecPnt.Location = CType(resources.GetObject("HScrlBarExecPnt.Location"), System.Drawing.Point)
        Me.HScrlBarExecPnt.Maximum = 9
        Me.HScrlBarExecPnt.Minimum = 1
        Me.HScrlBarExecPnt.Name = "HScrlBarExecPnt"
        Me.HScrlBarExecPnt.RightToLeft = CType(resources.GetObject("HScrlBarExecPnt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HScrlBarExecPnt.Size = CType(resources.GetObject("HScrlBarExecPnt.Size"), System.Drawing.Size)
        Me.HScrlBarExecPnt.TabIndex = CType(resources.GetObject("HScrlBarExecPnt.TabIndex"), Integer)
        Me.HScrlBarExecPnt.Value = 1
        Me.HScrlBarExecPnt.Visible = CType(resources.GetObject("HScrlBarExecPnt.Visible"), Boolean)
        '
        'BtnStart
        '
        Me.BtnStart.AccessibleDescription = resources.GetString("BtnStart.AccessibleDescription")
        Me.BtnStart.AccessibleName = resources.GetString("BtnStart.AccessibleName")
        Me.BtnStart.Anchor = CType(resources.GetObject("BtnStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BtnStart.BackgroundImage = CType(resources.GetObject("BtnStart.BackgroundImage"), System.Drawing.Image)
        Me.BtnStart.Dock = CType(resources.GetObject("BtnStart.Dock"), System.Windows.Forms.DockStyle)
        Me.BtnStart.Enabled = CType(resources.GetObject("BtnStart.Enabled"), Boolean)
        Me.BtnStart.FlatStyle = CType(resources.GetObject("BtnStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BtnStart.Font = CType(resources.GetObject("BtnStart.Font"), System.Drawing.Font)
        Me.BtnStart.Image = CType(resources.GetObject("BtnStart.Image"), System.Drawing.Image)
        Me.BtnStart.ImageAlign = CType(resources.GetObject("BtnStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BtnStart.ImageIndex = CType(resources.GetObject("BtnStart.ImageIndex"), Integer)
        Me.BtnStart.ImeMode = CType(resources.GetObject("BtnStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BtnStart.Location = CType(resources.GetObject("BtnStart.Location"), System.Drawing.Point)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.RightToLeft = CType(resources.GetObject("BtnStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BtnStart.Size = CType(resources.GetObject("BtnStart.Size"), System.Drawing.Size)
        Me.BtnStart.TabIndex = CType(resources.GetObject("BtnStart.TabIndex"), Integer)
        Me.BtnStart.Text = resources.GetString("BtnStart.Text")
        Me.BtnStart.TextAlign = CType(resources.GetObject("BtnStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.BtnStart.Visible = CType(resources.GetObject("BtnStart.Visible"), Boolean)
        '
        'GroupBoxComm
        '
        Me.GroupBoxComm.AccessibleDescription = resources.GetString("GroupBoxComm.AccessibleDescription")
        Me.GroupBoxComm.AccessibleName = resources.GetString("GroupBoxComm.AccessibleName")
        Me.GroupBoxComm.Anchor = CType(resources.GetObject("GroupBoxComm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxComm.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxComm.BackgroundImage = CType(resources.GetObject("GroupBoxComm.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxComm.Controls.Add(Me.BtnSetComm)
        Me.GroupBoxComm.Controls.Add(Me.txtCurrSet)
        Me.GroupBoxComm.Dock = CType(resources.GetObject("GroupBoxComm.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxComm.Enabled = CType(resources.GetObject("GroupBoxComm.Enabled"), Boolean)
        Me.GroupBoxComm.Font = CType(resources.GetObject("GroupBoxComm.Font"), System.Drawing.Font)
        Me.GroupBoxComm.ImeMode = CType(resources.GetObject("GroupBoxComm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxComm.Location = CType(resources.GetObject("GroupBoxComm.Location"), System.Drawing.Point)
        Me.GroupBoxComm.Name = "GroupBoxComm"
        Me.GroupBoxComm.RightToLeft = CType(resources.GetObject("GroupBoxComm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxComm.Size = CType(resources.GetObject("GroupBoxComm.Size"), System.Drawing.Size)
        Me.GroupBoxComm.TabIndex = CType(resources.GetObject("GroupBoxComm.TabIndex"), Integer)
        Me.GroupBoxComm.TabStop = False
        Me.GroupBoxComm.Text = resources.GetString("GroupBoxComm.Text")
        Me.GroupBoxComm.Visible = CType(resources.GetObject("GroupBoxComm.Visible"), Boolean)
        '
        'GroupBoxShow
        '
        Me.GroupBoxShow.AccessibleDescription = resources.GetString("GroupBoxShow.AccessibleDescription")
        Me.GroupBoxShow.AccessibleName = resources.GetString("GroupBoxShow.AccessibleName")
        Me.GroupBoxShow.Anchor = CType(resources.GetObject("GroupBoxShow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxShow.BackgroundImage = CType(resources.GetObject("GroupBoxShow.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxShow.Controls.Add(Me.LblExecPrg)
        Me.GroupBoxShow.Controls.Add(Me.BtnStop)
        Me.GroupBoxShow.Controls.Add(Me.BtnStart)
        Me.GroupBoxShow.Controls.Add(Me.HScrlBarExecPnt)
        Me.GroupBoxShow.Dock = CType(resources.GetObject("GroupBoxShow.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxShow.Enabled = CType(resources.GetObject("GroupBoxShow.Enabled"), Boolean)
        Me.GroupBoxShow.Font = CType(resources.GetObject("GroupBoxShow.Font"), System.Drawing.Font)
        Me.GroupBoxShow.ImeMode = CType(resources.GetObject("GroupBoxShow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxShow.Location = CType(resources.GetObject("GroupBoxShow.Location"), System.Drawing.Point)
        Me.GroupBoxShow.Name = "GroupBoxShow"
        Me.GroupBoxShow.RightToLeft = CType(resources.GetObject("GroupBoxShow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxShow.Size = CType(resources.GetObject("GroupBoxShow.Size"), System.Drawing.Size)
        Me.GroupBoxShow.TabIndex = CType(resources.GetObject("GroupBoxShow.TabIndex"), Integer)
        Me.GroupBoxShow.TabStop = False
        Me.GroupBoxShow.Text = resources.GetString("GroupBoxShow.Text")
        Me.GroupBoxShow.Visible = CType(resources.GetObject("GroupBoxShow.Visible"), Boolean)
        '
        'LblExecPrg
        '
        Me.LblExecPrg.AccessibleDescription = resources.GetString("LblExecPrg.AccessibleDescription")
        Me.LblExecPrg.AccessibleName = resources.GetString("LblExecPrg.AccessibleName")
        Me.LblExecPrg.Anchor = CType(resources.GetObject("LblExecPrg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LblExecPrg.AutoSize = CType(resources.GetObject("LblExecPrg.AutoSize"), Boolean)
        Me.LblExecPrg.Dock = CType(resources.GetObject("LblExecPrg.Dock"), System.Windows.Forms.DockStyle)
        Me.LblExecPrg.Enabled = CType(resources.GetObject("LblExecPrg.Enabled"), Boolean)
        Me.LblExecPrg.Font = CType(resources.GetObject("LblExecPrg.Font"), System.Drawing.Font)
        Me.LblExecPrg.Image = CType(resources.GetObject("LblExecPrg.Image"), System.Drawing.Image)
        Me.LblExecPrg.ImageAlign = CType(resources.GetObject("LblExecPrg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LblExecPrg.ImageIndex = CType(resources.GetObject("LblExecPrg.ImageIndex"), Integer)
        Me.LblExecPrg.ImeMode = CType(resources.GetObject("LblExecPrg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LblExecPrg.Location = CType(resources.GetObject("LblExecPrg.Location"), System.Drawing.Point)
        Me.LblExecPrg.Name = "LblExecPrg"
        Me.LblExecPrg.RightToLeft = CType(resources.GetObject("LblExecPrg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LblExecPrg.Size = CType(resources.GetObject("LblExecPrg.Size"), System.Drawing.Size)
        Me.LblExecPrg.TabIndex = CType(resources.GetObject("LblExecPrg.TabIndex"), Integer)
        Me.LblExecPrg.Text = resources.GetString("LblExecPrg.Text")
        Me.LblExecPrg.TextAlign = CType(resources.GetObject("LblExecPrg.TextAlign"), System.Drawing.ContentAlignment)
        Me.LblExecPrg.Visible = CType(resources.GetObject("LblExecPrg.Visible"), Boolean)
        '
        'BtnStop
        '
        Me.BtnStop.AccessibleDescription = resources.GetString("BtnStop.AccessibleDescription")
        Me.BtnStop.AccessibleName = resources.GetString("BtnStop.AccessibleName")
        Me.BtnStop.Anchor = CType(resources.GetObject("BtnStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BtnStop.BackgroundImage = CType(resources.GetObject("BtnStop.BackgroundImage"), System.Drawing.Image)
        Me.BtnStop.Dock = CType(resources.GetObject("BtnStop.Dock"), System.Windows.Forms.DockStyle)
        Me.BtnStop.Enabled = CType(resources.GetObject("BtnStop.Enabled"), Boolean)
        Me.BtnStop.FlatStyle = CType(resources.GetObject("BtnStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BtnStop.Font = CType(resources.GetObject("BtnStop.Font"), System.Drawing.Font)
        Me.BtnStop.Image = CType(resources.GetObject("BtnStop.Image"), System.Drawing.Image)
        Me.BtnStop.ImageAlign = CType(resources.GetObject("BtnStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BtnStop.ImageIndex = CType(resources.GetObject("BtnStop.ImageIndex"), Integer)
        Me.BtnStop.ImeMode = CType(resources.GetObject("BtnStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BtnStop.Location = CType(resources.GetObject("BtnStop.Location"), System.Drawing.Point)
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.RightToLeft = CType(resources.GetObject("BtnStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BtnStop.Size = CType(resources.GetObject("BtnStop.Size"), System.Drawing.Size)
        Me.BtnStop.TabIndex = CType(resources.GetObject("BtnStop.TabIndex"), Integer)
        Me.BtnStop.Text = resources.GetString("BtnStop.Text")
        Me.BtnStop.TextAlign = CType(resources.GetObject("BtnStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.BtnStop.Visible = CType(resources.GetObject("BtnStop.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'QTPShowMain
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBoxShow)
        Me.Controls.Add(Me.GroupBoxComm)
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
        Me.Name = "QTPShowMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBoxComm.ResumeLayout(False)
        Me.GroupBoxShow.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class QTPCommSet

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents CBoxBaud As System.Windows.Forms.ComboBox
    Friend WithEvents LblStopBit As System.Windows.Forms.Label
    Friend WithEvents CBoxStopBit As System.Windows.Forms.ComboBox
    Friend WithEvents CmdSetOK As System.Windows.Forms.Button
    Friend WithEvents CmdSetEsc As System.Windows.Forms.Button
    Friend WithEvents ListPortAvail As System.Windows.Forms.ListBox
    Friend WithEvents LblBaud As System.Windows.Forms.Label
    Friend WithEvents LblCom As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(QTPCommSet))
        Me.CmdSetOK = New System.Windows.Forms.Button
        Me.CmdSetEsc = New System.Windows.Forms.Button
        Me.CBoxBaud = New System.Windows.Forms.ComboBox
        Me.LblBaud = New System.Windows.Forms.Label
        Me.LblStopBit = New System.Windows.Forms.Label
        Me.CBoxStopBit = New System.Windows.Forms.ComboBox
        Me.ListPortAvail = New System.Windows.Forms.ListBox
        Me.LblCom = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CmdSetOK
        '
        Me.CmdSetOK.AccessibleDescription = resources.GetString("CmdSetOK.AccessibleDescription")
        Me.CmdSetOK.AccessibleName = resources.GetString("CmdSetOK.AccessibleName")
        Me.CmdSetOK.Anchor = CType(resources.GetObject("CmdSetOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CmdSetOK.BackgroundImage = CType(resources.GetObject("CmdSetOK.BackgroundImage"), System.Drawing.Image)
        Me.CmdSetOK.Dock = CType(resources.GetObject("CmdSetOK.Dock"), System.Windows.Forms.DockStyle)
        Me.CmdSetOK.Enabled = CType(resources.GetObject("CmdSetOK.Enabled"), Boolean)
        Me.CmdSetOK.FlatStyle = CType(resources.GetObject("CmdSetOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CmdSetOK.Font = CType(resources.GetObject("CmdSetOK.Font"), System.Drawing.Font)
        Me.CmdSetOK.Image = CType(resources.GetObject("CmdSetOK.Image"), System.Drawing.Image)
        Me.CmdSetOK.ImageAlign = CType(resources.GetObject("CmdSetOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CmdSetOK.ImageIndex = CType(resources.GetObject("CmdSetOK.ImageIndex"), Integer)
        Me.CmdSetOK.ImeMode = CType(resources.GetObject("CmdSetOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CmdSetOK.Location = CType(resources.GetObject("CmdSetOK.Location"), System.Drawing.Point)
        Me.CmdSetOK.Name = "CmdSetOK"
        Me.CmdSetOK.RightToLeft = CType(resources.GetObject("CmdSetOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CmdSetOK.Size = CType(resources.GetObject("CmdSetOK.Size"), System.Drawing.Size)
        Me.CmdSetOK.TabIndex = CType(resources.GetObject("CmdSetOK.TabIndex"), Integer)
        Me.CmdSetOK.Text = resources.GetString("CmdSetOK.Text")
        Me.CmdSetOK.TextAlign = CType(resources.GetObject("CmdSetOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.CmdSetOK.Visible = CType(resources.GetObject("CmdSetOK.Visible"), Boolean)
        '
        'CmdSetEsc
        '
        Me.CmdSetEsc.AccessibleDescription = resources.GetString("CmdSetEsc.AccessibleDescription")
        Me.CmdSetEsc.AccessibleName = resources.GetString("CmdSetEsc.AccessibleName")
        Me.CmdSetEsc.Anchor = CType(resources.GetObject("CmdSetEsc.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CmdSetEsc.BackgroundImage = CType(resources.GetObject("CmdSetEsc.BackgroundImage"), System.Drawing.Image)
        Me.CmdSetEsc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdSetEsc.Dock = CType(resources.GetObject("CmdSetEsc.Dock"), System.Windows.Forms.DockStyle)
        Me.CmdSetEsc.Enabled = CType(resources.GetObject("CmdSetEsc.Enabled"), Boolean)
        Me.CmdSetEsc.FlatStyle = CType(resources.GetObject("CmdSetEsc.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CmdSetEsc.Font = CType(resources.GetObject("CmdSetEsc.Font"), System.Drawing.Font)
        Me.CmdSetEsc.Image = CType(resources.GetObject("CmdSetEsc.Image"), System.Drawing.Image)
        Me.CmdSetEsc.ImageAlign = CType(resources.GetObject("CmdSetEsc.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CmdSetEsc.ImageIndex = CType(resources.GetObject("CmdSetEsc.ImageIndex"), Integer)
        Me.CmdSetEsc.ImeMode = CType(resources.GetObject("CmdSetEsc.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CmdSetEsc.Location = CType(resources.GetObject("CmdSetEsc.Location"), System.Drawing.Point)
        Me.CmdSetEsc.Name = "CmdSetEsc"
        Me.CmdSetEsc.RightToLeft = CType(resources.GetObject("CmdSetEsc.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CmdSetEsc.Size = CType(resources.GetObject("CmdSetEsc.Size"), System.Drawing.Size)
        Me.CmdSetEsc.TabIndex = CType(resources.GetObject("CmdSetEsc.TabIndex"), Integer)
        Me.CmdSetEsc.Text = resources.GetString("CmdSetEsc.Text")
        Me.CmdSetEsc.TextAlign = CType(resources.GetObject("CmdSetEsc.TextAlign"), System.Drawing.ContentAlignment)
        Me.CmdSetEsc.Visible = CType(resources.GetObject("CmdSetEsc.Visible"), Boolean)
        '
        'CBoxBaud
        '
        Me.CBoxBaud.AccessibleDescription = resources.GetString("CBoxBaud.AccessibleDescription")
        Me.CBoxBaud.AccessibleName = resources.GetString("CBoxBaud.AccessibleName")
        Me.CBoxBaud.Anchor = CType(resources.GetObject("CBoxBaud.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CBoxBaud.BackgroundImage = CType(resources.GetObject("CBoxBaud.BackgroundImage"), System.Drawing.Image)
        Me.CBoxBaud.Dock = CType(resources.GetObject("CBoxBaud.Dock"), System.Windows.Forms.DockStyle)
        Me.CBoxBaud.Enabled = CType(resources.GetObject("CBoxBaud.Enabled"), Boolean)
        Me.CBoxBaud.Font = CType(resources.GetObject("CBoxBaud.Font"), System.Drawing.Font)
        Me.CBoxBaud.ImeMode = CType(resources.GetObject("CBoxBaud.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CBoxBaud.IntegralHeight = CType(resources.GetObject("CBoxBaud.IntegralHeight"), Boolean)
        Me.CBoxBaud.ItemHeight = CType(resources.GetObject("CBoxBaud.ItemHeight"), Integer)
        Me.CBoxBaud.Items.AddRange(New Object() {resources.GetString("CBoxBaud.Items"), resources.GetString("CBoxBaud.Items1"), resources.GetString("CBoxBaud.Items2"), resources.GetString("CBoxBaud.Items3"), resources.GetString("CBoxBaud.Items4"), resources.GetString("CBoxBaud.Items5"), resources.GetString("CBoxBaud.Items6")})
        Me.CBoxBaud.Location = CType(resources.GetObject("CBoxBaud.Location"), System.Drawing.Point)
        Me.CBoxBaud.MaxDropDownItems = CType(resources.GetObject("CBoxBaud.MaxDropDownItems"), Integer)
        Me.CBoxBaud.MaxLength = CType(resources.GetObject("CBoxBaud.MaxLength"), Integer)
        Me.CBoxBaud.Name = "CBoxBaud"
        Me.CBoxBaud.RightToLeft = CType(resources.GetObject("CBoxBaud.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CBoxBaud.Size = CType(resources.GetObject("CBoxBaud.Size"), System.Drawing.Size)
        Me.CBoxBaud.TabIndex = CType(resources.GetObject("CBoxBaud.TabIndex"), Integer)
        Me.CBoxBaud.Text = resources.GetString("CBoxBaud.Text")
        Me.CBoxBaud.Visible = CType(resources.GetObject("CBoxBaud.Visible"), Boolean)
        '
        'LblBaud
        '
        Me.LblBaud.AccessibleDescription = resources.GetString("LblBaud.AccessibleDescription")
        Me.LblBaud.AccessibleName = resources.GetString("LblBaud.AccessibleName")
        Me.LblBaud.Anchor = CType(resources.GetObject("LblBaud.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LblBaud.AutoSize = CType(resources.GetObject("LblBaud.AutoSize"), Boolean)
        Me.LblBaud.Dock = CType(resources.GetObject("LblBaud.Dock"), System.Windows.Forms.DockStyle)
        Me.LblBaud.Enabled = CType(resources.GetObject("LblBaud.Enabled"), Boolean)
        Me.LblBaud.Font = CType(resources.GetObject("LblBaud.Font"), System.Drawing.Font)
        Me.LblBaud.Image = CType(resources.GetObject("LblBaud.Image"), System.Drawing.Image)
        Me.LblBaud.ImageAlign = CType(resources.GetObject("LblBaud.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LblBaud.ImageIndex = CType(resources.GetObject("LblBaud.ImageIndex"), Integer)
        Me.LblBaud.ImeMode = CType(resources.GetObject("LblBaud.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LblBaud.Location = CType(resources.GetObject("LblBaud.Location"), System.Drawing.Point)
        Me.LblBaud.Name = "LblBaud"
        Me.LblBaud.RightToLeft = CType(resources.GetObject("LblBaud.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LblBaud.Size = CType(resources.GetObject("LblBaud.Size"), System.Drawing.Size)
        Me.LblBaud.TabIndex = CType(resources.GetObject("LblBaud.TabIndex"), Integer)
        Me.LblBaud.Text = resources.GetString("LblBaud.Text")
        Me.LblBaud.TextAlign = CType(resources.GetObject("LblBaud.TextAlign"), System.Drawing.ContentAlignment)
        Me.LblBaud.Visible = CType(resources.GetObject("LblBaud.Visible"), Boolean)
        '
        'LblStopBit
        '
        Me.LblStopBit.AccessibleDescription = resources.GetString("LblStopBit.AccessibleDescription")
        Me.LblStopBit.AccessibleName = resources.GetString("LblStopBit.AccessibleName")
        Me.LblStopBit.Anchor = CType(resources.GetObject("LblStopBit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LblStopBit.AutoSize = CType(resources.GetObject("LblStopBit.AutoSize"), Boolean)
        Me.LblStopBit.Dock = CType(resources.GetObject("LblStopBit.Dock"), System.Windows.Forms.DockStyle)
        Me.LblStopBit.Enabled = CType(resources.GetObject("LblStopBit.Enabled"), Boolean)
        Me.LblStopBit.Font = CType(resources.GetObject("LblStopBit.Font"), System.Drawing.Font)
        Me.LblStopBit.Image = CType(resources.GetObject("LblStopBit.Image"), System.Drawing.Image)
        Me.LblStopBit.ImageAlign = CType(resources.GetObject("LblStopBit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LblStopBit.ImageIndex = CType(resources.GetObject("LblStopBit.ImageIndex"), Integer)
        Me.LblStopBit.ImeMode = CType(resources.GetObject("LblStopBit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LblStopBit.Location = CType(resources.GetObject("LblStopBit.Location"), System.Drawing.Point)
        Me.LblStopBit.Name = "LblStopBit"
        Me.LblStopBit.RightToLeft = CType(resources.GetObject("LblStopBit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LblStopBit.Size = CType(resources.GetObject("LblStopBit.Size"), System.Drawing.Size)
        Me.LblStopBit.TabIndex = CType(resources.GetObject("LblStopBit.TabIndex"), Integer)
        Me.LblStopBit.Text = resources.GetString("LblStopBit.Text")
        Me.LblStopBit.TextAlign = CType(resources.GetObject("LblStopBit.TextAlign"), System.Drawing.ContentAlignment)
        Me.LblStopBit.Visible = CType(resources.GetObject("LblStopBit.Visible"), Boolean)
        '
        'CBoxStopBit
        '
        Me.CBoxStopBit.AccessibleDescription = resources.GetString("CBoxStopBit.AccessibleDescription")
        Me.CBoxStopBit.AccessibleName = resources.GetString("CBoxStopBit.AccessibleName")
        Me.CBoxStopBit.Anchor = CType(resources.GetObject("CBoxStopBit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CBoxStopBit.BackgroundImage = CType(resources.GetObject("CBoxStopBit.BackgroundImage"), System.Drawing.Image)
        Me.CBoxStopBit.Dock = CType(resources.GetObject("CBoxStopBit.Dock"), System.Windows.Forms.DockStyle)
        Me.CBoxStopBit.Enabled = CType(resources.GetObject("CBoxStopBit.Enabled"), Boolean)
        Me.CBoxStopBit.Font = CType(resources.GetObject("CBoxStopBit.Font"), System.Drawing.Font)
        Me.CBoxStopBit.ImeMode = CType(resources.GetObject("CBoxStopBit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CBoxStopBit.IntegralHeight = CType(resources.GetObject("CBoxStopBit.IntegralHeight"), Boolean)
        Me.CBoxStopBit.ItemHeight = CType(resources.GetObject("CBoxStopBit.ItemHeight"), Integer)
        Me.CBoxStopBit.Items.AddRange(New Object() {resources.GetString("CBoxStopBit.Items"), resources.GetString("CBoxStopBit.Items1")})
        Me.CBoxStopBit.Location = CType(resources.GetObject("CBoxStopBit.Location"), System.Drawing.Point)
        Me.CBoxStopBit.MaxDropDownItems = CType(resources.GetObject("CBoxStopBit.MaxDropDownItems"), Integer)
        Me.CBoxStopBit.MaxLength = CType(resources.GetObject("CBoxStopBit.MaxLength"), Integer)
        Me.CBoxStopBit.Name = "CBoxStopBit"
        Me.CBoxStopBit.RightToLeft = CType(resources.GetObject("CBoxStopBit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CBoxStopBit.Size = CType(resources.GetObject("CBoxStopBit.Size"), System.Drawing.Size)
        Me.CBoxStopBit.TabIndex = CType(resources.GetObject("CBoxStopBit.TabIndex"), Integer)
        Me.CBoxStopBit.Text = resources.GetString("CBoxStopBit.Text")
        Me.CBoxStopBit.Visible = CType(resources.GetObject("CBoxStopBit.Visible"), Boolean)
        '
        'ListPortAvail
        '
        Me.ListPortAvail.AccessibleDescription = resources.GetString("ListPortAvail.AccessibleDescription")
        Me.ListPortAvail.AccessibleName = resources.GetString("ListPortAvail.AccessibleName")
        Me.ListPortAvail.Anchor = CType(resources.GetObject("ListPortAvail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListPortAvail.BackgroundImage = CType(resources.GetObject("ListPortAvail.BackgroundImage"), System.Drawing.Image)
        Me.ListPortAvail.ColumnWidth = CType(resources.GetObject("ListPortAvail.ColumnWidth"), Integer)
        Me.ListPortAvail.Dock = CType(resources.GetObject("ListPortAvail.Dock"), System.Windows.Forms.DockStyle)
        Me.ListPortAvail.Enabled = CType(resources.GetObject("ListPortAvail.Enabled"), Boolean)
        Me.ListPortAvail.Font = CType(resources.GetObject("ListPortAvail.Font"), System.Drawing.Font)
        Me.ListPortAvail.HorizontalExtent = CType(resources.GetObject("ListPortAvail.HorizontalExtent"), Integer)
        Me.ListPortAvail.HorizontalScrollbar = CType(resources.GetObject("ListPortAvail.HorizontalScrollbar"), Boolean)
        Me.ListPortAvail.ImeMode = CType(resources.GetObject("ListPortAvail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListPortAvail.IntegralHeight = CType(resources.GetObject("ListPortAvail.IntegralHeight"), Boolean)
        Me.ListPortAvail.ItemHeight = CType(resources.GetObject("ListPortAvail.ItemHeight"), Integer)
        Me.ListPortAvail.Location = CType(resources.GetObject("ListPortAvail.Location"), System.Drawing.Point)
        Me.ListPortAvail.Name = "ListPortAvail"
        Me.ListPortAvail.RightToLeft = CType(resources.GetObject("ListPortAvail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListPortAvail.ScrollAlwaysVisible = CType(resources.GetObject("ListPortAvail.ScrollAlwaysVisible"), Boolean)
        Me.ListPortAvail.Size = CType(resources.GetObject("ListPortAvail.Size"), System.Drawing.Size)
        Me.ListPortAvail.TabIndex = CType(resources.GetObject("ListPortAvail.TabIndex"), Integer)
        Me.ListPortAvail.Visible = CType(resources.GetObject("ListPortAvail.Visible"), Boolean)
        '
        'LblCom
        '
        Me.LblCom.AccessibleDescription = resources.GetString("LblCom.AccessibleDescription")
        Me.LblCom.AccessibleName = resources.GetString("LblCom.AccessibleName")
        Me.LblCom.Anchor = CType(resources.GetObject("LblCom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LblCom.AutoSize = CType(resources.GetObject("LblCom.AutoSize"), Boolean)
        Me.LblCom.Dock = CType(resources.GetObject("LblCom.Dock"), System.Windows.Forms.DockStyle)
        Me.LblCom.Enabled = CType(resources.GetObject("LblCom.Enabled"), Boolean)
        Me.LblCom.Font = CType(resources.GetObject("LblCom.Font"), System.Drawing.Font)
        Me.LblCom.Image = CType(resources.GetObject("LblCom.Image"), System.Drawing.Image)
        Me.LblCom.ImageAlign = CType(resources.GetObject("LblCom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LblCom.ImageIndex = CType(resources.GetObject("LblCom.ImageIndex"), Integer)
        Me.LblCom.ImeMode = CType(resources.GetObject("LblCom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LblCom.Location = CType(resources.GetObject("LblCom.Location"), System.Drawing.Point)
        Me.LblCom.Name = "LblCom"
        Me.LblCom.RightToLeft = CType(resources.GetObject("LblCom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LblCom.Size = CType(resources.GetObject("LblCom.Size"), System.Drawing.Size)
        Me.LblCom.TabIndex = CType(resources.GetObject("LblCom.TabIndex"), Integer)
        Me.LblCom.Text = resources.GetString("LblCom.Text")
        Me.LblCom.TextAlign = CType(resources.GetObject("LblCom.TextAlign"), System.Drawing.ContentAlignment)
        Me.LblCom.Visible = CType(resources.GetObject("LblCom.Visible"), Boolean)
        '
        'QTPCommSet
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.LblCom)
        Me.Controls.Add(Me.ListPortAvail)
        Me.Controls.Add(Me.LblBaud)
        Me.Controls.Add(Me.CBoxBaud)
        Me.Controls.Add(Me.CmdSetEsc)
        Me.Controls.Add(Me.CmdSetOK)
        Me.Controls.Add(Me.CBoxStopBit)
        Me.Controls.Add(Me.LblStopBit)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "QTPCommSet"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class

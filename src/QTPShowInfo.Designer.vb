Partial Class QTPShowInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents LinkMelvevex As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(QTPShowInfo))
        Me.LinkMelvevex = New System.Windows.Forms.LinkLabel
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GrpBox1 = New System.Windows.Forms.GroupBox
        Me.GrpBox2 = New System.Windows.Forms.GroupBox
        Me.RTxtBox1 = New System.Windows.Forms.RichTextBox
        Me.RTxtBox2 = New System.Windows.Forms.RichTextBox
        Me.GrpBox1.SuspendLayout()
        Me.GrpBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkMelvevex
        '
        Me.LinkMelvevex.AutoSize = True
        Me.LinkMelvevex.Location = New System.Drawing.Point(264, 128)
        Me.LinkMelvevex.Name = "LinkMelvevex"
        Me.LinkMelvevex.Size = New System.Drawing.Size(152, 16)
        Me.LinkMelvevex.TabIndex = 0
        Me.LinkMelvevex.TabStop = True
        Me.LinkMelvevex.Text = "Melvevex(r) QTP web page"
        '
        'BtnNext
        '
        Me.BtnNext.Location = New System.Drawing.Point(312, 208)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.TabIndex = 1
        Me.BtnNext.Text = "Next"
        '
        'BtnClose
        '
        Me.BtnClose.Enabled = False
        Me.BtnClose.Location = New System.Drawing.Point(312, 432)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.Text = "Close"
        Me.BtnClose.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(264, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "QTP Show program"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrpBox1
        '
        Me.GrpBox1.Controls.Add(Me.RTxtBox1)
        Me.GrpBox1.Controls.Add(Me.LinkMelvevex)
        Me.GrpBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpBox1.Location = New System.Drawing.Point(8, 40)
        Me.GrpBox1.Name = "GrpBox1"
        Me.GrpBox1.Size = New System.Drawing.Size(688, 160)
        Me.GrpBox1.TabIndex = 5
        Me.GrpBox1.TabStop = False
        Me.GrpBox1.Text = "General information"
        '
        'GrpBox2
        '
        Me.GrpBox2.Controls.Add(Me.RTxtBox2)
        Me.GrpBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpBox2.Location = New System.Drawing.Point(8, 232)
        Me.GrpBox2.Name = "GrpBox2"
        Me.GrpBox2.Size = New System.Drawing.Size(688, 192)
        Me.GrpBox2.TabIndex = 6
        Me.GrpBox2.TabStop = False
        Me.GrpBox2.Text = "How to start"
        Me.GrpBox2.Visible = False
        '
        'RTxtBox1
        '
        Me.RTxtBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RTxtBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTxtBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTxtBox1.Location = New System.Drawing.Point(8, 24)
        Me.RTxtBox1.Name = "RTxtBox1"
        Me.RTxtBox1.Size = New System.Drawing.Size(672, 104)
        Me.RTxtBox1.TabIndex = 0
        Me.RTxtBox1.Text = "Quick Terminal Panel are useful operator interfaces always provided of display, ke" & _
            "yboard and many other interesting features that change according with selected m" & _
            "odel." & Microsoft.VisualBasic.ChrW(10) & "This program shows some common possibilities by using a standard PC as a maste" & _
            "r unit, and assumes that QTP is provided with a 20x4 display." & Microsoft.VisualBasic.ChrW(10) & "Document" & _
            "ation, other demo and utility programs for QTP are available on Melvevex(r) CD rom." & Microsoft.VisualBasic.ChrW(10) & "Updated information and user's" & _
            " manuals can be found directly on Melvevex(r) web site:"
        '
        'RTxtBox2
        '
        Me.RTxtBox2.BackColor = System.Drawing.SystemColors.Control
        Me.RTxtBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTxtBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTxtBox2.Location = New System.Drawing.Point(8, 24)
        Me.RTxtBox2.Name = "RTxtBox2"
        Me.RTxtBox2.Size = New System.Drawing.Size(672, 160)
        Me.RTxtBox2.TabIndex = 0
        Me.RTxtBox2.Text = "Connect a free PC serial line to QTP serial line: remind that when QTP has DB9 co" & _
            "nnector a null modem cable (as CCR 9+9R) must be used." & Microsoft.VisualBasic.ChrW(10) & "Connect powe" & _
            "r supply to QTP by using proper connector or cable: be carefull in fact required" & _
            " voltage changes according to selected model." & Microsoft.VisualBasic.ChrW(10) & "Ensures that QTP has " & _
            "default settings (19200 Baud, 1 stop, Keyclick on, Normal communication): this a" & _
            "re defined through local set up and when QTP is delivered by Melvevex(r), they are " & _
            "already set." & Microsoft.VisualBasic.ChrW(10) & "Supply power and check that cursor appear on QTP display." & Microsoft.VisualBasic.ChrW(10) & "Close t" & _
            "his window and select the free PC serial line connected to QTP, through ""New set" & _
            "ting"" push button." & Microsoft.VisualBasic.ChrW(10) & "Press ""Start show"" button and check program functionality on QT" & _
            "P. "
        '
        'QTPShowInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 461)
        Me.Controls.Add(Me.GrpBox2)
        Me.Controls.Add(Me.GrpBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "QTPShowInfo"
        Me.Text = "QTP Show info"
        Me.GrpBox1.ResumeLayout(False)
        Me.GrpBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrpBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GrpBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RTxtBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTxtBox2 As System.Windows.Forms.RichTextBox
End Class

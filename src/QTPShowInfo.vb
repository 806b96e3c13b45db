Public Class QTPShowInfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub LinkMelvevex_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMelvevex.LinkClicked
        ' Marking it visited redraws the link in the visited colour.
        LinkMelvevex.LinkVisited = True
        Dim Address As String = "http://www.panelmaker.example/QTP/uk_qtp.htm"
        ' Mono on Linux does not hand a web address to the desktop's opener, so xdg-open gets it there.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", Address)
        Else
            System.Diagnostics.Process.Start(Address)
        End If
    End Sub
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        GrpBox2.Visible = True
        ' Close starts hidden and disabled, so it appears only after the setup steps are shown.
        BtnClose.Enabled = True
        BtnClose.Visible = True
    End Sub
End Class

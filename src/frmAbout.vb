Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Dim appdetResult As New AssemblyInfo
        Me.Text = "About " & appdetResult.Title
        LblTitle.Text = appdetResult.Title
        LblVersion.Text = "Version " & appdetResult.Version
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub
End Class

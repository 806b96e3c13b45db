' Lets the user pick a serial port, baud rate and stop-bit count and hands the choice back to
' QTPShowMain. On load it lists COM1 to COM8 where the Rs232 helper reports the port available,
' copies the current settings from QTPShowMain into the Edit fields and selects the matching
' entries. Each selection handler then rewrites its Edit field. Only the OK button copies the Edit
' fields back and raises QTPParamIns.
Imports System.Data.OleDb
Imports System.io
Public Class QTPCommSet
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        ' The helper port object is only used in Load to probe which ports exist.
        HlpCommPort = New Rs232

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region " Class variables "

    Private EditPort As Integer
    Private EditBaud As Integer
    Private EditStopBit As Rs232.DataStopBit
    Private WithEvents HlpCommPort As Rs232

#End Region

    Private Sub frmSetPhyProt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Cont As Integer

        ListPortAvail.Items.Clear()
        For Cont = 1 To 8
            If HlpCommPort.IsPortAvailable(Cont) Then
                ListPortAvail.Items.Add("COM" + CStr(Cont))
            End If
        Next

        EditPort = QTPShowMain.QTPSelPort
        EditBaud = QTPShowMain.QTPSelBaud
        EditStopBit = QTPShowMain.QTPSelStopBit


        ' If the saved port is not in the list, IndexOf gives -1 and nothing is selected.
        ListPortAvail.SelectedIndex = ListPortAvail.Items.IndexOf("COM" + CStr(EditPort))

        ' A baud value outside these seven leaves the combo box at its previous index.
        Select Case EditBaud
            Case 1200
                CBoxBaud.SelectedIndex = 0
            Case 2400
                CBoxBaud.SelectedIndex = 1
            Case 4800
                CBoxBaud.SelectedIndex = 2
            Case 9600
                CBoxBaud.SelectedIndex = 3
            Case 19200
                CBoxBaud.SelectedIndex = 4
            Case 38400
                CBoxBaud.SelectedIndex = 5
            Case 57600
                CBoxBaud.SelectedIndex = 6
        End Select

        Select Case EditStopBit
            Case Rs232.DataStopBit.StopBit_1
                CBoxStopBit.SelectedIndex = 0
            Case Rs232.DataStopBit.StopBit_2
                CBoxStopBit.SelectedIndex = 1
        End Select

    End Sub

    Private Sub ListPortAvail_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListPortAvail.SelectedIndexChanged
        Dim TmpStr As String

        TmpStr = ListPortAvail.SelectedItem
        ' Keeps the last character, so "COM3" yields "3"; this works because only COM1 to COM8 are
        ' listed.
        TmpStr = Microsoft.VisualBasic.Right(TmpStr, 1)

        EditPort = TmpStr
    End Sub

    Private Sub CBoxBaud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBoxBaud.SelectedIndexChanged
        ' The index-to-rate order must match the mapping in the Load handler, e.g. index 3 is 9600
        ' in both.
        Select Case CBoxBaud.SelectedIndex
            Case 0
                EditBaud = 1200
            Case 1
                EditBaud = 2400
            Case 2
                EditBaud = 4800
            Case 3
                EditBaud = 9600
            Case 4
                EditBaud = 19200
            Case 5
                EditBaud = 38400
            Case 6
                EditBaud = 57600
        End Select
    End Sub

    Private Sub CBoxStopBit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBoxStopBit.SelectedIndexChanged
        Select Case CBoxStopBit.SelectedIndex
            Case 0
                EditStopBit = Rs232.DataStopBit.StopBit_1
            Case 1
                EditStopBit = Rs232.DataStopBit.StopBit_2
        End Select
    End Sub

    Private Sub cmdSetOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetOK.Click
        ' Flags to the main form that confirmed parameters are now present.
        QTPShowMain.QTPParamIns = True
        QTPShowMain.QTPSelPort = EditPort
        QTPShowMain.QTPSelBaud = EditBaud
        QTPShowMain.QTPSelStopBit = EditStopBit

        Me.Close()
    End Sub

End Class

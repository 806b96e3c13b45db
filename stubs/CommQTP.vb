' STAND-IN for the panel maker's communication library and for the QTP panel on the serial line.
' No serial line can reach a panel on this machine, so opening the line opens a window that acts
' as the panel: a 20x4 display with a cursor and a display mode, and the keys "-", "Enter", "+".
' Only the members that the program calls.
Public Class CommQTP

    Private Shared LineParity As Rs232.DataParity
    Private Shared LineStopBit As Rs232.DataStopBit
    ''' <summary>The panel on the open line; Nothing while no line is open.</summary>
    Public Shared Panel As QTPPanel

    Public Shared Sub QTPG28Ini(ByVal parity As Rs232.DataParity, ByVal stopBit As Rs232.DataStopBit)
        LineParity = parity
        LineStopBit = stopBit
    End Sub

    Public Shared Sub QTPIniComm(ByVal port As Integer, ByVal baud As Integer, ByVal typeCom As Byte)
        Panel = New QTPPanel
        Panel.Text = String.Format("QTP panel - COM{0}: {1},{2},{3} - type {4}", port, baud, _
            LineParity.ToString().Substring(7), CInt(LineStopBit), typeCom)
        Panel.Show()
    End Sub

    Public Shared Sub QTPEndComm()
        Panel.Close()
        Panel = Nothing
    End Sub

    ''' <summary>
    ''' One exchange. On entry buf(0) is how many bytes to read back, buf(1) how many bytes to send
    ''' and they start at buf(2); on return buf(0) is how many bytes were read, from buf(1) on.
    ''' </summary>
    Public Shared Sub QTPComm(ByVal idName As Byte, ByVal buf() As Byte, ByVal flags As Integer)
        Dim ToRead As Integer = buf(0)
        Panel.Apply(buf, buf(1))
        buf(0) = 0
        Do While buf(0) < ToRead And Panel.RxQueue.Count > 0
            buf(0) += 1
            buf(buf(0)) = Panel.RxQueue.Dequeue()
        Loop
    End Sub

End Class

''' <summary>The panel's window: its four rows, the cursor and beeps, and the three keys.</summary>
Public Class QTPPanel
    Inherits System.Windows.Forms.Form

    Public Const FirmwareVersion As String = "1.0"
    Private ReadOnly Cells(79) As Char                  ' 4 rows of 20 characters
    Private CursorAt As Integer                         ' row * 20 + column
    Private CursorOn As Boolean = True
    Private Mode As Byte
    Private Beeps As Integer
    ''' <summary>Bytes that the panel sends back, oldest first: key codes and answers.</summary>
    Public ReadOnly RxQueue As New Queue(Of Byte)
    Private ReadOnly LblRows As New Label
    Private ReadOnly LblState As New Label
    Public ReadOnly BtnMinus, BtnEnter, BtnPlus As Button

    Public Sub New()
        LblRows.Font = New Font(FontFamily.GenericMonospace, 12)
        LblRows.SetBounds(8, 8, 240, 84)
        LblState.SetBounds(8, 96, 240, 16)
        Controls.AddRange(New Control() {LblRows, LblState})
        BtnMinus = AddKey("-", &H31, 8)
        BtnEnter = AddKey("Enter", &H32, 88)
        BtnPlus = AddKey("+", &H33, 168)
        ClientSize = New Size(256, 148)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Clear()
        Redraw()
    End Sub

    Private Function AddKey(ByVal text As String, ByVal code As Byte, ByVal left As Integer) As Button
        Dim Key As New Button
        Key.Text = text
        Key.SetBounds(left, 116, 72, 24)
        AddHandler Key.Click, Sub() RxQueue.Enqueue(code)
        Controls.Add(Key)
        Return Key
    End Function

    Public Function Row(ByVal index As Integer) As String
        Return New String(Cells, index * 20, 20)
    End Function

    ''' <summary>Applies count bytes of a frame, which start at buf(2).</summary>
    Public Sub Apply(ByVal buf() As Byte, ByVal count As Integer)
        If count > 1 And buf(2) = &H1B Then
            Select Case buf(3)
                Case &H59
                    CursorAt = (buf(4) - 32) * 20 + buf(5) - 32
                Case &H41
                    Mode = buf(4)
                Case &H50
                    CursorOn = False
                Case &H51, &H4F
                    CursorOn = True
                Case &H56
                    For Each C As Char In FirmwareVersion
                        RxQueue.Enqueue(AscW(C))
                    Next
            End Select
        Else
            For I As Integer = 2 To count + 1
                ' In mode &HFF every byte is a character.
                Select Case If(Mode = &HFF, -1, buf(I))
                    Case &HC
                        Clear()
                    Case &H7
                        Beeps += 1
                    Case &H1A
                        MoveCursor(-20)
                    Case &HA
                        MoveCursor(20)
                    Case &H15
                        MoveCursor(-1)
                    Case &H6
                        MoveCursor(1)
                    Case Else
                        Cells(CursorAt) = ChrW(buf(I))
                        MoveCursor(1)
                End Select
            Next
        End If
        Redraw()
    End Sub

    Private Sub Redraw()
        LblRows.Text = String.Join(vbCrLf, Row(0), Row(1), Row(2), Row(3))
        LblState.Text = String.Format("Cursor row {0}, column {1}, {2}; beeps {3}", _
            CursorAt \ 20, CursorAt Mod 20, If(CursorOn, "on", "off"), Beeps)
    End Sub

    Private Sub Clear()
        For I As Integer = 0 To 79
            Cells(I) = " "c
        Next
        CursorAt = 0
    End Sub

    Private Sub MoveCursor(ByVal delta As Integer)
        CursorAt = (CursorAt + delta + 80) Mod 80
    End Sub

End Class

Public Class QTPShowMain
    Inherits System.Windows.Forms.Form

    '--------------------------------------------------------------------------------
    ' DICHIARAZIONI DI LIVELLO DI APP
    '--------------------------------------------------------------------------------
    Private QTPLibr As New CommQTP()
    ''' <summary>
    ''' Scratch strings reused across groups, especially entries 1 and 5. This is why each group
    ''' reloads what it needs at its step 1.
    ''' </summary>
    Public Shared QTPInfo(40) As String
    ''' <summary>
    ''' Public Shared, so other forms such as the settings dialog can read and write these without a
    ''' reference to this form.
    ''' </summary>
    Public Shared QTPPortOpened As Boolean
    Public Shared QTPParamIns As Boolean
    Public Shared QTPSelPort As Integer
    Public Shared QTPSelBaud As Integer
    Public Shared QTPSelProt As Integer
    Public Shared QTPSelParity As Rs232.DataParity
    Public Shared QTPSelStopBit As Rs232.DataStopBit
    Public Shared QTPSelIdName As Byte
    Public Shared QTPSelElInt As Integer
    Public Shared QTPTypeCom As Byte
    ''' <summary>
    ''' A single frame buffer shared by every driver routine. Each call overwrites it, so any reply
    ''' bytes must be read before the next driver call.
    ''' </summary>
    Private QTPBuf(255) As Byte
    Public Shared QTPExecStat As Byte                   ' 0x00 = non in run; 0xFF = in run
    Public Shared QTPExecGroup As Byte
    Public Shared QTPExecStep As Byte
    Public Shared QTPExecPoint As Byte
    Public Shared QTPSetPoint As Integer

    '--------------------------------------------------------------------------------
    ' SERVIZIO GENERALE
    '--------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere le istruzioni del costruttore dopo la chiamata a InitializeComponent

        '--- INIZIO TEST DI ACCESSO A INFO PROGRAMMA -----
        Dim appdetResult As New AssemblyInfo
        Me.Text = appdetResult.Title
        mnuAbout.Text = String.Format("About {0} ...", appdetResult.Title)
        '--- FINE TEST DI ACCESSO A INFO PROGRAMMA -------

    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuExit.Click
        ' Closes the port only if btnSetComm_Click opened one.
        If (QTPPortOpened = True) Then CommQTP.QTPEndComm()
        TmrExecShow.Enabled = False                             ' disabilita timer di esecuzione
        Me.Close()
    End Sub
    Private Sub MenuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuInfo.Click
        Dim frmInfo As New QTPShowInfo
        frmInfo.ShowDialog(Me)
        frmInfo.Dispose()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frmAboutBox As New frmAbout()
        frmAboutBox.ShowDialog(Me)
        frmAboutBox.Dispose()
    End Sub

    Private Sub QTPFrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        QTPPortOpened = False
        QTPParamIns = False
        QTPSelPort = 1
        QTPSelBaud = 19200
        QTPSelProt = 0
        QTPSelParity = Rs232.DataParity.Parity_None
        QTPSelStopBit = Rs232.DataStopBit.StopBit_1
        QTPSelIdName = &H80
        QTPSelElInt = 0
        QTPExecStat = &H0
        QTPExecGroup = &H1
        QTPExecStep = &H1
        QTPExecPoint = &H1
        ' Starting set point, inside the 0 to 9999 range that group 6 enforces.
        QTPSetPoint = 5000
    End Sub


    '--------------------------------------------------------------------------------
    ' INIZIALIZZAZIONE PARAMETRI DI COMUNICAZIONE
    '--------------------------------------------------------------------------------
    Private Sub btnSetComm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetComm.Click
        Dim frmSetComm As New QTPCommSet

        ' Cleared before the dialog so that only a setting made in this dialog reopens the port.
        QTPParamIns = False
        frmSetComm.ShowDialog(Me)
        frmSetComm.Dispose()

        If (QTPParamIns = True) Then

            ' Closes the port already in use before it is opened with the new settings.
            If (QTPPortOpened = True) Then CommQTP.QTPEndComm()

            If (QTPSelProt = 0) Then
                QTPTypeCom = 0                  ' G41 standard
            Else
                If (QTPSelElInt = 2) Then
                    QTPTypeCom = 2              ' G28 standard
                Else
                    QTPTypeCom = 1              ' G28 Jemstar
                End If
            End If

            CommQTP.QTPG28Ini(QTPSelParity, QTPSelStopBit)
            CommQTP.QTPIniComm(QTPSelPort, QTPSelBaud, QTPTypeCom)

            txtCurrSet.Enabled = True
            ' With the defaults this reads "Current setting: COM1: 19200,0,None,1".
            txtCurrSet.Text = "Current setting: COM" & QTPSelPort & ": "
            txtCurrSet.Text &= QTPSelBaud & ","
            txtCurrSet.Text &= QTPSelProt & ","

            Select Case QTPSelParity
                Case Is = Rs232.DataParity.Parity_None
                    txtCurrSet.Text &= "None,"
                Case Is = Rs232.DataParity.Parity_Odd
                    txtCurrSet.Text &= "Odd,"
                Case Is = Rs232.DataParity.Parity_Even
                    txtCurrSet.Text &= "Even,"
            End Select
            Select Case QTPSelStopBit
                Case Is = Rs232.DataStopBit.StopBit_1
                    txtCurrSet.Text &= "1"
                Case Is = Rs232.DataStopBit.StopBit_2
                    txtCurrSet.Text &= "2"
            End Select

            QTPPortOpened = True
            ' The show controls are enabled only once a port has been set.
            GroupBoxShow.Enabled = True
        End If
    End Sub

    '--------------------------------------------------------------------------------
    ' GESTIONE ESECUZIONE PROGRAMMA DI DEMO
    '--------------------------------------------------------------------------------
    Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
        QTPExecStat = &HFF            ' abilita esecuzione
        BtnSetComm.Enabled = False
        BtnStart.Enabled = False
        BtnStop.Enabled = True
        HScrlBarExecPnt.Enabled = True
        ' A short first interval so group 1 starts almost at once.
        TmrExecShow.Interval = 50       ' setta timer di esecuzione
        TmrExecShow.Enabled = True      ' abilita timer di esecuzione
    End Sub
    Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        TmrExecShow.Enabled = False     ' disabilita timer di esecuzione
        QTPExecStat = &H0            ' blocca esecuzione
        BtnSetComm.Enabled = True
        BtnStart.Enabled = True
        BtnStop.Enabled = False
        HScrlBarExecPnt.Enabled = False
    End Sub
    Private Sub HScrlBarExecPnt_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrlBarExecPnt.Scroll
        ' Resetting step and point makes the chosen group redraw its fixed screen on the next
        ' tick.
        QTPExecGroup = Me.HScrlBarExecPnt.Value      ' punta al gruppo selezionato
        QTPExecStep = &H1
        QTPExecPoint = &H1
    End Sub
    ''' <summary>
    ''' Windows Forms timer ticks run on the UI thread, so a group never overlaps another tick, Stop
    ''' or the scroll handler. Every serial exchange holds the UI while it runs. QTPExecGroup must
    ''' stay between 1 and 9, the scroll bar's range, or assigning Value throws.
    ''' </summary>
    Private Sub TmrExecShow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrExecShow.Tick
        HScrlBarExecPnt.Value = QTPExecGroup
        Select Case QTPExecGroup
            Case Is = 1
                ExecGroup1()
            Case Is = 2
                ExecGroup2()
            Case Is = 3
                ExecGroup3()
            Case Is = 4
                ExecGroup4()
            Case Is = 5
                ExecGroup5()
            Case Is = 6
                ExecGroup6()
            Case Is = 7
                ExecGroup7()
            Case Is = 8
                ExecGroup8()
            Case Is = 9
                ExecGroup9()
        End Select
    End Sub


    Private Sub ExecGroup1()
        ' Each group sets the interval on every tick it runs. The value left by its last tick sets
        ' the pause before the next group's first tick.
        TmrExecShow.Interval = 4000                 ' aggiorna intervallo di esecuzione timer
        QTPBeep()                                   ' send beep to display

        ' Discards pending input from the panel before the version request below.
        QTPEmptyRx()                                ' vuota ingresso display
        QTPMode(&H0)
        QTPCurType(&H50)                            ' cursore no
        QTPClear()                                  ' send cls to display
        QTPStr("Quick Terminal Panel")
        QTPPosCur(&H1, &H0)                         ' send posizione cursore alla riga 1 colonna 0
        QTPStr("    SHOW PROGRAM    ")
        QTPPosCur(&H2, &H0)                         ' send posizione cursore alla riga 2 colonna 0
        ' The ESC &H56 frame is sent with QTPBuf(0)=3, and the code then reads three characters
        ' back from QTPBuf(1) to QTPBuf(3). They are read inside the QTPStr argument, which is
        ' built before QTPStr overwrites the buffer.
        QTPBuf(0) = &H3
        QTPBuf(1) = &H2
        QTPBuf(2) = &H1B
        QTPBuf(3) = &H56
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' get versione fw
        QTPStr("QTP fw version = " & Chr(QTPBuf(1)) & Chr(QTPBuf(2)) & Chr(QTPBuf(3)))
        QTPPosCur(&H3, &H0)                         ' send posizione cursore alla riga 3 colonna 0 
        QTPStr("follow instruction..")
        QTPBeep()                                   ' send beep to display

        QTPExecGroup += 1                           ' punta al gruppo successivo
    End Sub
    Private Sub ExecGroup2()
        TmrExecShow.Interval = 1000                 ' aggiorna intervallo di esecuzione timer
        QTPBeep()                                   ' send beep to display

        ' At step 1 the group draws its fixed screen once. Later ticks update only the changing
        ' lines.
        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPStr("QTP general features")
            ' Entries are padded to 20 characters so each line fully overwrites the previous one.
            ' The blank entries let the last features scroll off.
            QTPInfo(1) = "-from 3 to 28 keys  "
            QTPInfo(2) = "-autorepeat+keyclick"
            QTPInfo(3) = "-buzzer for feedback"
            QTPInfo(4) = "-data storage EEPROM"
            QTPInfo(5) = "-messages management"
            QTPInfo(6) = "-visualization LEDs "
            QTPInfo(7) = "-local set up       "
            QTPInfo(8) = "-up to 255 chrs.    "
            QTPInfo(9) = "-8 user defined chrs"
            QTPInfo(10) = "-many displays type "
            QTPInfo(11) = "-LCD,VFD 20x2       "
            QTPInfo(12) = "-LCD,VFD 20x4       "
            QTPInfo(13) = "-LCD,VFD 20x4 BIG   "
            QTPInfo(14) = "-LCD,VFD 40x1       "
            QTPInfo(15) = "-LCD,VFD 40x2       "
            QTPInfo(16) = "-LCD,VFD 40x4       "
            QTPInfo(17) = "-VFD graphic 140x16 "
            QTPInfo(18) = "-LCD graphic 240x128"
            QTPInfo(19) = "-LCD LED backlite   "
            QTPInfo(20) = "-different container"
            QTPInfo(21) = "-key codes reconfig."
            QTPInfo(22) = "-network connection "
            QTPInfo(23) = "-RS232 serial line  "
            QTPInfo(24) = "-TTL serial line    "
            QTPInfo(25) = "-RS422 serial line  "
            QTPInfo(26) = "-RS485 serial line  "
            QTPInfo(27) = "-C.Loop serial line "
            QTPInfo(28) = "-digital I/O lines  "
            QTPInfo(29) = "-badge interface    "
            QTPInfo(30) = "-CAN interface      "
            QTPInfo(31) = "-1 WIRE interface   "
            QTPInfo(32) = "-I2C BUS interface  "
            QTPInfo(33) = "-wide range supply  "
            QTPInfo(34) = "-low consumption    "
            QTPInfo(35) = "-etc.               "
            QTPInfo(36) = "                    "
            QTPInfo(37) = "                    "
            QTPInfo(38) = "                    "
            QTPInfo(39) = "                    "
        End If

        QTPPosCur(&H1, &H0)                         ' send posizione cursore alla riga 1 colonna 0
        QTPStr(QTPInfo(QTPExecStep))
        QTPPosCur(&H2, &H0)                         ' send posizione cursore alla riga 2 colonna 0
        QTPStr(QTPInfo(QTPExecStep + 1))
        QTPPosCur(&H3, &H0)                         ' send posizione cursore alla riga 3 colonna 0 
        QTPStr(QTPInfo(QTPExecStep + 2))

        ' The step runs from 1 to 36 and shows entries step to step+2, so the highest entry read
        ' is 38.
        If (QTPExecStep < 36) Then
            QTPExecStep += 1                        ' punta al passo successivo
        Else
            QTPExecStep = 1                         ' setta primo step del gruppo
            QTPExecGroup += 1                       ' punta al gruppo successivo
        End If
    End Sub
    Private Sub ExecGroup3()
        TmrExecShow.Interval = 400                  ' aggiorna intervallo di esecuzione timer
        Dim KrQS, RestQS, FstPrtQS, SndPrtQS As Integer             ' dichiara variabile

        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPInfo(1) = "Message longer than 20 characters rotated right to left."
            QTPInfo(2) = "Message longer than 20 characters rotated left to right."
            QTPPosCur(&H1, &H0)                     ' send posizione cursore alla riga 1 colonna 0
            QTPStr("     Shift text")
            QTPPosCur(&H2, &H0)                     ' send posizione cursore alla riga 2 colonna 0
            QTPStr("     on display")
        End If

        ' Row 0 shows a 20-character window that starts RestQS characters in and wraps past the
        ' end. Row 3 moves its window over QTPInfo(2) the other way. With the 56-character text at
        ' step 40, row 0 takes the last 16 characters and then the first 4. Row 3 gets
        ' RestQS = 56-40-20 = -4 and takes the last 4 and then the first 16.
        KrQS = QTPInfo(1).Length
        RestQS = QTPExecStep Mod KrQS
        If RestQS + 20 > KrQS Then
            FstPrtQS = RestQS + 20 - KrQS
            SndPrtQS = 20 - FstPrtQS
            QTPInfo(3) = Microsoft.VisualBasic.Right(QTPInfo(1), SndPrtQS)
            QTPInfo(4) = Microsoft.VisualBasic.Left(QTPInfo(1), FstPrtQS)
            QTPInfo(5) = QTPInfo(3) & QTPInfo(4)
        Else
            QTPInfo(5) = Mid(QTPInfo(1), RestQS + 1, 20)
        End If
        QTPPosCur(0, 0)
        QTPStr(QTPInfo(5))

        RestQS = KrQS - RestQS - 20
        If RestQS < 0 Then
            FstPrtQS = RestQS + 20
            SndPrtQS = 20 - FstPrtQS
            QTPInfo(3) = Microsoft.VisualBasic.Right(QTPInfo(2), SndPrtQS)
            QTPInfo(4) = Microsoft.VisualBasic.Left(QTPInfo(2), FstPrtQS)
            QTPInfo(5) = QTPInfo(3) & QTPInfo(4)
        Else
            QTPInfo(5) = Mid(QTPInfo(2), RestQS + 1, 20)
        End If
        QTPPosCur(&H3, &H0)                         ' send posizione cursore alla riga 3 colonna 0
        QTPStr(QTPInfo(5))

        ' The group ends after KrQS*2-20 steps, which is 92 for the 56-character text. QTPExecStep
        ' is a Byte, so the text must stay at or under 137 characters or the step counter
        ' overflows.
        If (QTPExecStep < KrQS * 2 - 20) Then
            QTPExecStep += 1                        ' punta al passo successivo
        Else
            QTPExecStep = 1                         ' setta primo step del gruppo
            QTPExecGroup += 1                       ' punta al gruppo successivo
            ' Overrides the 400 ms interval so the last frame stays up 1 s before group 4.
            TmrExecShow.Interval = 1000             ' aggiorna intervallo di esecuzione timer
        End If
    End Sub
    Private Sub ExecGroup4()
        TmrExecShow.Interval = 80                  ' aggiorna intervallo di esecuzione timer
        If (QTPExecStep = &H1 And QTPExecPoint = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPInfo(1) = "Text in construction"
            QTPPosCur(&H1, &H0)                     ' send posizione cursore alla riga 1 colonna 0
            QTPStr("   Dynamic write")
            QTPPosCur(&H2, &H0)                     ' send posizione cursore alla riga 2 colonna 0
            QTPStr("     on display")
        End If

        Dim KrQS As Integer
        KrQS = QTPExecStep
        QTPInfo(5) = Mid(QTPInfo(1), KrQS, 1)
        If QTPExecPoint > &H1 Then
            QTPInfo(5) = QTPInfo(5) & " "
        End If
        ' Letter QTPExecStep slides from column 19 left to its final column QTPExecStep-1, one
        ' column per tick. The trailing space erases its previous position. The text must be at
        ' least 20 characters, or Mid returns an empty string for QTPStr on the first point.
        QTPPosCur(&H0, 20 - QTPExecPoint)
        QTPStr(QTPInfo(5))

        KrQS = 21 - QTPExecStep
        ' Row 3 mirrors row 0: letter 21-QTPExecStep moves right from column 0 to column
        ' 20-QTPExecStep, and the leading space erases its previous position.
        QTPInfo(5) = Mid(QTPInfo(1), KrQS, 1)
        If QTPExecPoint > &H1 Then
            QTPInfo(5) = " " & QTPInfo(5)
            QTPPosCur(&H3, QTPExecPoint - 2)
        Else
            QTPPosCur(&H3, QTPExecPoint - 1)
        End If
        QTPStr(QTPInfo(5))

        ' QTPExecPoint runs from 1 to 21-QTPExecStep, so the group takes 20+19+...+1 = 210 ticks,
        ' about 17 s at 80 ms.
        If (QTPExecPoint < 21 - QTPExecStep) Then
            QTPExecPoint += 1
        Else
            QTPExecPoint = 1
            If (QTPExecStep < 20) Then
                QTPExecStep += 1                        ' punta al passo successivo
            Else
                QTPExecStep = 1                         ' setta primo step del gruppo
                QTPExecGroup += 1                       ' punta al gruppo successivo
                TmrExecShow.Interval = 1000             ' aggiorna intervallo di esecuzione timer
            End If
        End If
    End Sub
    Private Sub ExecGroup5()
        TmrExecShow.Interval = 150              ' aggiorna intervallo di esecuzione timer
        Dim QTPTmpVar As Integer
        Dim QTPRndVar As Integer
        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPStr("Production window 1:")
            QTPPosCur(&H1, &H0)                     ' send posizione cursore alla riga 1 colonna 0
            QTPStr(" pos. mm X=   Y=   ")
            QTPPosCur(&H2, &H0)                     ' send posizione cursore alla riga 2 colonna 0
            QTPStr("      NO ALARM")
            QTPPosCur(&H3, &H0)                     ' send posizione cursore alla riga 3 colonna 0
            QTPStr("Motor: ON Status: OK")
        End If

        QTPTmpVar = QTPExecStep
        ' CInt rounds, so the reading spans 0 to 9999, the same range the set point is clamped to.
        QTPRndVar = CInt(9999 * Rnd())
        QTPPosCur(&H1, 11)                          ' send posizione cursore alla riga 1 colonna 11
        QTPInfo(5) = QTPTmpVar
        QTPStr(QTPInfo(5))
        QTPPosCur(&H1, 16)                          ' send posizione cursore alla riga 1 colonna 16
        QTPInfo(5) = QTPRndVar
        QTPInfo(5) = QTPInfo(5).PadLeft(4)
        QTPStr(QTPInfo(5))

        If (QTPExecStep < 99) Then
            QTPExecStep += 1                        ' punta al passo successivo
        Else
            QTPExecStep = 1                         ' setta primo step del gruppo
            QTPExecGroup += 1                       ' punta al gruppo successivo
        End If
    End Sub
    Private Sub ExecGroup6()
        TmrExecShow.Interval = 100                  ' aggiorna intervallo di esecuzione timer
        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            ' Drains keys pressed before this screen so they cannot change the set point.
            QTPEmptyRx()                            ' vuota ingresso display
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPStr("Production window 2:")
            QTPPosCur(&H1, &H0)                     ' send posizione cursore alla riga 1 colonna 0
            QTPStr("Press keys to define")
            QTPPosCur(&H2, &H0)                     ' send posizione cursore alla riga 2 colonna 0
            QTPStr("Alarm set point=")
            QTPInfo(5) = QTPSetPoint
            QTPInfo(5) = QTPInfo(5).PadLeft(4)
            QTPStr(QTPInfo(5))
            QTPPosCur(&H3, &H0)                     ' send posizione cursore alla riga 3 colonna 0
            QTPStr("   -    Enter   +")              ' 0x20= space; 0x2D= -; 0x2B= +;
            ' Step 2 skips the header on later ticks. The group stays here, polling every 100 ms,
            ' until &H32 arrives.
            QTPExecStep = &H2
        End If

        ' QTPBuf(0)=1 requests received data. Afterwards the code treats QTPBuf(0) as the count of
        ' returned bytes and QTPBuf(1) as the key.
        QTPBuf(0) = &H1
        QTPBuf(1) = &H0
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
        ' VB zeroes this local on every call, so the Enter test below fires only for a key read on
        ' this tick.
        Dim KeyCode As Byte
        If (QTPBuf(0) > &H0) Then
            KeyCode = QTPBuf(1)
            Select Case KeyCode
                Case Is = &H31
                    QTPSetPoint -= 1
                    If (QTPSetPoint < 0) Then QTPSetPoint = 0               ' check set point
                Case Is = &H33
                    QTPSetPoint += 1
                    If (QTPSetPoint > 9999) Then QTPSetPoint = 9999         ' check set point
            End Select
            ' The set point is clamped to 0..9999 so it fits columns 16 to 19 after PadLeft(4).
            ' For example, 42 is sent as "  42", which erases the older digits.
            QTPPosCur(&H2, 16)                     ' send posizione cursore alla riga 2 colonna 16
            QTPInfo(5) = QTPSetPoint
            QTPInfo(5) = QTPInfo(5).PadLeft(4)
            QTPStr(QTPInfo(5))
        End If

        If (KeyCode = &H32) Then                    ' enter decreta fine edit
            QTPExecStep = &H1
            QTPExecGroup += 1                       ' punta al gruppo successivo
        End If
    End Sub
    Private Sub ExecGroup7()
        TmrExecShow.Interval = 500                  ' aggiorna intervallo di esecuzione timer
        Dim QTPTmpVar As Integer
        Dim QTPRndVar As Integer

        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPStr("Production window 3:")
            QTPPosCur(&H1, &H0)                     ' send posizione cursore alla riga 1 colonna 0
            QTPStr(" pos. mm X=   Y=   ")
            QTPPosCur(&H2, &H0)                     ' send posizione cursore alla riga 2 colonna 0
            QTPStr("      set point=")
            QTPInfo(5) = QTPSetPoint
            QTPInfo(5) = QTPInfo(5).PadLeft(4)
            QTPStr(QTPInfo(5))
            QTPPosCur(&H3, &H0)                     ' send posizione cursore alla riga 3 colonna 0
            QTPStr("Motor: ON Status: OK")
        End If

        QTPTmpVar = QTPExecStep
        ' CInt rounds, so the reading spans 0 to 9999, which makes both alarm outcomes reachable
        ' for any set point.
        QTPRndVar = CInt(9999 * Rnd())
        QTPPosCur(&H1, 11)                          ' send posizione cursore alla riga 1 colonna 11
        QTPInfo(5) = QTPTmpVar
        QTPStr(QTPInfo(5))

        QTPPosCur(&H1, 16)                          ' send posizione cursore alla riga 1 colonna 16  
        QTPInfo(5) = QTPRndVar
        QTPInfo(5) = QTPInfo(5).PadLeft(4)
        QTPStr(QTPInfo(5))

        ' Compares against the set point chosen in group 6. The five spaces in the other branch
        ' exactly cover "ALARM".
        If (QTPRndVar > QTPSetPoint) Then
            QTPBeep()                               ' send beep to display
            QTPPosCur(&H2, 0)                       ' send posizione cursore alla riga 2 colonna 0
            QTPStr("ALARM")                         ' send scritta sulla posizione attuale del cursore
            QTPPosCur(&H3, 18)                      ' send posizione cursore alla riga 3 colonna 18
            QTPStr("KO")                            ' send scritta sulla posizione attuale del cursore
        Else
            QTPPosCur(&H2, 0)                       ' send posizione cursore alla riga 2 colonna 0
            QTPStr("     ")                         ' send scritta sulla posizione attuale del cursore
            QTPPosCur(&H3, 18)                      ' send posizione cursore alla riga 3 colonna 18
            QTPStr("OK")                            ' send scritta sulla posizione attuale del cursore
        End If

        If (QTPExecStep < 20) Then
            QTPExecStep += 1                        ' punta al passo successivo
        Else
            QTPExecStep = 1                         ' setta primo step del gruppo
            QTPExecGroup += 1                       ' punta al gruppo successivo
            ' Sets a 2 s pause before group 8, which then applies its own 4 s interval.
            TmrExecShow.Interval = 2000             ' aggiorna intervallo di esecuzione timer
        End If
    End Sub
    Private Sub ExecGroup8()
        TmrExecShow.Interval = 4000                  ' aggiorna intervallo di esecuzione timer
        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPStr("Available characters")
            ' Mode &HFF stays on while the raw codes go out and is set back to &H0 on the last
            ' step. Every group sends mode &H0 at its step 1, so jumping away with the scroll bar
            ' still restores it.
            QTPMode(&HFF)
        End If

        Dim QTPTmpVar As Byte
        Dim KrQS As Byte
        ' The first code sent is 16+(QTPExecStep-1)*60. Three rows of 20 cover 60 codes per step,
        ' so steps 1 to 4 show codes 16 to 255. The Byte counter ends at exactly 255 on step 4,
        ' and a fifth step would overflow it.
        QTPTmpVar = (QTPExecStep - 1) * 60 + 15
        QTPPosCur(&H1, &H0)                         ' send posizione cursore alla riga 1 colonna 0
        QTPBuf(0) = &H0
        QTPBuf(1) = &H14
        For KrQS = 1 To 20
            QTPTmpVar += 1
            QTPBuf(KrQS + 1) = QTPTmpVar
        Next
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
        System.Threading.Thread.Sleep(20)
        QTPPosCur(&H2, &H0)                         ' send posizione cursore alla riga 2 colonna 0
        QTPBuf(0) = &H0
        QTPBuf(1) = &H14
        For KrQS = 1 To 20
            QTPTmpVar += 1
            QTPBuf(KrQS + 1) = QTPTmpVar
        Next
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
        System.Threading.Thread.Sleep(20)
        QTPPosCur(&H3, &H0)                         ' send posizione cursore alla riga 3 colonna 0
        QTPBuf(0) = &H0
        QTPBuf(1) = &H14
        For KrQS = 1 To 20
            QTPTmpVar += 1
            QTPBuf(KrQS + 1) = QTPTmpVar
        Next
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)

        If (QTPExecStep < 4) Then
            QTPExecStep += 1                        ' punta al passo successivo
        Else
            QTPMode(&H0)
            QTPExecStep = 1                         ' setta primo step del gruppo
            QTPExecGroup += 1                       ' punta al gruppo successivo
        End If
    End Sub
    Private Sub ExecGroup9()
        TmrExecShow.Interval = 1000                 ' aggiorna intervallo di esecuzione timer

        If (QTPExecStep = &H1) Then
            QTPMode(&H0)
            QTPCurType(&H50)                        ' cursore no
            QTPClear()                              ' send cls to display
            QTPStr("  Cursor commands")
            QTPPosCur(&H1, &H0)                     ' send posizione cursore alla riga 1 colonna 0
            QTPStr("         up")
            QTPPosCur(&H2, &H0)                     ' send posizione cursore alla riga 2 colonna 0
            QTPStr("      left right")
            QTPPosCur(&H3, &H0)                     ' send posizione cursore alla riga 3 colonna 0
            QTPStr("        down")
            QTPPosCur(&H2, &HA)                     ' send posizione cursore alla riga 2 colonna 10
            QTPCurType(&H51)                        ' cursore si
        End If

        ' Starts at row 2, column 10 and moves up 1, left 2, down 2, right 2, up 1, so the cursor
        ' ends where it began.
        Select Case QTPExecStep
            Case Is = &H1
                QTPCurUp()                          ' cursore su
            Case Is = &H2
                QTPCurLf()                          ' cursore sinistra
            Case Is = &H3
                QTPCurLf()                          ' cursore sinistra
            Case Is = &H4
                QTPCurDw()                          ' cursore giu
            Case Is = &H5
                QTPCurDw()                          ' cursore giu
            Case Is = &H6
                QTPCurRg()                          ' cursore destra
            Case Is = &H7
                QTPCurRg()                          ' cursore destra
            Case Is = &H8
                QTPCurUp()                          ' cursore su
            Case Is = &H9
                QTPCurType(&H4F)
        End Select


        If (QTPExecStep < 9) Then
            QTPExecStep += 1                        ' punta al passo successivo
        Else
            QTPExecStep = &H1                       ' setta primo step del gruppo
            ' The show loops without end; only Stop or Exit halts it.
            QTPExecGroup = &H1                      ' torna al primo gruppo
        End If
    End Sub


    '--------------------------------------------------------------------------------
    ' DRIVER QTP
    '--------------------------------------------------------------------------------
    Private Sub QTPEmptyRx()
        ' Repeats read requests and returns only once a read comes back with no data.
        Do
            QTPBuf(0) = 1
            QTPBuf(1) = 0
            CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' legge dato ricevuto dal display
        Loop Until (QTPBuf(0) <= &H0)
    End Sub
    Private Sub QTPClear()
        QTPBuf(0) = &H0
        QTPBuf(1) = &H1
        QTPBuf(2) = &HC
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' send cls to display
    End Sub
    Private Sub QTPBeep()
        QTPBuf(0) = &H0
        QTPBuf(1) = &H1
        QTPBuf(2) = &H7
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' send beep to display
    End Sub
    ''' <summary>
    ''' Row and column are sent offset by 32. For example, row 2, column 16 goes out as &amp;H22,
    ''' &amp;H30. Both are Bytes, and this show passes rows 0 to 3 and columns 0 to 19.
    ''' </summary>
    Private Sub QTPPosCur(ByVal row As Byte, ByVal col As Byte)
        QTPBuf(0) = &H0
        QTPBuf(1) = &H4
        QTPBuf(2) = &H1B
        QTPBuf(3) = &H59
        QTPBuf(4) = row + 32
        QTPBuf(5) = col + 32
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' send posizione cursore
    End Sub
    Private Sub QTPCurType(ByVal cur As Byte)
        QTPBuf(0) = &H0
        QTPBuf(1) = &H2
        QTPBuf(2) = &H1B
        QTPBuf(3) = cur
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' send tipo cursore
    End Sub
    ''' <summary>
    ''' Sends txt as one data frame: QTPBuf(0)=0, QTPBuf(1)=length, then the characters from
    ''' QTPBuf(2). txt must hold 1 to 254 characters. The length is a Byte, so an empty string makes
    ''' the decrement below raise OverflowException, and index 255 is the last slot of the buffer.
    ''' </summary>
    Private Sub QTPStr(ByVal txt As String)
        QTPBuf(0) = &H0
        Dim KrQS As Byte
        Dim QTPTmpVar As Byte
        QTPTmpVar = CByte(txt.Length)
        QTPBuf(1) = QTPTmpVar

        QTPTmpVar -= 1
        For KrQS = 0 To QTPTmpVar
            QTPBuf(KrQS + 2) = Asc(txt.Chars(KrQS))
        Next
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' send stringa dati
    End Sub
    Private Sub QTPMode(ByVal mode As Byte)
        QTPBuf(0) = &H0
        QTPBuf(1) = &H3
        QTPBuf(2) = &H1B
        QTPBuf(3) = &H41
        QTPBuf(4) = mode
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0) ' send type display
    End Sub
    Private Sub QTPCurUp()
        QTPBuf(0) = &H0
        QTPBuf(1) = &H1
        QTPBuf(2) = &H1A
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
    End Sub
    Private Sub QTPCurDw()
        QTPBuf(0) = &H0
        QTPBuf(1) = &H1
        QTPBuf(2) = &HA
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
    End Sub
    Private Sub QTPCurLf()
        QTPBuf(0) = &H0
        QTPBuf(1) = &H1
        QTPBuf(2) = &H15
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
    End Sub
    Private Sub QTPCurRg()
        QTPBuf(0) = &H0
        QTPBuf(1) = &H1
        QTPBuf(2) = &H6
        CommQTP.QTPComm(QTPSelIdName, QTPBuf, 0)
    End Sub


End Class

' The forms share one UI: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a new main window, shown as the program shows it, and leaves no line open.
''' </summary>
Public MustInherit Class MainFormTest
    Implements IDisposable

    Protected ReadOnly Main As New QTPShowMain

    Public Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If CommQTP.Panel IsNot Nothing Then CommQTP.QTPEndComm()
        Main.Dispose()
    End Sub

    ''' <summary>Runs action on the modal dialog of type T once the program shows it.</summary>
    Protected Shared Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        Dim Poll As New Timer With {.Interval = 20}
        AddHandler Poll.Tick, Sub()
                                  Dim Dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                  If Dialog Is Nothing OrElse Not Dialog.Visible Then Return
                                  Poll.Dispose()
                                  action(Dialog)
                              End Sub
        Poll.Start()
    End Sub

    ''' <summary>New setting, then OK with the port, baud and stop-bit items at these indexes.</summary>
    Protected Sub NewSetting(ByVal port As Integer, ByVal baud As Integer, ByVal stopBit As Integer)
        WhenShown(Of QTPCommSet)(Sub(D)
                                     D.ListPortAvail.SelectedIndex = port
                                     D.CBoxBaud.SelectedIndex = baud
                                     D.CBoxStopBit.SelectedIndex = stopBit
                                     D.CmdSetOK.PerformClick()
                                 End Sub)
        Main.BtnSetComm.PerformClick()
    End Sub

    ''' <summary>Raises the show timer's Tick, as the timer does when its interval has passed.</summary>
    Protected Sub Tick(Optional ByVal times As Integer = 1)
        For I As Integer = 1 To times
            Raise(Main.TmrExecShow, "OnTick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>Moves the scroll bar to a group, as the user's drag does.</summary>
    Protected Sub ScrollTo(ByVal group As Integer)
        Main.HScrlBarExecPnt.Value = group
        Raise(Main.HScrlBarExecPnt, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, group))
    End Sub

    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(target, New Object() {args})
    End Sub

    Protected Shared Function PanelRow(ByVal index As Integer) As String
        Return CommQTP.Panel.Row(index)
    End Function

End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form2 as a user does: the real mouse and keyboard of the X display through xdotool,
''' and answers to the modal dialogs that the window opens
''' </summary>
Friend Module Ui
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents watch As Timer
    Private ReadOnly keys As New KeyFilter()
    ''' <summary>
    ''' The dialogs that opened with no answer queued, closed unanswered
    ''' </summary>
    Friend ReadOnly Unexpected As New List(Of String)

    ReadOnly Property Stored As Thlips4D.My.MySettings
        Get
            Return Thlips4D.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Opens the settings window as the program does, under the given culture
    ''' </summary>
    Function OpenForm2(Optional ByVal culture As String = "en-US") As Thlips4D.Form2
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(culture)
        Unexpected.Clear()
        ' Timers and filters belong to the thread that sets them, and a test may run on another.
        If watch IsNot Nothing Then watch.Dispose()
        watch = New Timer With {.Interval = 100}
        watch.Start()
        Application.RemoveMessageFilter(keys)
        Application.AddMessageFilter(keys)
        Dim form As New Thlips4D.Form2()
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' Keeps the window's messages flowing for a while
    ''' </summary>
    Sub Pump(Optional ByVal ms As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Runs xdotool with the given words while the window goes on handling its messages
    ''' </summary>
    Sub Xdo(ByVal words As String)
        Dim p As Process = Process.Start(New ProcessStartInfo("xdotool", words) With {.UseShellExecute = False})
        While Not p.HasExited
            Pump(10)
        End While
        Pump()
    End Sub

    Sub MoveTo(ByVal c As Control, ByVal x As Integer, ByVal y As Integer)
        Dim pt As Point = c.PointToScreen(New Point(x, y))
        Xdo(String.Format("mousemove {0} {1}", pt.X, pt.Y))
    End Sub

    ''' <summary>
    ''' Clicks the middle of a control with the mouse
    ''' </summary>
    Sub Click(ByVal c As Control)
        MoveTo(c, c.Width \ 2, c.Height \ 2)
        Xdo("click 1")
    End Sub

    ''' <summary>
    ''' Types into a control as from the keyboard, over what it held, then presses Return
    ''' </summary>
    Sub TypeInto(ByVal c As Control, ByVal text As String)
        Click(c)
        Xdo("key End" & String.Concat(Enumerable.Repeat(" BackSpace", c.Text.Length)))
        Xdo("type --delay 20 """ & text & """")
        Xdo("key Return")
    End Sub

    ''' <summary>
    ''' Queues answers to the next modal dialogs, one each in the order they open
    ''' </summary>
    Sub WhenDialogs(ByVal ParamArray handlers() As Action(Of Form))
        For Each h In handlers
            answers.Enqueue(h)
        Next
    End Sub

    Private Sub watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watch.Tick
        Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal And f.Visible And Not answered.Contains(f))
        If dialog Is Nothing Then Exit Sub
        answered.Add(dialog)
        If answers.Count > 0 Then
            answers.Dequeue()(dialog)
        Else
            Unexpected.Add(MessageOf(dialog))
            dialog.Close()
        End If
    End Sub

    ''' <summary>
    ''' Whether every queued dialog has been answered
    ''' </summary>
    Function AllAnswered() As Boolean
        Return answers.Count = 0
    End Function

    ''' <summary>
    ''' Every control inside root, at any depth
    ''' </summary>
    Function Inside(ByVal root As Control) As IEnumerable(Of Control)
        Return root.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Inside(c)))
    End Function

    Function Find(Of T As Control)(ByVal root As Control, ByVal match As Func(Of T, Boolean)) As T
        Return Inside(root).OfType(Of T).FirstOrDefault(match)
    End Function

    ''' <summary>
    ''' An answer that clicks the dialog's button of the given text, noting what the dialog said
    ''' </summary>
    Function Press(ByVal text As String, Optional ByVal seen As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(dialog)
                   If seen IsNot Nothing Then seen.Add(MessageOf(dialog))
                   Click(Find(Of Button)(dialog, Function(b) b.Text = text))
               End Sub
    End Function

    ''' <summary>
    ''' The text a message box shows
    ''' </summary>
    Function MessageOf(ByVal dialog As Form) As String
        Dim field As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, dialog.Text, CStr(field.GetValue(dialog)))
    End Function

    ''' <summary>
    ''' An answer to a file dialog: notes the name it offers, types the path as its file name and confirms
    ''' </summary>
    Function ChooseFile(ByVal path As String, Optional ByVal seen As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(dialog)
                   Dim label As Label = Find(Of Label)(dialog, Function(l) l.Text = "File name:")
                   Dim box As ComboBox = Find(Of ComboBox)(dialog, Function(c) c.Top = label.Top)
                   If seen IsNot Nothing Then seen.Add(box.Text)
                   TypeInto(box, path)
               End Sub
    End Function

    ''' <summary>
    ''' Grabs what the screen shows of a control
    ''' </summary>
    Function Snap(ByVal c As Control) As Bitmap
        Pump()
        Dim area As Rectangle = c.RectangleToScreen(c.ClientRectangle)
        Dim shot As New Bitmap(area.Width, area.Height)
        Using g As Graphics = Graphics.FromImage(shot)
            g.CopyFromScreen(area.Location, Point.Empty, area.Size)
        End Using
        Return shot
    End Function
End Module

''' <summary>
''' DoEvents, unlike the program's message loop, hands keys to no form: this hands Escape and Enter
''' to the form's buttons as the loop does
''' </summary>
Friend Class KeyFilter
    Implements IMessageFilter

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Const WM_KEYDOWN As Integer = &H100
        Dim target As Control = Control.FromChildHandle(m.HWnd)
        Return m.Msg = WM_KEYDOWN AndAlso target IsNot Nothing AndAlso target.PreProcessControlMessage(m) = PreProcessControlState.MessageProcessed
    End Function
End Class

''' <summary>
''' Each test starts from the default settings, and its windows are closed after it
''' </summary>
Public MustInherit Class FormTests
    Implements IDisposable

    Public Sub New()
        ' Mono's Reset puts the defaults back only into values already read, and a new test host has read none.
        Dim read As Boolean = Stored.Stack
        Stored.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A test that failed amid a drag leaves no button down for the next.
        Xdo("mouseup 1")
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Pump()
    End Sub
End Class

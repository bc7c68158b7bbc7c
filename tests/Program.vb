''' <summary>
''' Starts Copy++ through its own Main (My.MyApplication) on a UI thread of its own, as the user's
''' start does, waits until it has hidden itself to the tray and clicks the tray icon to show it.
''' Test code runs on that thread, where the My.Forms default instances live; the keyboard and the
''' mouse are driven with xdotool, and the tray is Debian's trayer at the top left of the display.
''' </summary>
Public Class Program
    Implements IDisposable

    Private ReadOnly ui As Thread
    Private ReadOnly main As Form

    Shared Sub New()
        Process.Start("trayer", "--edge top --align left --widthtype pixel --width 200 --height 24")
    End Sub

    Public Sub New()
        ui = New Thread(Sub() My.MyApplication.Main(New String() {}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        main = WaitFor(Function() Application.OpenForms.OfType(Of Copy).FirstOrDefault(Function(f) f.IsHandleCreated))
        WaitFor(Function() Run(Function() Not main.Visible AndAlso My.Forms.Copy.NotifyIcon1.Visible))
        ClickTrayIcon()
    End Sub

    ''' <summary>Clicks the tray icon once it has docked, and waits until the window is shown.</summary>
    Public Sub ClickTrayIcon()
        ' Mono takes the click only after the pointer has entered the icon.
        Xdo("sleep 0.3 mousemove 100 100 sleep 0.1 mousemove 11 11 sleep 0.1 click 1")
        WaitFor(Function() Run(Function() main.Visible AndAlso Not My.Forms.Copy.NotifyIcon1.Visible))
    End Sub

    Public Sub Run(action As Action)
        main.Invoke(action)
    End Sub

    Public Function Run(Of T)(f As Func(Of T)) As T
        Return CType(main.Invoke(f), T)
    End Function

    ''' <summary>Runs an action that opens a modal box, without waiting for it.</summary>
    Public Sub Post(action As Action)
        main.BeginInvoke(action)
    End Sub

    Public Shared Function WaitFor(Of T)(f As Func(Of T), Optional seconds As Integer = 10) As T
        Dim until As Date = Now.AddSeconds(seconds)
        Do
            Dim value As T = f()
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Now > until Then Throw New TimeoutException()
            Thread.Sleep(20)
        Loop
    End Function

    Public Shared Sub Xdo(args As String)
        Process.Start("xdotool", args).WaitForExit()
    End Sub

    ''' <summary>The screen point at (x, y) of a control, for xdotool.</summary>
    Public Function At(control As Func(Of Control), Optional x As Integer = 5, Optional y As Integer = 5) As String
        Dim p As Point = Run(Function() control().PointToScreen(New Point(x, y)))
        Return p.X & " " & p.Y
    End Function

    ''' <summary>Moves the pointer over the control, which gives its window the keyboard focus.</summary>
    Public Sub Point(control As Func(Of Control), Optional x As Integer = 5, Optional y As Integer = 5)
        Xdo("mousemove " & At(control, x, y) & " sleep 0.2")
    End Sub

    ''' <summary>Holds the keys down until the condition holds, then lets them go.</summary>
    Public Sub Hold(keys As String, condition As Func(Of Boolean))
        Xdo("keydown " & keys)
        Try
            WaitFor(Function() Run(condition))
        Finally
            Xdo("keyup " & keys)
        End Try
    End Sub

    ''' <summary>Holds the keys down for a moment, for keys that must change nothing.</summary>
    Public Sub Press(keys As String)
        Xdo("keydown " & keys & " sleep 0.3 keyup " & keys)
    End Sub

    ''' <summary>
    ''' Waits for a message box, answers it with the keys as a user does and returns its text, which
    ''' Mono's MessageBoxForm keeps in its field msgbox_text.
    ''' </summary>
    Public Function Box(keys As String) As String
        Dim form As Form = WaitFor(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible))
        Dim text As String = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
        Point(Function() form, 20, 20)
        Xdo("key " & keys)
        WaitFor(Function() form.IsDisposed OrElse Not form.Visible)
        Return text
    End Function

    ''' <summary>Closes the window with its X button, which ends the program.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not ui.IsAlive Then Return
        ' The program's other windows go first: Mono leaves them on the screen when its thread ends,
        ' and a box a failed test left open would keep the window from closing.
        Post(Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot main AndAlso Not f.InvokeRequired).ToList().ForEach(Sub(f) f.Close()))
        Post(Sub() My.Forms.Copy.ButtonClose.PerformClick())
        ui.Join(10000)
    End Sub
End Class

' Keeps ten clipboard slots in one window and mirrors each of them into the companion form
' Copy___Assist. A timer polls the keyboard. Ctrl plus a digit copies the current clipboard into
' that slot. Ctrl+Shift plus a digit puts a slot back on the clipboard, and Panel1's visibility
' chooses between the ten text slots and the six picture slots. Slot texts pass through
' My.Settings in three places: on close, on load when SaveOn is set, and around Clear All, which
' saves them first so a timed Restore can read them back before the settings are reset.
' Double-clicking a text slot hands it to the Editor form, and clicking a picture slot saves that
' picture to a file.
Imports System.IO
Public Class Copy
    ''' <summary>
    ''' FirstRun guards the one-time default for the editor position in Copy_Load. RestoreTime is
    ''' the number shown on the restore button during the undo countdown. 15 is both its start value
    ''' and the value it is set back to when the countdown ends or is cancelled.
    ''' </summary>
    Dim FirstRun As Short = 0, RestoreTime As Short = 15
    ''' <summary>
    ''' MoveForm and MoveForm_MousePosition carry the drag state from MouseDown through MouseMove to
    ''' MouseUp. Modus is public so another form can read it, and this form only ever assigns it 0,
    ''' 1 or 2.
    ''' </summary>
    Public MoveForm As Boolean, MoveForm_MousePosition As Point, Modus As Short = 0
    ''' <summary>
    ''' TopVal tracks Me.TopMost as 0 for off and 1 for on, and is read only by the topmost toggle
    ''' button.
    ''' </summary>
    Dim TopVal As Short = 0
    ''' <summary>
    ''' Win32 key-state query for the digit keys. The Short it returns is combined with Booleans by
    ''' And, and the If only tests for nonzero. For example, with Ctrl down the Boolean becomes -1
    ''' (all bits set), so -1 And &amp;H8000 And -1 keeps &amp;H8000 and the test passes. With Ctrl
    ''' up the first operand is 0 and the whole value is 0.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short
    ''' <summary>
    ''' TimerCheckInput runs at a 1 ms interval from Copy_Load on and is never stopped, so this
    ''' handler is the hotkey loop for the whole run.
    ''' </summary>
    Private Sub TimerCheckInput_Tick(sender As Object, e As EventArgs) Handles TimerCheckInput.Tick


        ' Control Clipboard Read
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D1) And Not My.Computer.Keyboard.ShiftKeyDown Then
            ' The image test comes first. For slots 1 to 6, an image on the clipboard fills the
            ' picture slot and leaves the text slot as it was. Otherwise the text slot is
            ' overwritten by GetText, which returns an empty string when the clipboard holds no
            ' text, so the slot is cleared in that case.
            If Clipboard.ContainsImage() = True Then
                PictureBox1.Image = My.Computer.Clipboard.GetImage()
                ' Pictures have no TextChanged-style mirror, so this direct assignment is the only
                ' way a captured picture reaches the assistant form.
                Copy___Assist.PictureBox1.Image = My.Computer.Clipboard.GetImage()
            Else
                TextBox1.Text = My.Computer.Clipboard.GetText()
                ' This write and the TextBox1_TextChanged handler both give the assistant the same
                ' text. Removing one still leaves the mirror working.
                Copy___Assist.TextBox1.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        ' Slots 2 to 6 repeat the slot 1 pattern, each with its own picture box and text box pair
        ' in both forms.
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D2) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = True Then
                PictureBox2.Image = My.Computer.Clipboard.GetImage()
                Copy___Assist.PictureBox2.Image = My.Computer.Clipboard.GetImage()
            Else
                TextBox2.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox2.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D3) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = True Then
                PictureBox3.Image = My.Computer.Clipboard.GetImage()
                Copy___Assist.PictureBox3.Image = My.Computer.Clipboard.GetImage()
            Else
                TextBox3.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox3.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D4) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = True Then
                PictureBox4.Image = My.Computer.Clipboard.GetImage()
                Copy___Assist.PictureBox4.Image = My.Computer.Clipboard.GetImage()
            Else
                TextBox4.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox4.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D5) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = True Then
                PictureBox5.Image = My.Computer.Clipboard.GetImage()
                Copy___Assist.PictureBox5.Image = My.Computer.Clipboard.GetImage()
            Else
                TextBox5.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox5.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D6) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = True Then
                PictureBox6.Image = My.Computer.Clipboard.GetImage()
                Copy___Assist.PictureBox6.Image = My.Computer.Clipboard.GetImage()
            Else
                TextBox6.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox6.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D7) And Not My.Computer.Keyboard.ShiftKeyDown Then
            ' Slots 7 to 10 have no picture box. An image on the clipboard is ignored here and the
            ' slot keeps its previous text.
            If Clipboard.ContainsImage() = False Then
                TextBox7.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox7.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D8) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = False Then
                TextBox8.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox8.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D9) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = False Then
                TextBox9.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox9.Text = My.Computer.Clipboard.GetText()
            End If
        End If
        ' The 0 key fills slot 10, which is stored as Copy0 in the settings.
        If My.Computer.Keyboard.CtrlKeyDown And GetAsyncKeyState(Keys.D0) And Not My.Computer.Keyboard.ShiftKeyDown Then
            If Clipboard.ContainsImage() = False Then
                TextBox10.Text = My.Computer.Clipboard.GetText()
                Copy___Assist.TextBox10.Text = My.Computer.Clipboard.GetText()
            End If
        End If


        ' Control Clipboard Write
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            ' The write branch needs Ctrl and Shift together, while every read check above
            ' excludes Shift, so one chord never both reads and writes. Because the timer keeps
            ' polling while the chord is held, the clipboard is set again on each tick until the
            ' keys are released.
            If My.Computer.Keyboard.ShiftKeyDown = True Then
                ' Panel1 hidden means text mode. Ctrl+Shift+1 through Ctrl+Shift+0 send text slots
                ' 1 to 10, with key 0 mapped to TextBox10 as in the read part.
                If GetAsyncKeyState(Keys.D1) And Not Panel1.Visible Then
                    If Not TextBox1.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox1.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D2) And Not Panel1.Visible Then
                    If Not TextBox2.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox2.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D3) And Not Panel1.Visible Then
                    If Not TextBox3.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox3.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D4) And Not Panel1.Visible Then
                    If Not TextBox4.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox4.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D5) And Not Panel1.Visible Then
                    If Not TextBox5.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox5.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D6) And Not Panel1.Visible Then
                    If Not TextBox6.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox6.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D7) And Not Panel1.Visible Then
                    If Not TextBox7.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox7.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D8) And Not Panel1.Visible Then
                    If Not TextBox8.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox8.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D9) And Not Panel1.Visible Then
                    If Not TextBox9.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox9.Text)
                    End If
                End If
                If GetAsyncKeyState(Keys.D0) And Not Panel1.Visible Then
                    If Not TextBox10.Text Is "" Then
                        My.Computer.Clipboard.SetText(TextBox10.Text)
                    End If
                End If
                ' With Panel1 visible the same chords target picture slots 1 to 6. Keys 7, 8, 9
                ' and 0 do nothing in this mode, and a slot whose Image is Nothing leaves the
                ' clipboard untouched.
                If GetAsyncKeyState(Keys.D1) And Panel1.Visible Then
                    If Not PictureBox1.Image Is Nothing Then
                        My.Computer.Clipboard.SetImage(PictureBox1.Image)
                    End If
                End If
                If GetAsyncKeyState(Keys.D2) And Panel1.Visible Then
                    If Not PictureBox2.Image Is Nothing Then
                        My.Computer.Clipboard.SetImage(PictureBox2.Image)
                    End If
                End If
                If GetAsyncKeyState(Keys.D3) And Panel1.Visible Then
                    If Not PictureBox3.Image Is Nothing Then
                        My.Computer.Clipboard.SetImage(PictureBox3.Image)
                    End If
                End If
                If GetAsyncKeyState(Keys.D4) And Panel1.Visible Then
                    If Not PictureBox4.Image Is Nothing Then
                        My.Computer.Clipboard.SetImage(PictureBox4.Image)
                    End If
                End If
                If GetAsyncKeyState(Keys.D5) And Panel1.Visible Then
                    If Not PictureBox5.Image Is Nothing Then
                        My.Computer.Clipboard.SetImage(PictureBox5.Image)
                    End If
                End If
                If GetAsyncKeyState(Keys.D6) And Panel1.Visible Then
                    If Not PictureBox6.Image Is Nothing Then
                        My.Computer.Clipboard.SetImage(PictureBox6.Image)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Copy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With SaveOn set, the slots are refilled from the values Copy_FormClosing stored. Each
        ' assignment fires that box's TextChanged handler, so the assistant form is filled as
        ' well. With SaveOn off, the slots start as the designer left them.
        If My.Settings.SaveOn = True Then
            ButtonSave.Text = "Save on exit ON"
            TextBox10.Text = My.Settings.Copy0
            TextBox9.Text = My.Settings.Copy9
            TextBox8.Text = My.Settings.Copy8
            TextBox7.Text = My.Settings.Copy7
            TextBox6.Text = My.Settings.Copy6
            TextBox5.Text = My.Settings.Copy5
            TextBox4.Text = My.Settings.Copy4
            TextBox3.Text = My.Settings.Copy3
            TextBox2.Text = My.Settings.Copy2
            TextBox1.Text = My.Settings.Copy1
        Else
            ButtonSave.Text = "Save on exit OFF"
        End If
        ' Polling starts here, before the form is hidden, and keeps running while the window sits
        ' in the tray.
        TimerCheckInput.Start()
        ' Both editor coordinates at 0 are treated as never set. The default places the editor 50
        ' pixels right of and 80 below this form's current corner; for example, a form at (300,
        ' 200) gives (350, 280). These values are only assigned here and are kept once a later
        ' My.Settings.Save runs, such as the one in Copy_FormClosing.
        If My.Settings.EditorX = 0 And My.Settings.EditorY = 0 And FirstRun = 0 Then
            FirstRun = 1
            My.Settings.EditorX = Left + 50
            My.Settings.EditorY = Top + 80
        End If
        TimerHideOnLoad.Start()
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so the slot texts are stored through Copy_FormClosing on this path
    ''' too.
    ''' </summary>
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Close()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' The flag is saved at once, so the choice holds for the next start. Copy_FormClosing
        ' saves the slot texts regardless of it.
        If My.Settings.SaveOn = True Then
            My.Settings.SaveOn = False
            ButtonSave.Text = "Save on exit OFF"
        Else
            My.Settings.SaveOn = True
            ButtonSave.Text = "Save on exit ON"
        End If
        My.Settings.Save()
    End Sub

    Private Sub ButtonHowTo_Click(sender As Object, e As EventArgs) Handles ButtonHowTo.Click
        ' Only a Yes answer starts the page through Process.Start, which hands the address to the
        ' system's default handler. Any other answer does nothing.
        Dim result As Integer = MsgBox("Do you want to open webbrowser to visit the 'how to' page?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Visit documentation")
        If result = MsgBoxResult.Yes Then
            Process.Start("https://www.fenrolor.eu/copy++.html#howto")
        Else
            ' Exit
        End If
    End Sub

    ''' <summary>
    ''' Slot texts are written and saved on every close, whatever SaveOn says. SaveOn only decides
    ''' whether Copy_Load reads them back. Pictures are never persisted.
    ''' </summary>
    Private Sub Copy_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' TextBox10 goes to Copy0 to match the Ctrl+0 key, the same pairing Copy_Load and
        ' ButtonRestoreClear_Click use when reading back.
        My.Settings.Copy0 = TextBox10.Text
        My.Settings.Copy1 = TextBox1.Text
        My.Settings.Copy2 = TextBox2.Text
        My.Settings.Copy3 = TextBox3.Text
        My.Settings.Copy4 = TextBox4.Text
        My.Settings.Copy5 = TextBox5.Text
        My.Settings.Copy6 = TextBox6.Text
        My.Settings.Copy7 = TextBox7.Text
        My.Settings.Copy8 = TextBox8.Text
        My.Settings.Copy9 = TextBox9.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Writes the image as a PNG named filename plus .png in the application's folder. The image is
    ''' first drawn without scaling onto a new bitmap of the same width and height, and that bitmap
    ''' is what gets saved. Any exception shows the generic message instead of propagating,
    ''' including a Nothing image, which fails at image.Width, or a folder that cannot be written.
    ''' </summary>
    Public Sub SaveImageCopy(ByVal filename As String, ByVal image As Image)
        Try
            Dim filePath As String = Path.Combine(My.Application.Info.DirectoryPath, filename + ".png")
            Dim bitmap As Bitmap = New Bitmap(image.Width, image.Height)
            Dim g As Graphics = Graphics.FromImage(bitmap)
            ' DrawImageUnscaled places the source at the top-left corner without stretching it to
            ' fit the bitmap.
            g.DrawImageUnscaled(image, Point.Empty)
            ' The Graphics is released before Save, so nothing is still drawing on the bitmap when
            ' it is written out.
            g.Dispose()

            bitmap.Save(filePath, Imaging.ImageFormat.Png)
            bitmap.Dispose()
        Catch ex As Exception
            MsgBox("Error on image export! Error 209!")
        End Try
    End Sub

    ''' <summary>
    ''' Picture slots are emptied in both forms and cannot be brought back. Text slots are saved to
    ''' the settings first and then emptied, and TimerRestoreClear then offers a timed Restore that
    ''' reads those saved texts.
    ''' </summary>
    Private Sub ButtonClearAll_Click(sender As Object, e As EventArgs) Handles ButtonClearAll.Click
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
        PictureBox3.Image = Nothing
        PictureBox4.Image = Nothing
        PictureBox5.Image = Nothing
        PictureBox6.Image = Nothing
        Copy___Assist.PictureBox1.Image = Nothing
        Copy___Assist.PictureBox2.Image = Nothing
        Copy___Assist.PictureBox3.Image = Nothing
        Copy___Assist.PictureBox4.Image = Nothing
        Copy___Assist.PictureBox5.Image = Nothing
        Copy___Assist.PictureBox6.Image = Nothing
        ' The Image1 to Image6 settings are marked with the string Idle alongside the cleared
        ' picture boxes, and are saved together with the texts below.
        My.Settings.Image1 = "Idle"
        My.Settings.Image2 = "Idle"
        My.Settings.Image3 = "Idle"
        My.Settings.Image4 = "Idle"
        My.Settings.Image5 = "Idle"
        My.Settings.Image6 = "Idle"
        ' The texts are saved before the boxes are blanked. This saved copy is the only source
        ' ButtonRestoreClear_Click can restore from.
        My.Settings.Copy0 = TextBox10.Text
        My.Settings.Copy1 = TextBox1.Text
        My.Settings.Copy2 = TextBox2.Text
        My.Settings.Copy3 = TextBox3.Text
        My.Settings.Copy4 = TextBox4.Text
        My.Settings.Copy5 = TextBox5.Text
        My.Settings.Copy6 = TextBox6.Text
        My.Settings.Copy7 = TextBox7.Text
        My.Settings.Copy8 = TextBox8.Text
        My.Settings.Copy9 = TextBox9.Text
        My.Settings.Save()
        ' Blanking through the array fires each box's TextChanged handler, which empties the
        ' assistant form's text slots too.
        Dim TextBoxes As TextBox() = New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
        Dim loopvar As Int16
        For loopvar = 0 To 9
            TextBoxes(loopvar).Text = ""
        Next
        ' The countdown starts here, and its first tick swaps ButtonClearAll for
        ' ButtonRestoreClear.
        TimerRestoreClear.Start()
    End Sub

    Private Sub TimerRestoreClear_Tick(sender As Object, e As EventArgs) Handles TimerRestoreClear.Tick
        ' Ticks with RestoreTime from 15 down to 0 show the number and then decrement it. The
        ' button therefore reads Restore 15 through Restore 0 over 16 ticks, and the 17th tick
        ' finds -1 and ends the offer.
        If RestoreTime >= 0 Then
            ButtonRestoreClear.Visible = True
            ButtonRestoreClear.Enabled = True
            ButtonRestoreClear.Text = "Restore " & RestoreTime
            ButtonClearAll.Visible = False
            ButtonClearAll.Enabled = False
            RestoreTime -= 1
        Else
            ButtonRestoreClear.Visible = False
            ButtonRestoreClear.Enabled = False
            ButtonClearAll.Visible = True
            ButtonClearAll.Enabled = True
            ' RestoreTime returns to 15 so the next Clear All counts from the start again.
            RestoreTime = 15
            ' Reset returns every user setting to its default, not just the slots, so SaveOn and
            ' the editor position are reset too, and the button shows SaveOn's default OFF. After
            ' this the undo has nothing to read.
            My.Settings.Reset()
            ButtonSave.Text = "Save on exit OFF"
            ' Stopping here ensures no later tick can run the settings reset a second time.
            TimerRestoreClear.Stop()
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped before anything else, so the countdown can no longer reach
    ''' My.Settings.Reset. The texts Clear All saved are then copied back into the boxes, and their
    ''' TextChanged handlers refill the assistant. Pictures were never saved, so they stay empty.
    ''' </summary>
    Private Sub ButtonRestoreClear_Click(sender As Object, e As EventArgs) Handles ButtonRestoreClear.Click
        ButtonRestoreClear.Visible = False
        ButtonRestoreClear.Enabled = False
        ButtonClearAll.Visible = True
        ButtonClearAll.Enabled = True
        RestoreTime = 15
        TimerRestoreClear.Stop()
        TextBox10.Text = My.Settings.Copy0
        TextBox9.Text = My.Settings.Copy9
        TextBox8.Text = My.Settings.Copy8
        TextBox7.Text = My.Settings.Copy7
        TextBox6.Text = My.Settings.Copy6
        TextBox5.Text = My.Settings.Copy5
        TextBox4.Text = My.Settings.Copy4
        TextBox3.Text = My.Settings.Copy3
        TextBox2.Text = My.Settings.Copy2
        TextBox1.Text = My.Settings.Copy1
    End Sub

    Private Sub ButtonHide_Click(sender As Object, e As EventArgs) Handles ButtonHide.Click
        ' Hiding leaves every timer running, so the hotkeys keep working. The tray icon is the way
        ' back, through NotifyIcon1_MouseClick.
        Me.Hide()
        NotifyIcon1.Visible = True
    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        ' Any mouse button on the tray icon brings the form back and hides the icon, the reverse
        ' of ButtonHide_Click.
        Me.Show()
        NotifyIcon1.Visible = False
    End Sub

    Private Sub ButtonAbout_Click(sender As Object, e As EventArgs) Handles ButtonAbout.Click
        ' The button stays disabled until TimerAbout finishes, so the slide cannot be restarted
        ' halfway through.
        ButtonAbout.Enabled = False
        ' The panel starts at Top 597 and TimerAbout raises it one pixel per tick until it reaches
        ' -180, which takes 777 ticks.
        PanelAbout.Top = 597
        TimerAbout.Start()
    End Sub
    Private Sub TimerAbout_Tick(sender As Object, e As EventArgs) Handles TimerAbout.Tick
        ' The stop test uses exact equality. It is met because 597 minus whole one-pixel steps
        ' lands exactly on -180; a start value or step that skips past -180 would keep the panel
        ' climbing.
        If PanelAbout.Top = -180 Then
            ButtonAbout.Enabled = True
            TimerAbout.Stop()
        Else
            PanelAbout.Top -= 1
        End If
    End Sub
    ''' <summary>
    ''' A left-button press on the form's own surface, not on a child control, starts a drag. The
    ''' grab point is kept in client coordinates.
    ''' </summary>
    Public Sub MoveForm_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Left Then
            MoveForm = True
            Me.Cursor = Cursors.NoMove2D
            MoveForm_MousePosition = e.Location
        End If
    End Sub
    Public Sub MoveForm_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If MoveForm Then
            ' e.Location is relative to the form. After each move the cursor sits at the grab
            ' point again, so each event adds only the new movement. For example, grabbed at (10,
            ' 10) and moved to (15, 12), the form shifts by (5, 2).
            Me.Location += e.Location - MoveForm_MousePosition
        End If
    End Sub

    Public Sub MoveForm_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        ' Only a left-button release ends the drag, matching the button that started it, and the
        ' cursor shape is put back.
        If e.Button = MouseButtons.Left Then
            MoveForm = False
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' A change to the slot text is copied to the matching assistant box, whether it comes from
        ' a hotkey, Load, Clear All, Restore or typing. TextBox2 to TextBox10 have identical
        ' handlers further down.
        Copy___Assist.TextBox1.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' The three assistant buttons share one spot and only one is visible at a time: Show, then
    ''' Alt, then Close, then back to Show. Modus records the step as 0, 1 or 2, set before Show,
    ''' since the assistant's Load places itself by it.
    ''' </summary>
    Private Sub ButtonAssistant_Click(sender As Object, e As EventArgs) Handles ButtonAssistant.Click
        Modus = 1
        Copy___Assist.Show()
        ButtonAssistant.Visible = False
        ButtonAssistant.Enabled = False
        ButtonCtrlAssistant.Visible = True
        ButtonCtrlAssistant.Enabled = True
    End Sub

    Private Sub ButtonCtrlAssistant_Click(sender As Object, e As EventArgs) Handles ButtonCtrlAssistant.Click
        ButtonCtrlAssistant.Visible = False
        ButtonCtrlAssistant.Enabled = False
        ButtonCloseAssistant.Visible = True
        ButtonCloseAssistant.Enabled = True
        ' Close followed by Show makes the assistant load again with Modus 2. With the form's
        ' default instance, Show after Close builds a fresh instance, so its Load runs once more.
        Copy___Assist.Close()
        Modus = 2
        Copy___Assist.Show()
    End Sub

    Private Sub ButtonCloseAssistant_Click(sender As Object, e As EventArgs) Handles ButtonCloseAssistant.Click
        ButtonCloseAssistant.Visible = False
        ButtonCloseAssistant.Enabled = False
        ButtonAssistant.Visible = True
        ButtonAssistant.Enabled = True
        ' Modus goes back to 0 after the close, so the next ButtonAssistant_Click starts the cycle
        ' again at step 1.
        Copy___Assist.Close()
        Modus = 0
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Mirrors slot 2 into the assistant, like the other TextChanged handlers.
        Copy___Assist.TextBox2.Text = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        Copy___Assist.TextBox3.Text = TextBox3.Text
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        Copy___Assist.TextBox4.Text = TextBox4.Text
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        Copy___Assist.TextBox5.Text = TextBox5.Text
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        Copy___Assist.TextBox6.Text = TextBox6.Text
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        Copy___Assist.TextBox7.Text = TextBox7.Text
    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        Copy___Assist.TextBox8.Text = TextBox8.Text
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        Copy___Assist.TextBox9.Text = TextBox9.Text
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        ' Slot 10 mirrors to the assistant's TextBox10, the box filled by Ctrl+0.
        Copy___Assist.TextBox10.Text = TextBox10.Text
    End Sub

    Private Sub ButtonAutorun_Click(sender As Object, e As EventArgs) Handles ButtonAutorun.Click
        ' Yes writes the machine-wide Run entry pointing at the executable in the application
        ' folder, which Windows starts at sign-in. No sets the same entry to an empty string
        ' rather than removing it. Writing under HKEY_LOCAL_MACHINE needs administrator rights, so
        ' a failure on either path shows the same advice.
        Dim result As Integer = MsgBox("Yes to enable autorun | No to disable autorun", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enable/Disable Autorun")
        If result = MsgBoxResult.Yes Then
            Try
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "copy++", My.Application.Info.DirectoryPath & "\Copy++.exe")
                MsgBox("Autorun has been enabled!", MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("Run copy++ as administrator!", MsgBoxStyle.Information)
            End Try
        Else
            Try
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "copy++", "")
                MsgBox("Autorun has been disabled!", MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("Run copy++ as administrator!", MsgBoxStyle.Information)
            End Try
        End If
    End Sub

    Private Sub ButtonTextShow_Click(sender As Object, e As EventArgs) Handles ButtonTextShow.Click
        ' Switching to text mode hides Panel1 here and in the assistant, which also makes the
        ' Ctrl+Shift chords copy text slots. The assistant shrinks to 72 pixels high without its
        ' picture row.
        ButtonTextShow.Visible = False
        ButtonImageShow.Visible = True
        Panel1.Visible = False
        Copy___Assist.Panel1.Visible = False
        Copy___Assist.Height = 72
    End Sub

    Private Sub ButtonImageShow_Click(sender As Object, e As EventArgs) Handles ButtonImageShow.Click
        ' Image mode shows Panel1 in both forms and grows the assistant to 120 pixels.
        ' Ctrl+Shift+1 to 6 then copy pictures instead of text.
        ButtonTextShow.Visible = True
        ButtonImageShow.Visible = False
        Panel1.Visible = True
        Copy___Assist.Panel1.Visible = True
        Copy___Assist.Height = 120
    End Sub

    Private Sub ButtonTopMost_Click(sender As Object, e As EventArgs) Handles ButtonTopMost.Click
        ' TopVal 0 means not topmost. A gold border marks the topmost state and a white border the
        ' normal one.
        If TopVal = 0 Then
            Me.TopMost = True
            ButtonTopMost.FlatAppearance.BorderColor = Color.Gold
            TopVal = 1
        Else
            Me.TopMost = False
            ButtonTopMost.FlatAppearance.BorderColor = Color.White
            TopVal = 0
        End If
    End Sub

    Private Sub TextBox1_DoubleClick(sender As Object, e As EventArgs) Handles TextBox1.DoubleClick
        ' The Editor is closed first so it is reopened for this slot. It is then filled with the
        ' slot text, a caption, and the slot number 1, which is converted to text for
        ' Label_TextBoxID.
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox1.Text
        Editor.LabelTextBox.Text = "Copy Nr.1"
        Editor.Label_TextBoxID.Text = 1
        Editor.Show()
        ' The position is applied after Show, from the EditorX and EditorY settings that Copy_Load
        ' defaults on first run.
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        ' The slot box stays disabled while its text is open in the editor, and this form itself
        ' never enables it again.
        TextBox1.Enabled = False
    End Sub

    Private Sub TextBox2_DoubleClick(sender As Object, e As EventArgs) Handles TextBox2.DoubleClick
        ' Same steps as TextBox1_DoubleClick, for slot 2.
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox2.Text
        Editor.LabelTextBox.Text = "Copy Nr.2"
        Editor.Label_TextBoxID.Text = 2
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox2.Enabled = False
    End Sub

    Private Sub TextBox3_DoubleClick(sender As Object, e As EventArgs) Handles TextBox3.DoubleClick
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox3.Text
        Editor.LabelTextBox.Text = "Copy Nr.3"
        Editor.Label_TextBoxID.Text = 3
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox3.Enabled = False
    End Sub

    Private Sub TextBox4_DoubleClick(sender As Object, e As EventArgs) Handles TextBox4.DoubleClick
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox4.Text
        Editor.LabelTextBox.Text = "Copy Nr.4"
        Editor.Label_TextBoxID.Text = 4
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox4.Enabled = False
    End Sub

    Private Sub TextBox5_DoubleClick(sender As Object, e As EventArgs) Handles TextBox5.DoubleClick
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox5.Text
        Editor.LabelTextBox.Text = "Copy Nr.5"
        Editor.Label_TextBoxID.Text = 5
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox5.Enabled = False
    End Sub

    Private Sub TextBox6_DoubleClick(sender As Object, e As EventArgs) Handles TextBox6.DoubleClick
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox6.Text
        Editor.LabelTextBox.Text = "Copy Nr.6"
        Editor.Label_TextBoxID.Text = 6
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox6.Enabled = False
    End Sub

    Private Sub TextBox7_DoubleClick(sender As Object, e As EventArgs) Handles TextBox7.DoubleClick
        ' Same steps for slot 7. Slots 7 to 10 can only ever hold text, since they have no picture
        ' box.
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox7.Text
        Editor.LabelTextBox.Text = "Copy Nr.7"
        Editor.Label_TextBoxID.Text = 7
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox7.Enabled = False
    End Sub

    Private Sub TextBox8_DoubleClick(sender As Object, e As EventArgs) Handles TextBox8.DoubleClick
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox8.Text
        Editor.LabelTextBox.Text = "Copy Nr.8"
        Editor.Label_TextBoxID.Text = 8
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox8.Enabled = False
    End Sub

    Private Sub TextBox9_DoubleClick(sender As Object, e As EventArgs) Handles TextBox9.DoubleClick
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox9.Text
        Editor.LabelTextBox.Text = "Copy Nr.9"
        Editor.Label_TextBoxID.Text = 9
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox9.Enabled = False
    End Sub

    Private Sub TextBox10_DoubleClick(sender As Object, e As EventArgs) Handles TextBox10.DoubleClick
        ' Slot 10 passes 10 as its number and caption here, although its setting is named Copy0.
        Editor.Close()
        Editor.RichTextBoxEditor.Text = TextBox10.Text
        Editor.LabelTextBox.Text = "Copy Nr.10"
        Editor.Label_TextBoxID.Text = 10
        Editor.Show()
        Editor.Left = My.Settings.EditorX
        Editor.Top = My.Settings.EditorY
        TextBox10.Enabled = False
    End Sub

    ''' <summary>
    ''' FilterIndex is 1-based: 1 saves JPEG, 2 saves BMP, and anything else saves PNG. Any
    ''' exception while saving also lands in the catch and shows its own message.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try
            ' A click on an empty picture slot only shows a message, and no dialog opens.
            If PictureBox1.Image Is Nothing Then
                MsgBox("No image to be saved!", MsgBoxStyle.Information)
            Else
                Dim dlg As New SaveFileDialog
                dlg.Filter = "Jpg Image|*.jpg|Bmp Image|*.bmp|Png Image|*.png"
                dlg.FileName = "Untitled"
                dlg.AddExtension = True
                ' Cancelling the dialog skips saving. The dialog is disposed after either answer,
                ' as long as no exception was raised.
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FilterIndex = 1 Then
                        ' The format follows the chosen filter entry, not the typed extension. A
                        ' name ending in .png saved with the Jpg filter is still JPEG data, and
                        ' AddExtension adds an extension only when the name has none.
                        PictureBox1.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf dlg.FilterIndex = 2 Then
                        PictureBox1.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Else
                        PictureBox1.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                End If
                dlg.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same save flow as PictureBox1_Click, for picture slot 2.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Try
            If PictureBox2.Image Is Nothing Then
                MsgBox("No image to be saved!", MsgBoxStyle.Information)
            Else
                Dim dlg As New SaveFileDialog
                dlg.Filter = "Jpg Image|*.jpg|Bmp Image|*.bmp|Png Image|*.png"
                dlg.FileName = "Untitled"
                dlg.AddExtension = True
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FilterIndex = 1 Then
                        PictureBox2.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf dlg.FilterIndex = 2 Then
                        PictureBox2.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Else
                        PictureBox2.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                End If
                dlg.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same save flow, for picture slot 3, with the same 1-based FilterIndex choice.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try
            If PictureBox3.Image Is Nothing Then
                MsgBox("No image to be saved!", MsgBoxStyle.Information)
            Else
                Dim dlg As New SaveFileDialog
                dlg.Filter = "Jpg Image|*.jpg|Bmp Image|*.bmp|Png Image|*.png"
                dlg.FileName = "Untitled"
                dlg.AddExtension = True
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FilterIndex = 1 Then
                        PictureBox3.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf dlg.FilterIndex = 2 Then
                        PictureBox3.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Else
                        PictureBox3.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                End If
                dlg.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same save flow, for picture slot 4.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Try
            If PictureBox4.Image Is Nothing Then
                MsgBox("No image to be saved!", MsgBoxStyle.Information)
            Else
                Dim dlg As New SaveFileDialog
                dlg.Filter = "Jpg Image|*.jpg|Bmp Image|*.bmp|Png Image|*.png"
                dlg.FileName = "Untitled"
                dlg.AddExtension = True
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FilterIndex = 1 Then
                        PictureBox4.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf dlg.FilterIndex = 2 Then
                        PictureBox4.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Else
                        PictureBox4.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                End If
                dlg.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same save flow, for picture slot 5.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Try
            If PictureBox5.Image Is Nothing Then
                MsgBox("No image to be saved!", MsgBoxStyle.Information)
            Else
                Dim dlg As New SaveFileDialog
                dlg.Filter = "Jpg Image|*.jpg|Bmp Image|*.bmp|Png Image|*.png"
                dlg.FileName = "Untitled"
                dlg.AddExtension = True
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FilterIndex = 1 Then
                        PictureBox5.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf dlg.FilterIndex = 2 Then
                        PictureBox5.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Else
                        PictureBox5.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                End If
                dlg.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same save flow, for picture slot 6, the last picture slot and the last one the Ctrl+Shift
    ''' chords reach.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Try
            If PictureBox6.Image Is Nothing Then
                MsgBox("No image to be saved!", MsgBoxStyle.Information)
            Else
                Dim dlg As New SaveFileDialog
                dlg.Filter = "Jpg Image|*.jpg|Bmp Image|*.bmp|Png Image|*.png"
                dlg.FileName = "Untitled"
                dlg.AddExtension = True
                If dlg.ShowDialog() = DialogResult.OK Then
                    If dlg.FilterIndex = 1 Then
                        PictureBox6.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf dlg.FilterIndex = 2 Then
                        PictureBox6.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Else
                        PictureBox6.Image.Save(dlg.FileName, System.Drawing.Imaging.ImageFormat.Png)
                    End If
                End If
                dlg.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once. Hiding from Copy_Load would not stick, since the form is shown after Load
    ''' returns.
    ''' </summary>
    Private Sub TimerHideOnLoad_Tick(sender As Object, e As EventArgs) Handles TimerHideOnLoad.Tick
        ' The form is hidden and the tray icon shown, so the program starts in the tray while the
        ' polling timer started in Copy_Load keeps running.
        Me.Hide()
        Me.Opacity = 100
        NotifyIcon1.Visible = True
        TimerHideOnLoad.Stop()
    End Sub
End Class

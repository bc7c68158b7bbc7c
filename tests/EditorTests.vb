''' <summary>
''' Checks the editor window that opens on a double-clicked slot and writes each edit back to that
''' slot and to the assistant. OpenSlot double-clicks with real pointer events and waits for the
''' editor; the tests then drive its buttons on the UI thread and read both forms back. The open
''' slot is disabled while the editor holds it, and AllSlotsEnabled confirms that closing releases
''' it.
''' </summary>
Public Class EditorTests
    Private Shared Sub OpenSlot(p As Program, slot As Func(Of Control))
        ' Two clicks 80 ms apart at 30,8 inside the box make a real double-click, which
        ' PerformClick cannot raise.
        Program.Xdo("mousemove " & p.At(slot, 30, 8) & " click --repeat 2 --delay 80 1")
        Program.WaitFor(Function() p.Run(Function() My.Forms.Editor.Visible))
    End Sub

    Private Shared Function AllSlotsEnabled(p As Program) As Boolean
        ' Looking the slots up by name covers TextBox1 to TextBox10 without naming each one.
        Return p.Run(Function() Enumerable.Range(1, 10).All(Function(i) My.Forms.Copy.Controls("TextBox" & i).Enabled))
    End Function

    <Fact>
    Public Sub DoubleClickOpensTheSlotInTheEditorWhichWritesEveryEditBack()
        Using p As New Program()
            ' The text is set before opening, so the editor's first load from the slot can be
            ' checked.
            p.Run(Sub() My.Forms.Copy.TextBox3.Text = "three")
            OpenSlot(p, Function() My.Forms.Copy.TextBox3)
            Assert.Equal("Copy Nr.3", p.Run(Function() My.Forms.Editor.LabelTextBox.Text))
            Assert.Equal("three", p.Run(Function() My.Forms.Editor.RichTextBoxEditor.Text))
            Assert.False(p.Run(Function() My.Forms.Copy.TextBox3.Enabled))
            p.Run(Sub() My.Forms.Editor.RichTextBoxEditor.Text = "edited")
            Assert.Equal("edited", p.Run(Function() My.Forms.Copy.TextBox3.Text))
            ' The same edit must also reach the assistant's copy of slot 3.
            Assert.Equal("edited", p.Run(Function() My.Forms.Copy___Assist.TextBox3.Text))
            p.Run(Sub() My.Forms.Editor.ButtonClose.PerformClick())
            Assert.True(AllSlotsEnabled(p))
        End Using
    End Sub

    <Fact>
    Public Sub OpeningAnotherSlotClosesTheEditorOfTheFirst()
        Using p As New Program()
            OpenSlot(p, Function() My.Forms.Copy.TextBox1)
            OpenSlot(p, Function() My.Forms.Copy.TextBox10)
            Assert.Equal("Copy Nr.10", p.Run(Function() My.Forms.Editor.LabelTextBox.Text))
            ' Opening slot 10 while slot 1 is held re-enables TextBox1, so only one slot is locked
            ' at a time.
            Assert.True(p.Run(Function() My.Forms.Copy.TextBox1.Enabled AndAlso Not My.Forms.Copy.TextBox10.Enabled))
            p.Run(Sub() My.Forms.Editor.RichTextBoxEditor.Text = "ten")
            Assert.Equal("ten", p.Run(Function() My.Forms.Copy.TextBox10.Text))
            p.Run(Sub() My.Forms.Editor.Close())
        End Using
    End Sub

    <Fact>
    Public Sub AnEditorWithoutASlotWritesIntoNone()
        Using p As New Program()
            ' All ten texts are joined with "|", so a change in any slot shows up in one
            ' comparison.
            Dim slots As Func(Of String) = Function() String.Join("|", Enumerable.Range(1, 10).Select(Function(i) My.Forms.Copy.Controls("TextBox" & i).Text))
            Dim before As String = p.Run(slots)
            ' This editor was never opened from a slot, so an edit must leave all ten slots as
            ' they were.
            p.Run(Sub() My.Forms.Editor.RichTextBoxEditor.Text = "nowhere")
            Assert.Equal(before, p.Run(slots))
        End Using
    End Sub

    <Fact>
    Public Sub UndoRedoCopyAndPasteWorkOnTheEditedText()
        Using p As New Program()
            ' The slot is emptied so the first Copy below runs with nothing in the editor.
            p.Run(Sub() My.Forms.Copy.TextBox5.Text = "")
            OpenSlot(p, Function() My.Forms.Copy.TextBox5)
            ' Copy with nothing in the editor leaves the clipboard as it was.
            p.Run(Sub()
                      Clipboard.SetText("before")
                      My.Forms.Editor.ButtonCopy.PerformClick()
                  End Sub)
            Assert.Equal("before", p.Run(Function() Clipboard.GetText()))
            ' Real keystrokes go through the box's own input, and WaitFor covers the delay before
            ' the slot follows.
            Program.Xdo("mousemove " & p.At(Function() My.Forms.Editor.RichTextBoxEditor, 30, 30) & " click 1 type typed")
            Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.TextBox5.Text = "typed"))
            p.Run(Sub() My.Forms.Editor.ButtonUndo.PerformClick())
            ' Undo takes the typed word back out, and the slot follows the editor to empty.
            Assert.Equal("", p.Run(Function() My.Forms.Copy.TextBox5.Text))
            p.Run(Sub() My.Forms.Editor.ButtonRedo.PerformClick())
            Assert.Equal("typed", p.Run(Function() My.Forms.Copy.TextBox5.Text))
            p.Run(Sub()
                      Clipboard.SetText(" pasted")
                      My.Forms.Editor.ButtonPaste.PerformClick()
                  End Sub)
            ' The expected "typed pasted" shows the paste landing after the typed word rather than
            ' replacing it.
            Assert.Equal("typed pasted", p.Run(Function() My.Forms.Copy.TextBox5.Text))
            p.Run(Sub()
                      Clipboard.SetText("before")
                      My.Forms.Editor.ButtonCopy.PerformClick()
                  End Sub)
            ' With text now in the editor, Copy does overwrite the clipboard.
            Assert.Equal("typed pasted", p.Run(Function() Clipboard.GetText()))
            p.Run(Sub() My.Forms.Editor.Close())
        End Using
    End Sub

    <Fact>
    Public Sub TopTogglesTheEditorAndDraggingItIsRememberedForTheNextOpening()
        Using p As New Program()
            OpenSlot(p, Function() My.Forms.Copy.TextBox2)
            p.Run(Sub() My.Forms.Editor.ButtonTopMost.PerformClick())
            Assert.True(p.Run(Function() My.Forms.Editor.TopMost AndAlso My.Forms.Editor.ButtonTopMost.FlatAppearance.BorderColor = Color.Gold))
            p.Run(Sub() My.Forms.Editor.ButtonTopMost.PerformClick())
            Assert.True(p.Run(Function() Not My.Forms.Editor.TopMost AndAlso My.Forms.Editor.ButtonTopMost.FlatAppearance.BorderColor = Color.White))
            Dim start As Point = p.Run(Function() My.Forms.Editor.Location)
            ' Pressing at 250,25 and moving by 20,10 then 10,10 should shift the editor by 30,20.
            Program.Xdo("mousemove " & p.At(Function() My.Forms.Editor, 250, 25) & " mousedown 1 mousemove_relative 20 10 mousemove_relative 10 10 mouseup 1")
            Dim moved As Point = start + New Size(30, 20)
            ' Location and the EditorX and EditorY settings are polled together, since the move
            ' can arrive after xdotool returns.
            Program.WaitFor(Function() p.Run(Function() My.Forms.Editor.Location = moved AndAlso My.Settings.EditorX = moved.X AndAlso My.Settings.EditorY = moved.Y))
            p.Run(Sub() My.Forms.Editor.Close())
            ' A different slot is opened, so the restored position comes from the settings and not
            ' from the slot.
            OpenSlot(p, Function() My.Forms.Copy.TextBox4)
            Assert.Equal(moved, p.Run(Function() My.Forms.Editor.Location))
            p.Run(Sub() My.Forms.Editor.Close())
        End Using
    End Sub
End Class

''' <summary>
''' Checks the Ctrl+digit and Ctrl+Shift+digit hotkeys with real key events sent while the pointer
''' rests on the main window. Hold keeps the keys down until the expected change shows; Press holds
''' them briefly where nothing may change.
''' </summary>
Public Class HotkeyTests
    <Fact>
    Public Sub CtrlDigitPutsTheClipboardTextIntoTheSlotOfThatDigit()
        Using p As New Program()
            p.Run(Sub()
                      My.Forms.Copy.TextBox2.Text = ""
                      Clipboard.SetText("captured")
                  End Sub)
            p.Point(Function() My.Forms.Copy)
            ' Ctrl+1 must fill both TextBox1 and the assistant's copy of it.
            p.Hold("ctrl+1", Function() My.Forms.Copy.TextBox1.Text = "captured" AndAlso My.Forms.Copy___Assist.TextBox1.Text = "captured")
            ' Digit 0 maps to the tenth slot, TextBox10.
            p.Hold("ctrl+0", Function() My.Forms.Copy.TextBox10.Text = "captured" AndAlso My.Forms.Copy___Assist.TextBox10.Text = "captured")
            ' TextBox2 was emptied first, so its staying empty shows each hotkey reaches only its
            ' own slot.
            Assert.Equal("", p.Run(Function() My.Forms.Copy.TextBox2.Text))
        End Using
    End Sub

    <Fact>
    Public Sub CtrlShiftDigitPutsTheSlotTextOnTheClipboard()
        Using p As New Program()
            p.Run(Sub() My.Forms.Copy.TextBox2.Text = "slot two")
            p.Point(Function() My.Forms.Copy)
            p.Hold("ctrl+shift+2", Function() Clipboard.GetText() = "slot two")
        End Using
    End Sub

    <Fact>
    Public Sub CtrlShiftDigitCopiesNothingFromAnEmptySlotNorTextInTheImageView()
        Using p As New Program()
            p.Run(Sub()
                      My.Forms.Copy.TextBox3.Text = ""
                      My.Forms.Copy.TextBox7.Text = "seven"
                      Clipboard.SetText("unchanged")
                  End Sub)
            p.Point(Function() My.Forms.Copy)
            ' Shift also keeps Ctrl+3 from capturing the clipboard into the empty slot.
            p.Press("ctrl+shift+3")
            p.Run(Sub() My.Forms.Copy.ButtonImageShow.PerformClick())
            ' In the image view, Ctrl+Shift+7 must not copy TextBox7's text even though it holds
            ' "seven".
            p.Press("ctrl+shift+7")
            Assert.Equal("unchanged", p.Run(Function() Clipboard.GetText()))
            ' Slot 3 staying empty shows Ctrl+Shift+3 did not fall through to the Ctrl+3 capture.
            Assert.Equal("", p.Run(Function() My.Forms.Copy.TextBox3.Text))
        End Using
    End Sub
End Class

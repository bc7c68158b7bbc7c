''' <summary>
''' Checks the main window's own buttons: hiding to the tray, saving texts on exit, Clear All with
''' its restore countdown, the text and picture views, top-most, the about panel, dragging and
''' saving an image copy. Each Using block starts the program afresh and ends it by closing the
''' window, so settings written in one block are what the next start reads.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub HidesItselfToTheTrayAndTheTrayIconShowsIt()
        ' The start has hidden the window on the first TimerHideOnLoad tick and clicked the tray icon.
        Using p As New Program()
            ' The tray start leaves the window fully opaque once it is shown again.
            Assert.Equal(1.0, p.Run(Function() My.Forms.Copy.Opacity))
            p.Run(Sub() My.Forms.Copy.ButtonHide.PerformClick())
            Assert.True(p.Run(Function() Not My.Forms.Copy.Visible AndAlso My.Forms.Copy.NotifyIcon1.Visible))
            p.ClickTrayIcon()
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWritesTheTextsWhichTheNextStartReadsOnlyWhileSaveOnExitIsOn()
        For Each saveOn In {True, False}
            Using p As New Program()
                ' ButtonSave toggles SaveOn, so it is clicked only when the setting differs;
                ' Reload then shows the toggle was persisted and not just held in memory.
                p.Run(Sub() If My.Settings.SaveOn <> saveOn Then My.Forms.Copy.ButtonSave.PerformClick())
                p.Run(Sub() My.Settings.Reload())
                Assert.Equal(saveOn, p.Run(Function() My.Settings.SaveOn))
                p.Run(Sub() My.Forms.Copy.TextBox10.Text = "kept")
            End Using
            Using p As New Program()
                ' Copy0 holds TextBox10's text in both rounds, so closing always writes it, and
                ' SaveOn decides only whether the next start puts it back into the slot.
                Assert.Equal("kept", p.Run(Function() My.Settings.Copy0))
                Assert.Equal(If(saveOn, "kept", ""), p.Run(Function() My.Forms.Copy.TextBox10.Text))
                Assert.Equal(If(saveOn, "Save on exit ON", "Save on exit OFF"), p.Run(Function() My.Forms.Copy.ButtonSave.Text))
                ' Emptying the slot here makes this close write an empty Copy0 for the starts that
                ' follow.
                p.Run(Sub() My.Forms.Copy.TextBox10.Text = "")
            End Using
        Next
    End Sub

    ''' <summary>
    ''' After one countdown, this clears once more and restores at once, checking the count starts
    ''' again from 15 rather than where the last one stopped.
    ''' </summary>
    Private Shared Sub NextClearCountsFrom15(p As Program)
        p.Run(Sub() My.Forms.Copy.ButtonClearAll.PerformClick())
        Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.ButtonRestoreClear.Text = "Restore 15"))
        p.Run(Sub() My.Forms.Copy.ButtonRestoreClear.PerformClick())
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheSlotsAndRestoreBringsTheTextsBack()
        Using p As New Program()
            p.Run(Sub()
                      My.Forms.Copy.TextBox1.Text = "one"
                      My.Forms.Copy.PictureBox1.Image = New Bitmap(4, 4)
                      My.Forms.Copy.ButtonClearAll.PerformClick()
                  End Sub)
            ' Clear All empties the assistant's slot and the picture slots as well as the main
            ' texts.
            Assert.True(p.Run(Function() My.Forms.Copy.TextBox1.Text = "" AndAlso My.Forms.Copy___Assist.TextBox1.Text = "" AndAlso My.Forms.Copy.PictureBox1.Image Is Nothing))
            For Each count In {"Restore 15", "Restore 14"}
                ' Seeing 15 and then 14 shows the count falling one step at a time while Restore
                ' stands in for Clear All.
                Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.ButtonRestoreClear.Visible AndAlso My.Forms.Copy.ButtonRestoreClear.Text = count AndAlso Not My.Forms.Copy.ButtonClearAll.Visible))
            Next
            p.Run(Sub() My.Forms.Copy.ButtonRestoreClear.PerformClick())
            ' Restoring brings the text back and swaps the two buttons again.
            Assert.True(p.Run(Function() My.Forms.Copy.TextBox1.Text = "one" AndAlso My.Forms.Copy.ButtonClearAll.Visible AndAlso Not My.Forms.Copy.ButtonRestoreClear.Visible))
            NextClearCountsFrom15(p)
        End Using
    End Sub

    <Fact>
    Public Sub TheEndOfTheRestoreCountdownResetsAllSettings()
        Using p As New Program()
            ' SaveOn is turned on first, so its being off afterwards can only come from the reset.
            p.Run(Sub() If Not My.Settings.SaveOn Then My.Forms.Copy.ButtonSave.PerformClick())
            p.Run(Sub() My.Forms.Copy.ButtonClearAll.PerformClick())
            ' The countdown is given 20 seconds to reach 0, then 3 more for the buttons to swap
            ' back.
            Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.ButtonRestoreClear.Text = "Restore 0"), 20)
            Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.ButtonClearAll.Visible AndAlso Not My.Forms.Copy.ButtonRestoreClear.Visible), 3)
            Assert.False(p.Run(Function() My.Settings.SaveOn))
            NextClearCountsFrom15(p)
        End Using
    End Sub

    <Fact>
    Public Sub TheViewButtonsSwitchTheWindowAndTheAssistantBetweenTextsAndPictures()
        Using p As New Program()
            p.Run(Sub() My.Forms.Copy.ButtonAssistant.PerformClick())
            p.Run(Sub() My.Forms.Copy.ButtonImageShow.PerformClick())
            Assert.True(p.Run(Function() My.Forms.Copy.Panel1.Visible AndAlso My.Forms.Copy.ButtonTextShow.Visible AndAlso Not My.Forms.Copy.ButtonImageShow.Visible))
            ' The picture view also makes the assistant show its panel at the taller 120 height;
            ' the text view below brings it back to 72.
            Assert.True(p.Run(Function() My.Forms.Copy___Assist.Panel1.Visible AndAlso My.Forms.Copy___Assist.Height = 120))
            p.Run(Sub() My.Forms.Copy.ButtonTextShow.PerformClick())
            Assert.True(p.Run(Function() Not My.Forms.Copy.Panel1.Visible AndAlso Not My.Forms.Copy.ButtonTextShow.Visible AndAlso My.Forms.Copy.ButtonImageShow.Visible))
            Assert.True(p.Run(Function() Not My.Forms.Copy___Assist.Panel1.Visible AndAlso My.Forms.Copy___Assist.Height = 72))
        End Using
    End Sub

    <Fact>
    Public Sub TopTogglesTopMostWithAGoldBorder()
        Using p As New Program()
            p.Run(Sub() My.Forms.Copy.ButtonTopMost.PerformClick())
            Assert.True(p.Run(Function() My.Forms.Copy.TopMost AndAlso My.Forms.Copy.ButtonTopMost.FlatAppearance.BorderColor = Color.Gold))
            p.Run(Sub() My.Forms.Copy.ButtonTopMost.PerformClick())
            Assert.True(p.Run(Function() Not My.Forms.Copy.TopMost AndAlso My.Forms.Copy.ButtonTopMost.FlatAppearance.BorderColor = Color.White))
        End Using
    End Sub

    <Fact>
    Public Sub AboutScrollsThePanelUpAndDisablesTheButtonUntilItHasPassed()
        Using p As New Program()
            p.Run(Sub() My.Forms.Copy.ButtonAbout.PerformClick())
            Assert.False(p.Run(Function() My.Forms.Copy.ButtonAbout.Enabled))
            ' The button stays disabled for the whole scroll, up to 60 seconds, and comes back
            ' with PanelAbout at -180.
            Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.ButtonAbout.Enabled), 60)
            Assert.Equal(-180, p.Run(Function() My.Forms.Copy.PanelAbout.Top))
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTheWindowMovesIt()
        Using p As New Program()
            Dim start As Point = p.Run(Function() My.Forms.Copy.Location)
            Program.Xdo("mousemove " & p.At(Function() My.Forms.Copy, 300, 80) & " mousedown 1 mousemove_relative 20 10 mousemove_relative 20 20 mouseup 1")
            ' The two moves, 20,10 and 20,20, add up to the expected shift of 40,30.
            Program.WaitFor(Function() p.Run(Function() My.Forms.Copy.Location = start + New Size(40, 30)))
        End Using
    End Sub

    <Fact>
    Public Sub SaveImageCopySavesAPngCopyInTheProgramFolder()
        Dim image As New Bitmap(3, 2)
        image.SetPixel(1, 1, Color.Red)
        ' SaveImageCopy writes the name plus ".png" beside the assembly, whatever the current
        ' folder.
        Dim saved As String = Path.Combine(Path.GetDirectoryName(GetType(Copy).Assembly.Location), "image-copy.png")
        ' Deleting first ensures the bitmap read below is the file this run wrote.
        File.Delete(saved)
        Using p As New Program()
            p.Run(Sub() My.Forms.Copy.SaveImageCopy("image-copy", image))
            Using copy As New Bitmap(saved)
                ' RawFormat shows the copy was written as PNG, and the red pixel at 1,1 shows its
                ' content survived.
                Assert.Equal(Imaging.ImageFormat.Png.Guid, copy.RawFormat.Guid)
                Assert.Equal(image.Size, copy.Size)
                Assert.Equal(Color.Red.ToArgb(), copy.GetPixel(1, 1).ToArgb())
            End Using
            ' Post is used because a missing image ends in a modal error box, which would block
            ' Invoke.
            p.Post(Sub() My.Forms.Copy.SaveImageCopy("no-image", Nothing))
            Assert.Equal("Error on image export! Error 209!", p.Box("Return"))
        End Using
    End Sub
End Class

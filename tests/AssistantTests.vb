''' <summary>
''' Drives the assistant strip through the main window's buttons and checks where it lands and what
''' it shows. Every click and every check runs on the UI thread through Program.Run, so the My.Forms
''' default instances it reads are the ones the program uses. The first test cycles Modus through 1,
''' 2, 0 and back to 1 while the three assistant buttons swap visibility. The second fills slots
''' before and after the strip first opens, then checks that the instance ButtonCtrlAssistant makes
''' anew still carries them.
''' </summary>
Public Class AssistantTests
    <Fact>
    Public Sub ShowAltAndCloseCycleTheAssistantBetweenTheTopAndTheBottomOfTheScreen()
        Using p As New Program()
            Dim area As Rectangle = p.Run(Function() Screen.PrimaryScreen.WorkingArea)
            ' Width is read from the strip itself, so the centring check holds for any designer
            ' width; a 1920-wide area at Left 0 and a 400-wide strip give Left 760.
            Dim shownAt As Func(Of Integer, Boolean) = Function(top) My.Forms.Copy___Assist.Visible AndAlso My.Forms.Copy___Assist.Top = top AndAlso
                My.Forms.Copy___Assist.Left = area.Left + (area.Width - My.Forms.Copy___Assist.Width) \ 2
            p.Run(Sub() My.Forms.Copy.ButtonAssistant.PerformClick())
            Assert.True(p.Run(Function() My.Forms.Copy.Modus = 1 AndAlso shownAt(area.Top) AndAlso My.Forms.Copy.ButtonCtrlAssistant.Visible AndAlso Not My.Forms.Copy.ButtonAssistant.Visible))
            p.Run(Sub() My.Forms.Copy.ButtonCtrlAssistant.PerformClick())
            ' The expected Top is taken from the strip's current Height, so the bottom check holds
            ' in either view.
            Assert.True(p.Run(Function() My.Forms.Copy.Modus = 2 AndAlso shownAt(area.Bottom - My.Forms.Copy___Assist.Height) AndAlso My.Forms.Copy.ButtonCloseAssistant.Visible AndAlso Not My.Forms.Copy.ButtonCtrlAssistant.Visible))
            p.Run(Sub() My.Forms.Copy.ButtonCloseAssistant.PerformClick())
            Assert.True(p.Run(Function() My.Forms.Copy.Modus = 0 AndAlso Not My.Forms.Copy___Assist.Visible AndAlso My.Forms.Copy.ButtonAssistant.Visible AndAlso Not My.Forms.Copy.ButtonCloseAssistant.Visible))
            p.Run(Sub() My.Forms.Copy.ButtonAssistant.PerformClick())
            ' A second press starts again at the top, so closing has reset Modus to 0 rather than
            ' leaving it at 2.
            Assert.True(p.Run(Function() My.Forms.Copy.Modus = 1 AndAlso shownAt(area.Top)))
        End Using
    End Sub

    <Fact>
    Public Sub TheAssistantMirrorsTheSlotsAlsoAfterAltHasMadeItAnew()
        Dim picture As New Bitmap(4, 4)
        Using p As New Program()
            p.Run(Sub()
                      ' TextBox4 is set before the strip exists and TextBox5 only after, so the
                      ' second can reach the strip only if the new instance copies the slots
                      ' again.
                      My.Forms.Copy.TextBox4.Text = "four"
                      My.Forms.Copy.ButtonAssistant.PerformClick()
                      My.Forms.Copy.TextBox5.Text = "five"
                      My.Forms.Copy.PictureBox2.Image = picture
                      My.Forms.Copy.ButtonImageShow.PerformClick()
                      My.Forms.Copy.ButtonCtrlAssistant.PerformClick()
                  End Sub)
            Assert.True(p.Run(Function() My.Forms.Copy___Assist.TextBox4.Text = "four" AndAlso My.Forms.Copy___Assist.TextBox5.Text = "five"))
            ' ButtonImageShow was pressed before the strip was made anew, so the taller 120 height
            ' and the visible picture panel must carry over too.
            Assert.True(p.Run(Function() My.Forms.Copy___Assist.PictureBox2.Image Is picture AndAlso My.Forms.Copy___Assist.Panel1.Visible AndAlso My.Forms.Copy___Assist.Height = 120))
        End Using
    End Sub
End Class

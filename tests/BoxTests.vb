''' <summary>
''' Covers the main window's dialog and message-box paths: saving a picture slot through Save As,
''' the how-to prompt and the autorun registry value. Modal dialogs and boxes block Invoke, so they
''' are opened with Program.Post or real xdotool clicks, then found among the open forms and
''' answered with keys through Program.Box.
''' </summary>
Public Class BoxTests
    <Fact>
    Public Sub ClickingAPictureSavesItInTheFormatOfTheChosenType()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "copy-pictures")
        ' The folder is emptied first, so the prefix search below finds only the file this round
        ' saved.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Using p As New Program()
            p.Run(Sub()
                      My.Forms.Copy.ButtonImageShow.PerformClick()
                      My.Forms.Copy.PictureBox1.Image = New Bitmap(8, 8)
                  End Sub)
            ' Save as type: Jpg Image, then one and two down: Bmp Image, Png Image.
            For Each saved In {(0, "FF-D8"), (1, "42-4D"), (2, "89-50")}
                ' A real pointer click opens the dialog through the picture's own handler, and the
                ' dialog is then found among the open forms by its caption.
                Program.Xdo("mousemove " & p.At(Function() My.Forms.Copy.PictureBox1) & " click 1")
                Dim dialog As Form = Program.WaitFor(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Save As" AndAlso f.Visible))
                ' The type box is found by its default text, so each round starts at the first
                ' entry and counts Down presses from there.
                Dim type As ComboBox = p.Run(Function() dialog.Controls.OfType(Of ComboBox).First(Function(c) c.Text = "Jpg Image"))
                p.Point(Function() dialog, 20, 20)
                Program.Xdo("type " & Path.Combine(folder, "slot1-" & saved.Item1))
                ' Round 0 keeps the default type; for round 2 the keys become " Down Down Return".
                If saved.Item1 > 0 Then Program.Xdo("mousemove " & p.At(Function() type, 20, 8) & " click 1 sleep 0.3 key" & String.Concat(Enumerable.Repeat(" Down", saved.Item1)) & " Return")
                Program.Xdo("mousemove " & p.At(Function() dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Save"), 10, 8) & " click 1")
                ' The file is matched by prefix, and its length is awaited as well, because it can
                ' appear before its bytes are written.
                Dim picture As String = Program.WaitFor(Function() Directory.GetFiles(folder, "slot1-" & saved.Item1 & "*").FirstOrDefault())
                Program.WaitFor(Function() New FileInfo(picture).Length > 0)
                ' The first two bytes are formatted as dashed hex, such as "FF-D8", and compared
                ' with the value paired with that type.
                Assert.Equal(saved.Item2, BitConverter.ToString(File.ReadAllBytes(picture), 0, 2))
            Next
            ' PictureBox2 never got an image, so its click must end in the warning box instead of
            ' a dialog.
            Program.Xdo("mousemove " & p.At(Function() My.Forms.Copy.PictureBox2) & " click 1")
            Assert.Equal("No image to be saved!", p.Box("Return"))
        End Using
    End Sub

    <Fact>
    Public Sub HowToAsksFirstAndNoOpensNothing()
        Using p As New Program()
            p.Post(Sub() My.Forms.Copy.ButtonHowTo.PerformClick())
            Assert.Equal("Do you want to open webbrowser to visit the 'how to' page?", p.Box("n"))
            Thread.Sleep(500)
            ' After "n", the main window being the only visible form shows nothing else was
            ' opened.
            Assert.Equal({"Copy"}, p.Run(Function() Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.Name).ToArray()))
        End Using
    End Sub

    <Fact>
    Public Sub AutorunWritesTheRunValueOrAsksForAdministratorRights()
        Const run As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
        Dim start As String = Environment.CurrentDirectory
        Using p As New Program()
            ' Started from another folder, the value still names the program's own folder.
            Environment.CurrentDirectory = Path.GetTempPath()
            ' Each tuple holds the answer key, the word the result box uses and the value expected
            ' in the registry; "n" expects an empty string.
            For Each answer In {("y", "enabled", Path.GetDirectoryName(GetType(Copy).Assembly.Location) & "\Copy++.exe"), ("n", "disabled", "")}
                p.Post(Sub() My.Forms.Copy.ButtonAutorun.PerformClick())
                Assert.Equal("Yes to enable autorun | No to disable autorun", p.Box(answer.Item1))
                Dim said As String = p.Box("Return")
                ' Without the rights to write under HKEY_LOCAL_MACHINE the program says so, and
                ' the round is skipped rather than failed.
                If said = "Run copy++ as administrator!" Then Continue For
                Assert.Equal("Autorun has been " & answer.Item2 & "!", said)
                Assert.Equal(answer.Item3, Microsoft.Win32.Registry.GetValue(run, "copy++", Nothing))
            Next
            Environment.CurrentDirectory = start
        End Using
    End Sub
End Class

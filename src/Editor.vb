''' <summary>
''' A movable editor window that mirrors its rich text box into one of ten text boxes on the Copy
''' form. The target box is chosen by the text of Label_TextBoxID. Each change to the editor text is
''' pushed to that box, and closing the window sets Enabled on all ten boxes. Holding the left mouse
''' button on the form and moving drags the window, and each mouse up stores its position in
''' My.Settings. Buttons toggle always-on-top, undo, redo, copy all text, and append clipboard text.
''' </summary>
Public Class Editor

    ''' <summary>
    ''' Tracks the always-on-top toggle: 0 is off and 1 is on, and the button border colour follows
    ''' it (white for off, gold for on).
    ''' </summary>
    Dim TopVal As Int16 = 0

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Close()
    End Sub

    Private Sub ButtonTopMost_Click(sender As Object, e As EventArgs) Handles ButtonTopMost.Click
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
    Public MoveForm As Boolean
    Public MoveForm_MousePosition As Point
    Public Sub MoveForm_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' ### CHECK IF MOUSE IS IN CLICK OR PUSH POSITION
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' ### ACTIVATE MOVEMENT
            MoveForm = True
            Me.Cursor = Cursors.NoMove2D
            ' Stores the grab point in form coordinates so MouseMove can shift the form by the
            ' pointer's offset from it.
            MoveForm_MousePosition = e.Location
        End If
    End Sub
    Public Sub MoveForm_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' ### CHECK IF MOVE IS POSSIBLE
        If MoveForm Then ' #### MOVE FORM
            ' The pointer's offset from the grab point is how far the form must move to keep the
            ' same spot under the cursor; for example, grab at (10,10) and pointer at (15,12)
            ' moves the form by (5,2).
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub
    Public Sub MoveForm_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' ### STOP MOVEMENT
            MoveForm = False
            Me.Cursor = Cursors.Default
        End If
        ' Saved on every mouse up for any button, even when no drag took place.
        My.Settings.EditorX = Me.Left
        My.Settings.EditorY = Me.Top


    End Sub

    Private Sub ButtonUndo_Click(sender As Object, e As EventArgs) Handles ButtonUndo.Click
        RichTextBoxEditor.Undo()
    End Sub

    Private Sub ButtonRedo_Click(sender As Object, e As EventArgs) Handles ButtonRedo.Click
        RichTextBoxEditor.Redo()
    End Sub
    Private Sub ButtonCopy_Click(sender As Object, e As EventArgs) Handles ButtonCopy.Click
        ' Only non-empty text is copied, so an empty editor leaves the clipboard unchanged.
        If RichTextBoxEditor.Text <> "" Then
            My.Computer.Clipboard.SetText(RichTextBoxEditor.Text)
        End If
    End Sub

    Private Sub ButtonPaste_Click(sender As Object, e As EventArgs) Handles ButtonPaste.Click
        With RichTextBoxEditor
            ' Appends the clipboard text at the end whatever the caret or selection; assigning
            ' Text raises TextChanged, so the pasted text is mirrored too.
            .Text &= My.Computer.Clipboard.GetText
        End With

    End Sub

    Private Sub RichTextBoxEditor_TextChanged(sender As Object, e As EventArgs) Handles RichTextBoxEditor.TextChanged
        ' Label_TextBoxID must hold "1" to "10" to pick the Copy text box that receives the text;
        ' any other value mirrors nothing. The box's contents are replaced by the full editor text
        ' on every change.
        If Label_TextBoxID.Text = "1" Then
            Copy.TextBox1.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "2" Then
            Copy.TextBox2.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "3" Then
            Copy.TextBox3.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "4" Then
            Copy.TextBox4.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "5" Then
            Copy.TextBox5.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "6" Then
            Copy.TextBox6.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "7" Then
            Copy.TextBox7.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "8" Then
            Copy.TextBox8.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "9" Then
            Copy.TextBox9.Text = RichTextBoxEditor.Text
        End If
        If Label_TextBoxID.Text = "10" Then
            Copy.TextBox10.Text = RichTextBoxEditor.Text
        End If

    End Sub

    Private Sub Editor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, so all ten boxes end up enabled, not only the one this editor
        ' mirrored.
        Copy.TextBox1.Enabled = True
        Copy.TextBox2.Enabled = True
        Copy.TextBox3.Enabled = True
        Copy.TextBox4.Enabled = True
        Copy.TextBox5.Enabled = True
        Copy.TextBox6.Enabled = True
        Copy.TextBox7.Enabled = True
        Copy.TextBox8.Enabled = True
        Copy.TextBox9.Enabled = True
        Copy.TextBox10.Enabled = True
    End Sub
End Class

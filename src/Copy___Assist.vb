''' <summary>
''' Strip of the ten text slots and six picture slots that Copy mirrors while it is shown. Alt
''' Assistant closes the default instance and shows a new one, so Load takes the slots and the
''' view from Copy, and Copy.Modus places it: 1 at the top edge of the screen, 2 at the bottom.
''' </summary>
Public Class Copy___Assist

    Private Sub Copy___Assist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Copy.TextBox1.Text
        TextBox2.Text = Copy.TextBox2.Text
        TextBox3.Text = Copy.TextBox3.Text
        TextBox4.Text = Copy.TextBox4.Text
        TextBox5.Text = Copy.TextBox5.Text
        TextBox6.Text = Copy.TextBox6.Text
        TextBox7.Text = Copy.TextBox7.Text
        TextBox8.Text = Copy.TextBox8.Text
        TextBox9.Text = Copy.TextBox9.Text
        TextBox10.Text = Copy.TextBox10.Text
        PictureBox1.Image = Copy.PictureBox1.Image
        PictureBox2.Image = Copy.PictureBox2.Image
        PictureBox3.Image = Copy.PictureBox3.Image
        PictureBox4.Image = Copy.PictureBox4.Image
        PictureBox5.Image = Copy.PictureBox5.Image
        PictureBox6.Image = Copy.PictureBox6.Image
        Panel1.Visible = Copy.Panel1.Visible
        If Copy.Panel1.Visible Then
            Height = 120
        Else
            Height = 72
        End If
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Left = area.Left + (area.Width - Width) \ 2
        If Copy.Modus = 2 Then
            Top = area.Bottom - Height
        Else
            Top = area.Top
        End If
    End Sub
End Class

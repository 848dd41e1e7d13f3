Public Class minireproductor

    ''' <summary>
    ''' PictureBox8 (play) and PictureBox9 (pause) form one button, kept in step as on Form1.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        PictureBox9.Visible = True
        PictureBox8.Visible = False
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
        PictureBox9.Visible = False
        PictureBox8.Visible = True
    End Sub

    ''' <summary>
    ''' Form1 was hidden when the mini player opened; it comes back when the mini player closes.
    ''' </summary>
    Private Sub minireproductor_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.Show()
    End Sub
End Class

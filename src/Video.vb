Public Class Video

    ''' <summary>
    ''' The video handlers on Form1 disable its playback controls and list while this window plays;
    ''' closing it stops this player and gives Form1 its controls and player back.
    ''' </summary>
    Private Sub Video_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Form1.PictureBox9.Enabled = True
        Form1.PictureBox8.Enabled = True
        Form1.PictureBox11.Enabled = True
        Form1.PictureBox10.Enabled = True
        Form1.ListBox1.Enabled = True
        Form1.AxWindowsMediaPlayer1.Visible = True
    End Sub
End Class

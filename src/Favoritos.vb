Public Class Favoritos

    ''' <summary>
    ''' Lists the saved favourites. PictureBox14 on Form1 may already have added a track to ListBox1
    ''' before the window was first shown, so the list is filled afresh to show each one once.
    ''' </summary>
    Private Sub Favoritos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        For Each favorito In My.Settings.Favoritos
            ListBox1.Items.Add(favorito)
        Next
    End Sub
End Class

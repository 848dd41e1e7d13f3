Imports SongTeam_4.My
Imports WMPLib.WMPPlayState

Public Class VentanasTests
    ''' <summary>
    ''' Writes an empty file of the given name in the temp folder, replacing any file already there,
    ''' and returns its path, so the file dialog is pointed at a file that exists.
    ''' </summary>
    Private Shared Function Archivo(ByVal nombre As String) As String
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), nombre)
        IO.File.WriteAllText(ruta, "")
        Return ruta
    End Function

    <Fact>
    Public Sub AgregarImportaCadaArchivoConSuNombreYLoGuarda()
        EnHilo(Sub()
                   Dim a = Archivo("primera.mp3"), b = Archivo("segunda.mp3")
                   Dim f = Principal()
                   MyProject.Forms.Agregar.Show()
                   MyProject.Forms.Agregar.OpenFileDialog1.FileName = a
                   ' AlAbrirse arms a timer before the click because ShowDialog blocks. The tick
                   ' runs inside the dialog's modal loop and presses its accept button, which
                   ' takes the preset FileName.
                   AlAbrirse(Sub(dialogo) dialogo.AcceptButton.PerformClick())
                   MyProject.Forms.Agregar.Button1.PerformClick()
                   ' Agregar closes itself after each import, so it is shown again, and the second
                   ' file is appended after the first.
                   MyProject.Forms.Agregar.Show()
                   MyProject.Forms.Agregar.OpenFileDialog1.FileName = b
                   AlAbrirse(Sub(dialogo) dialogo.AcceptButton.PerformClick())
                   MyProject.Forms.Agregar.Button1.PerformClick()
                   Assert.False(MyProject.Forms.Agregar.Visible)
                   Assert.Equal({a, b}, f.ListBox1.Items.Cast(Of String)())
                   Assert.Equal({"primera.mp3", "segunda.mp3"}, f.ListBox2.Items.Cast(Of String)())
                   ' Reload rereads the saved settings, showing that Agregar's Save ran and kept
                   ' paths and names paired in order.
                   MySettings.Default.Reload()
                   Assert.Equal({a, b}, MySettings.Default.Direcciones.Cast(Of String)())
                   Assert.Equal({"primera.mp3", "segunda.mp3"}, MySettings.Default.Nombres.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub AgregarCanceladoNoAgregaNada()
        EnHilo(Sub()
                   Dim f = Principal()
                   MyProject.Forms.Agregar.Show()
                   MyProject.Forms.Agregar.OpenFileDialog1.FileName = Archivo("primera.mp3")
                   ' Cancelling makes ShowDialog return something other than OK, so Agregar skips
                   ' the loop, stays open and stores nothing.
                   AlAbrirse(Sub(dialogo) dialogo.CancelButton.PerformClick())
                   MyProject.Forms.Agregar.Button1.PerformClick()
                   Assert.True(MyProject.Forms.Agregar.Visible)
                   Assert.Empty(f.ListBox1.Items)
                   Assert.Empty(MySettings.Default.Direcciones)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnFavoritoSeListaUnaVezYSeGuardaAlSalir()
        EnHilo(Sub()
                   Pistas("/musica/a.mp3")
                   Dim f = Principal()
                   ' The timer stops on its first tick. The first click opens no dialog, so the
                   ' timer answers the message box that the second click, with a track selected,
                   ' is expected to raise.
                   AlAbrirse(Sub(aviso) aviso.Close())
                   Clic(f.PictureBox14) ' no track selected: no message, nothing added
                   f.ListBox1.SelectedIndex = 0
                   Clic(f.PictureBox14)
                   ' Favoritos_Load clears its list and refills it from the settings, so the track
                   ' is expected once even if the PictureBox14 click already put it there.
                   f.VerFavoritosToolStripMenuItem1.PerformClick()
                   Assert.Equal({"/musica/a.mp3"}, MyProject.Forms.Favoritos.ListBox1.Items.Cast(Of String)())
                   ' The settings are saved and reloaded here, so the check reads the stored
                   ' favourite rather than the in-memory list.
                   MySettings.Default.Save()
                   MySettings.Default.Reload()
                   Assert.Equal({"/musica/a.mp3"}, MySettings.Default.Favoritos.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub AlertaSiBorraTodoYNoNoCambiaNada()
        EnHilo(Sub()
                   Pistas("/musica/a.mp3")
                   MySettings.Default.Favoritos.Add("/musica/a.mp3")
                   Dim f = Principal()
                   f.LimpiarTodaLaMemoriaToolStripMenuItem.PerformClick()
                   ' Button2 only closes Alerta, so the list and the favourite stay. Button1 then
                   ' clears and saves all three stored lists.
                   MyProject.Forms.Alerta.Button2.PerformClick()
                   Assert.Single(f.ListBox1.Items)
                   Assert.Single(MySettings.Default.Favoritos)
                   f.LimpiarTodaLaMemoriaToolStripMenuItem.PerformClick()
                   MyProject.Forms.Alerta.Button1.PerformClick()
                   Assert.Empty(f.ListBox1.Items)
                   Assert.Empty(f.ListBox2.Items)
                   ' Reload shows the emptied lists were saved, not just cleared in memory.
                   MySettings.Default.Reload()
                   Assert.Empty(MySettings.Default.Direcciones)
                   Assert.Empty(MySettings.Default.Nombres)
                   Assert.Empty(MySettings.Default.Favoritos)
               End Sub)
    End Sub

    <Fact>
    Public Sub ElMinireproductorSigueLaPistaYAlCerrarseVuelveLaPrincipal()
        EnHilo(Sub()
                   Pistas("/musica/a.mp3")
                   Dim f = Principal()
                   f.ListBox1.SelectedIndex = 0
                   ' Opening the mini player is expected to hide Form1, pause its player and hand
                   ' the track's path to the mini player, which plays it.
                   f.ActivarMinireproductorToolStripMenuItem1.PerformClick()
                   Dim mini = MyProject.Forms.minireproductor
                   Assert.False(f.Visible)
                   Assert.Equal(wmppsPaused, f.AxWindowsMediaPlayer1.playState)
                   Assert.Equal("/musica/a.mp3", mini.Label3.Text)
                   Assert.Equal("/musica/a.mp3", mini.AxWindowsMediaPlayer1.URL)
                   Assert.Equal(wmppsPlaying, mini.AxWindowsMediaPlayer1.playState)
                   ' The mini player's play/pause pair is expected to swap the same way as
                   ' Form1's.
                   Clic(mini.PictureBox9)
                   Assert.Equal(wmppsPaused, mini.AxWindowsMediaPlayer1.playState)
                   Assert.True(mini.PictureBox8.Visible)
                   Clic(mini.PictureBox8)
                   Assert.Equal(wmppsPlaying, mini.AxWindowsMediaPlayer1.playState)
                   Assert.True(mini.PictureBox9.Visible)
                   ' Closing runs minireproductor_FormClosed, which shows Form1 again.
                   mini.Close()
                   Assert.True(f.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ElVideoReproduceYAlCerrarseDevuelveLosControles()
        EnHilo(Sub()
                   Pistas("/musica/a.mp4")
                   Dim f = Principal()
                   f.ListBox1.SelectedIndex = 0
                   ' The video window takes the selected path and plays it, while Form1's player,
                   ' still reported as playing, is hidden and its list disabled.
                   f.VerReproducciónEnVideoToolStripMenuItem.PerformClick()
                   Dim video = MyProject.Forms.Video
                   Assert.Equal("/musica/a.mp4", video.AxWindowsMediaPlayer1.URL)
                   Assert.Equal(wmppsPlaying, video.AxWindowsMediaPlayer1.playState)
                   Assert.Equal(wmppsPlaying, f.AxWindowsMediaPlayer1.playState)
                   Assert.False(f.ListBox1.Enabled)
                   Assert.False(f.AxWindowsMediaPlayer1.Visible)
                   ' Closing runs Video_FormClosed, which stops the video player and turns Form1's
                   ' list, buttons and player back on.
                   video.Close()
                   Assert.Equal(wmppsStopped, video.AxWindowsMediaPlayer1.playState)
                   Assert.True(f.ListBox1.Enabled AndAlso f.PictureBox8.Enabled AndAlso f.PictureBox9.Enabled AndAlso f.PictureBox10.Enabled AndAlso f.PictureBox11.Enabled)
                   Assert.True(f.AxWindowsMediaPlayer1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AcercaDeYAyudaMuestranSuTexto()
        EnHilo(Sub()
                   Dim f = Principal()
                   f.AcercaDeSongTeamToolStripMenuItem.PerformClick()
                   ' Acerca_de_Load is expected to show the assembly title, and "Versión " joined
                   ' with the four-part version string.
                   Assert.Equal("SongTeam 4", MyProject.Forms.Acerca_de.Label1.Text)
                   Assert.Equal("Versión 4.0.0.0", MyProject.Forms.Acerca_de.Label2.Text)
                   f.AyudaDeSongTeamToolStripMenuItem.PerformClick()
                   Assert.Contains("Importar pistas", MyProject.Forms.Ayuda_de_Song_Team.Label1.Text)
               End Sub)
    End Sub
End Class

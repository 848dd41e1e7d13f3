Imports SongTeam_4.My
Imports WMPLib.WMPPlayState

''' <summary>
''' Each test body runs through EnHilo, so it starts from reset settings on its own STA thread, and
''' Principal shows the default Form1, which reads the saved settings as it loads.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub AlIniciarListaLoGuardadoYCreaVideoOculto()
        EnHilo(Sub()
                   ' Tracks and the list name go into the settings before Principal, since the
                   ' assertions expect Form1 to have read them by the time it is shown.
                   Pistas("/musica/a.mp3", "/musica/b.mp3")
                   MySettings.Default.Lista = "Rock"
                   Dim f = Principal()
                   ' Paths fill ListBox1 and file names fill ListBox2 at matching indexes, in the
                   ' order they were stored.
                   Assert.Equal({"/musica/a.mp3", "/musica/b.mp3"}, f.ListBox1.Items.Cast(Of String)())
                   Assert.Equal({"a.mp3", "b.mp3"}, f.ListBox2.Items.Cast(Of String)())
                   Assert.Equal("Rock", f.Label5.Text)
                   ' The Video window is expected to exist with a handle yet stay hidden.
                   Assert.True(MyProject.Forms.Video.IsHandleCreated)
                   Assert.False(MyProject.Forms.Video.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ElegirPistaLaReproduceConSuNombre()
        EnHilo(Sub()
                   Pistas("/musica/a.mp3", "/musica/b.mp3")
                   Dim f = Principal()
                   ' Setting SelectedIndex raises the selection change as a user pick would. Index
                   ' 1 is b.mp3, so its path goes to the player and Label1 and its name to Label2,
                   ' with pause shown in place of play.
                   f.ListBox1.SelectedIndex = 1
                   Assert.Equal("/musica/b.mp3", f.AxWindowsMediaPlayer1.URL)
                   Assert.Equal(wmppsPlaying, f.AxWindowsMediaPlayer1.playState)
                   Assert.Equal("/musica/b.mp3", f.Label1.Text)
                   Assert.Equal("b.mp3", f.Label2.Text)
                   Assert.True(f.PictureBox9.Visible)
                   Assert.False(f.PictureBox8.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LosControlesCambianElEstadoYMantienenElParPlayPausa()
        EnHilo(Sub()
                   Pistas("/musica/a.mp3")
                   Dim f = Principal()
                   f.ListBox1.SelectedIndex = 0
                   ' paso runs one action, then checks the state and the play/pause pair. suena is
                   ' True for playing and both scan states, so wmppsScanForward leaves PictureBox9
                   ' shown and PictureBox8 hidden, while paused or stopped do the reverse.
                   Dim paso = Sub(accion As Action, estado As WMPLib.WMPPlayState)
                                  accion.Invoke()
                                  Assert.Equal(estado, f.AxWindowsMediaPlayer1.playState)
                                  Dim suena = estado <> wmppsPaused AndAlso estado <> wmppsStopped
                                  Assert.Equal(suena, f.PictureBox9.Visible)
                                  Assert.Equal(Not suena, f.PictureBox8.Visible)
                              End Sub
                   ' The steps are chained, each starting from the state the last one left,
                   ' beginning with playing after the pick of index 0.
                   paso(Sub() Clic(f.PictureBox9), wmppsPaused)
                   paso(Sub() Clic(f.PictureBox8), wmppsPlaying)
                   ' Stopping counts as silent too, so the play button is expected back just as
                   ' after pausing.
                   paso(Sub() f.PararToolStripMenuItem.PerformClick(), wmppsStopped)
                   paso(Sub() Clic(f.PictureBox10), wmppsScanForward)
                   paso(Sub() f.PausarToolStripMenuItem1.PerformClick(), wmppsPaused)
                   paso(Sub() Clic(f.PictureBox11), wmppsScanReverse)
                   paso(Sub() f.PausarToolStripMenuItem.PerformClick(), wmppsPaused)
                   paso(Sub() f.ReproducirToolStripMenuItem1.PerformClick(), wmppsPlaying)
                   paso(Sub() f.AtrasarToolStripMenuItem.PerformClick(), wmppsScanReverse)
                   paso(Sub() f.AdelantarToolStripMenuItem.PerformClick(), wmppsScanForward)
                   paso(Sub() f.ReproducirToolStripMenuItem.PerformClick(), wmppsPlaying)
                   paso(Sub() f.RetrocederToolStripMenuItem.PerformClick(), wmppsScanReverse)
                   paso(Sub() f.AdelantarToolStripMenuItem1.PerformClick(), wmppsScanForward)
               End Sub)
    End Sub

    <Fact>
    Public Sub LaBarraDeVolumenDaDiezVecesSuValor()
        EnHilo(Sub()
                   Dim f = Principal()
                   f.TrackBar1.Value = 8
                   ' Setting Value raises no Scroll event, since TrackBar raises it only from user
                   ' input, so OnScroll is invoked by reflection. A value of 8 is expected to give
                   ' a volume of 80.
                   GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TrackBar1, {EventArgs.Empty})
                   Assert.Equal(80, f.AxWindowsMediaPlayer1.settings.volume)
               End Sub)
    End Sub

    <Fact>
    Public Sub OrdenarLimpiarYBarraDeHerramientas()
        EnHilo(Sub()
                   ' The tracks are stored as b then a so that checking CheckBox1 visibly sorts,
                   ' moving a.mp3 to index 0 in both lists at once.
                   Pistas("/musica/b.mp3", "/musica/a.mp3")
                   Dim f = Principal()
                   f.CheckBox1.Checked = True
                   Assert.Equal("/musica/a.mp3", f.ListBox1.Items(0))
                   Assert.Equal("a.mp3", f.ListBox2.Items(0))
                   f.ListBox1.SelectedIndex = 1
                   ' With a track selected, Button7 empties both lists on screen only, and
                   ' Direcciones keeps its two paths.
                   f.Button7.PerformClick()
                   Assert.Empty(f.ListBox1.Items)
                   Assert.Empty(f.ListBox2.Items)
                   Assert.Equal(2, MySettings.Default.Direcciones.Count)
                   ' Each toolbar menu item is expected to disable itself once used.
                   f.MostrarBarraDeHerramientasToolStripMenuItem.PerformClick()
                   Assert.True(f.MenuStrip2.Visible)
                   Assert.False(f.MostrarBarraDeHerramientasToolStripMenuItem.Enabled)
                   f.OcultarBarraDeHerramientasToolStripMenuItem.PerformClick()
                   Assert.False(f.MenuStrip2.Visible)
                   Assert.False(f.OcultarBarraDeHerramientasToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub RenombrarLaListaLaGuarda()
        EnHilo(Sub()
                   Dim f = Principal()
                   f.Button9.PerformClick()
                   Assert.True(f.TextBox1.Visible)
                   Assert.False(f.Button9.Visible)
                   ' Assert.Same checks that PictureBox3 gets the very Image object of
                   ' PictureBox12 when the text box is clicked, and that of PictureBox13 when the
                   ' panel is clicked.
                   Clic(f.TextBox1)
                   Assert.Same(f.PictureBox12.Image, f.PictureBox3.Image)
                   Clic(f.Panel1)
                   Assert.Same(f.PictureBox13.Image, f.PictureBox3.Image)
                   f.TextBox1.Text = "Mi rock"
                   f.Button11.PerformClick()
                   Assert.Equal("Mi rock", f.Label5.Text)
                   ' Reload rereads the stored settings, so the name must have been saved, not
                   ' just set in memory.
                   MySettings.Default.Reload()
                   Assert.Equal("Mi rock", MySettings.Default.Lista)
                   f.Button10.PerformClick()
                   Assert.False(f.TextBox1.Visible)
                   Assert.True(f.Button9.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LaVentanaSeRestauraMaximizaYCierra()
        EnHilo(Sub()
                   Dim f = Principal()
                   ' Button2 is expected to restore the window and hand its place to Button3, and
                   ' Button3 to swap back.
                   f.Button2.PerformClick()
                   Assert.Equal(FormWindowState.Normal, f.WindowState)
                   Assert.True(f.Button3.Visible)
                   f.Button3.PerformClick()
                   Assert.True(f.Button2.Visible)
                   Assert.False(f.Button3.Visible)
                   f.SalirToolStripMenuItem1.PerformClick()
                   ' Exiting is expected to close Form1, leaving no instance of it among the open
                   ' forms.
                   Assert.False(Application.OpenForms.OfType(Of SongTeam_4.Form1)().Any())
               End Sub)
    End Sub

    <Fact>
    Public Sub LosBotonesYMenusAbrenSuVentana()
        EnHilo(Sub()
                   Dim f = Principal()
                   ' The keys are separate lambdas, so two that open the same window stay distinct
                   ' entries. The values are Funcs, so each My.Forms instance is fetched only
                   ' after its click, and each window is hidden before the next click.
                   Dim abre As New Dictionary(Of Action, Func(Of Form)) From {
                       {Sub() f.Button6.PerformClick(), Function() MyProject.Forms.Agregar},
                       {Sub() f.ImportarPistasToolStripMenuItem1.PerformClick(), Function() MyProject.Forms.Agregar},
                       {Sub() f.VerFavoritosToolStripMenuItem.PerformClick(), Function() MyProject.Forms.Favoritos},
                       {Sub() f.AcercaDeToolStripMenuItem.PerformClick(), Function() MyProject.Forms.Acerca_de},
                       {Sub() f.AyudaDeSongTeamToolStripMenuItem1.PerformClick(), Function() MyProject.Forms.Ayuda_de_Song_Team},
                       {Sub() f.Button8.PerformClick(), Function() MyProject.Forms.Alerta},
                       {Sub() f.VerReproducciónEnVideoToolStripMenuItem.PerformClick(), Function() MyProject.Forms.Video},
                       {Sub() f.ActivarMinireproductorToolStripMenuItem.PerformClick(), Function() MyProject.Forms.minireproductor}}
                   For Each par In abre
                       par.Key.Invoke()
                       Assert.True(par.Value.Invoke().Visible)
                       par.Value.Invoke().Hide()
                   Next
                   Assert.False(f.Button8.Enabled)
               End Sub)
    End Sub
End Class

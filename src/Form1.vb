''' <summary>
''' Main player window for a Windows Media Player control. A track is chosen from ListBox1, which
''' holds file paths, and ListBox2 holds the display names at matching indexes; both lists are
''' filled from My.Settings when the form loads. Play and pause icons are PictureBox8 and
''' PictureBox9, and every handler that changes playback shows exactly one of them: PictureBox9
''' while playing and PictureBox8 while paused or stopped. Playback can be handed to the
''' minireproductor or Video forms by copying the current URL into their own player controls and
''' starting it there. The window is dragged by PictureBox1 using the cursor offset kept in x and y.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' x and y hold the cursor's offset from the form's top-left corner, captured on MouseDown and
    ''' subtracted on every drag step; both start at zero until the first MouseDown.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer
    Dim newpoint As Point

    ''' <summary>
    ''' MousePosition and Me.Location are both screen coordinates, so the difference is the grab
    ''' point inside the window; with the form at (100,50) and the cursor at (130,60) the offset is
    ''' (30,10).
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Moves the form only while the left button is held, placing it so the grabbed point stays
    ''' under the cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Point is a structure, so newpoint is a separate value and adjusting it leaves
            ' MousePosition untouched; continuing the example, a cursor at (200,90) moves the form
            ' to (170,80).
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Me.Location = newpoint
            ' Repaints immediately so the window does not smear while it is being dragged.
            Me.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Closes this form and also the minireproductor default instance, the same pair closed by both
    ''' Salir menu items.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        minireproductor.Close()
    End Sub

    ''' <summary>
    ''' Maximize and restore share one spot; Button3 and Button2 swap visibility so only the action
    ''' that applies to the current state is offered.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.WindowState = FormWindowState.Maximized
        Me.Button2.Visible = True
        Me.Button3.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Normal
        Me.Button3.Visible = True
        Me.Button2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' PictureBox8 acts as the play icon; after starting playback it is replaced by the pause icon
    ''' PictureBox9.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        PictureBox9.Visible = True
        PictureBox8.Visible = False
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The player's volume runs from 0 to 100, so the trackbar value is scaled by ten; a value
        ' of 7 gives volume 70.
        Me.AxWindowsMediaPlayer1.settings.volume = Me.TrackBar1.Value * 10
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' Pausing swaps the icons back so the play icon is offered again.
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
        PictureBox9.Visible = False
        PictureBox8.Visible = True
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ' Fast forward keeps media running, so the pause icon is shown just as after play.
        AxWindowsMediaPlayer1.Ctlcontrols.fastForward()
        PictureBox9.Visible = True
        PictureBox8.Visible = False
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        ' Fast reverse also counts as playing for the icon swap.
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        PictureBox9.Visible = True
        PictureBox8.Visible = False

    End Sub

    ''' <summary>
    ''' SelectedItem is a path from ListBox1. ListBox2 selects the name at the same index, so Label2
    ''' shows the chosen track's name.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' With the control's default autoStart, assigning URL loads and starts the file, which is
        ' why the pause icon is shown below; Label1 receives the path text itself.
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        Label1.Text = ListBox1.Text
        ' Selecting the same index in ListBox2 only finds the right name while both lists keep
        ' their entries in the same order.
        ListBox2.SelectedIndex = ListBox1.SelectedIndex
        Label2.Text = ListBox2.Text
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
        Me.Label2.Visible = True
    End Sub

    ''' <summary>
    ''' Agregar is a default form instance; Show brings up that single instance each time.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Agregar.Show()
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
        minireproductor.Close()
    End Sub

    Private Sub ImportarPistasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportarPistasToolStripMenuItem.Click
        Agregar.Show()
    End Sub

    ''' <summary>
    ''' Hands playback to the mini player: the title and URL are copied first, this player is paused
    ''' and its icons reset, then the mini form is shown and started with its own pause icon
    ''' visible. The handler at the second Activar menu item repeats these steps exactly.
    ''' </summary>
    Private Sub ActivarMinireproductorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivarMinireproductorToolStripMenuItem1.Click
        minireproductor.Label3.Text = Label1.Text
        Me.Hide()
        minireproductor.AxWindowsMediaPlayer1.URL = AxWindowsMediaPlayer1.URL
        Me.AxWindowsMediaPlayer1.Ctlcontrols.pause()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
        minireproductor.Show()
        minireproductor.AxWindowsMediaPlayer1.Ctlcontrols.play()
        minireproductor.PictureBox9.Visible = True
        minireproductor.PictureBox8.Visible = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show followed at once by Hide forces the Video form and its ActiveX player to be
        ' created, so its URL can be set while the window stays hidden.
        Video.Show()
        Video.Hide()
        Video.AxWindowsMediaPlayer1.URL = AxWindowsMediaPlayer1.URL

        ' Direcciones supplies the paths and Nombres the names at the same positions; an empty
        ' collection gives an upper bound of -1, so its loop body never runs.
        For I = 0 To My.Settings.Direcciones.Count - 1
            ListBox1.Items.Add(My.Settings.Direcciones.Item(I))
        Next
        For J = 0 To My.Settings.Nombres.Count - 1
            ListBox2.Items.Add(My.Settings.Nombres.Item(J))
        Next
        ' Label5 shows the list name last stored by Button11_Click.
        Me.Label5.Text = My.Settings.Lista

    End Sub

    Private Sub AcercaDeSongTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeSongTeamToolStripMenuItem.Click
        Acerca_de.Show()
    End Sub

    Private Sub AcercaDeSongTeamToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeSongTeamToolStripMenuItem1.Click
        Acerca_de.Show()
    End Sub

    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem1.Click
        Me.Close()
        minireproductor.Close()
    End Sub

    Private Sub ImportarPistasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportarPistasToolStripMenuItem1.Click
        Agregar.Show()
    End Sub

    Private Sub ActivarMinireproductorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivarMinireproductorToolStripMenuItem.Click
        ' Same handoff to minireproductor as the other Activar menu item: copy title and URL,
        ' pause here, then show and start the mini player.
        minireproductor.Label3.Text = Label1.Text
        Me.Hide()
        minireproductor.AxWindowsMediaPlayer1.URL = AxWindowsMediaPlayer1.URL
        Me.AxWindowsMediaPlayer1.Ctlcontrols.pause()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
        minireproductor.Show()
        minireproductor.AxWindowsMediaPlayer1.Ctlcontrols.play()
        minireproductor.PictureBox9.Visible = True
        minireproductor.PictureBox8.Visible = False
    End Sub

    ''' <summary>
    ''' Menu counterparts of the picture-box controls keep the same icon convention.
    ''' </summary>
    Private Sub ReproducirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReproducirToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
    End Sub

    Private Sub PausarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PausarToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
    End Sub

    Private Sub AdelantarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdelantarToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.fastForward()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
    End Sub

    Private Sub RetrocederToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetrocederToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
    End Sub

    ''' <summary>
    ''' Moves viewing to the Video form: it receives the URL, the local player is restarted, and
    ''' Video starts its own playback. Then the local play, pause, seek icons and the track list are
    ''' disabled and the local player hidden, so tracks cannot be changed from here while Video is
    ''' open.
    ''' </summary>
    Private Sub VerReproducciónEnVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerReproducciónEnVideoToolStripMenuItem.Click
        Video.Show()
        Video.AxWindowsMediaPlayer1.URL = Me.AxWindowsMediaPlayer1.URL
        Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
        Me.AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
        Video.AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.PictureBox9.Enabled = False
        Me.PictureBox8.Enabled = False
        Me.PictureBox11.Enabled = False
        Me.PictureBox10.Enabled = False
        Me.ListBox1.Enabled = False
        Me.AxWindowsMediaPlayer1.Visible = False
    End Sub

    ''' <summary>
    ''' Toggling the checkbox turns sorting on or off for both lists together.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ListBox1.Sorted = CheckBox1.Checked
        ListBox2.Sorted = CheckBox1.Checked

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Only the on-screen lists are emptied; My.Settings is untouched, so Form1_Load fills them
        ' again on the next start.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
    End Sub

    Private Sub OrganizarPistasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizarPistasToolStripMenuItem.Click
        ' Applies whatever sorting state the checkbox currently holds rather than forcing sorting
        ' on.
        ListBox1.Sorted = CheckBox1.Checked
        ListBox2.Sorted = CheckBox1.Checked
    End Sub

    Private Sub LipiarListaSoloPorEstaVezToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LipiarListaSoloPorEstaVezToolStripMenuItem.Click
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
    End Sub

    ''' <summary>
    ''' Same handoff as the video menu item above, except that the local player control stays
    ''' visible.
    ''' </summary>
    Private Sub VerVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerVideoToolStripMenuItem.Click
        Video.Show()
        Video.AxWindowsMediaPlayer1.URL = Me.AxWindowsMediaPlayer1.URL
        Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
        Me.AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
        Video.AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.PictureBox9.Enabled = False
        Me.PictureBox8.Enabled = False
        Me.PictureBox11.Enabled = False
        Me.PictureBox10.Enabled = False
        Me.ListBox1.Enabled = False

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Button8 is disabled after opening Alerta, and no handler here enables it again.
        Alerta.Show()
        Button8.Enabled = False
    End Sub

    Private Sub ReproducirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReproducirToolStripMenuItem1.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
    End Sub

    Private Sub PausarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PausarToolStripMenuItem1.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
    End Sub

    Private Sub AdelantarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdelantarToolStripMenuItem1.Click
        AxWindowsMediaPlayer1.Ctlcontrols.fastForward()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
    End Sub

    Private Sub AtrasarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtrasarToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        Me.PictureBox9.Visible = True
        Me.PictureBox8.Visible = False
    End Sub


    ''' <summary>
    ''' Stop returns to the start of the media, so the play icon is offered.
    ''' </summary>
    Private Sub PararToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PararToolStripMenuItem.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Me.PictureBox9.Visible = False
        Me.PictureBox8.Visible = True
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Acerca_de.Show()

    End Sub

    Private Sub LimpiarTodaLaMemoriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpiarTodaLaMemoriaToolStripMenuItem.Click
        Alerta.Show()
    End Sub

    Private Sub MostrarBarraDeHerramientasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarBarraDeHerramientasToolStripMenuItem.Click
        ' The show and hide items are enabled in opposite states so only the action that applies
        ' can be chosen.
        MenuStrip2.Visible = True
        MostrarBarraDeHerramientasToolStripMenuItem.Enabled = False
        OcultarBarraDeHerramientasToolStripMenuItem.Enabled = True
    End Sub

    Private Sub OcultarBarraDeHerramientasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcultarBarraDeHerramientasToolStripMenuItem.Click
        MenuStrip2.Visible = False
        MostrarBarraDeHerramientasToolStripMenuItem.Enabled = True
        OcultarBarraDeHerramientasToolStripMenuItem.Enabled = False
    End Sub

    Private Sub AyudaDeSongTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyudaDeSongTeamToolStripMenuItem.Click
        Ayuda_de_Song_Team.Show()

    End Sub

    Private Sub AyudaDeSongTeamToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyudaDeSongTeamToolStripMenuItem1.Click
        Ayuda_de_Song_Team.Show()

    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' Clicking the name box shows PictureBox12's image in PictureBox3; clicking the panel or
        ' saving switches it to PictureBox13's image.
        PictureBox3.Image = PictureBox12.Image
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        PictureBox3.Image = PictureBox13.Image
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Saves the typed list name: Label5 is updated, copied into My.Settings.Lista, written to
        ' storage by Save, and reread by Reload, which Form1_Load later shows again.
        PictureBox3.Image = PictureBox13.Image
        Label5.Text = TextBox1.Text
        My.Settings.Lista = Label5.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Button9 reveals the rename controls and Button10 hides them again; the two buttons swap
        ' visibility so only one is shown.
        Me.Button11.Visible = True
        Me.Label6.Visible = True
        Me.TextBox1.Visible = True
        Me.PictureBox3.Visible = True
        Me.Label3.Visible = True
        Me.Button10.Visible = True
        Me.Button9.Visible = False
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Button11.Visible = False
        Me.Label6.Visible = False
        Me.TextBox1.Visible = False
        Me.PictureBox3.Visible = False
        Me.Label3.Visible = False
        Me.Button10.Visible = False
        Me.Button9.Visible = True


    End Sub

    ''' <summary>
    ''' The track goes both to the open Favoritos form's list and to the settings list
    ''' My.Settings.Favoritos. With no track selected nothing is added.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        ' Without this guard a null item would reach both lists.
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        MsgBox("¡Pista agregada a Favoritos!")
        Favoritos.ListBox1.Items.Add(ListBox1.SelectedItem)
        ' This handler does not call My.Settings.Save; Save in Button11_Click writes every user
        ' setting, including this collection.
        My.Settings.Favoritos.Add(ListBox1.SelectedItem)


    End Sub

    Private Sub VerFavoritosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerFavoritosToolStripMenuItem.Click
        ' Favoritos is a default instance, so tracks added through PictureBox14 appear in the same
        ' form shown here.
        Favoritos.Show()
    End Sub

    Private Sub VerFavoritosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerFavoritosToolStripMenuItem1.Click
        Favoritos.Show()
    End Sub
End Class

Public Class Alerta

    ''' <summary>
    ''' Sí empties the stored lists for good, unlike "Limpiar lista solo por esta vez", and the
    ''' lists on Form1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Direcciones.Clear()
        My.Settings.Nombres.Clear()
        My.Settings.Favoritos.Clear()
        My.Settings.Save()
        Form1.ListBox1.Items.Clear()
        Form1.ListBox2.Items.Clear()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class

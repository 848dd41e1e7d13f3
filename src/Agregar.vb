Public Class Agregar

    ''' <summary>
    ''' Each chosen file adds its path to ListBox1 and Direcciones and its name to ListBox2 and
    ''' Nombres, in the same order, so an index pairs a path with its name as Form1_Load expects.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            For Each archivo In OpenFileDialog1.FileNames
                Dim nombre = System.IO.Path.GetFileName(archivo)
                Form1.ListBox1.Items.Add(archivo)
                My.Settings.Direcciones.Add(archivo)
                Form1.ListBox2.Items.Add(nombre)
                My.Settings.Nombres.Add(nombre)
            Next
            My.Settings.Save()
            Me.Close()
        End If
    End Sub
End Class

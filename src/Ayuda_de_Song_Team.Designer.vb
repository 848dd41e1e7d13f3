<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ayuda_de_Song_Team
    Inherits System.Windows.Forms.Form

    'Form reemplaza a la clase base del formulario. La utiliza el Diseñador de Windows Forms.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(8)
        Me.Label1.Text = "Importar pistas: elija archivos de audio o video; se guardan en la lista." & vbCrLf & vbCrLf & _
            "Reproducir: haga clic en una pista de la lista. Use los botones de reproducir, pausar, adelantar y retroceder, o el menú Controles y el menú del reproductor (clic derecho)." & vbCrLf & vbCrLf & _
            "Volumen: mueva la barra de volumen." & vbCrLf & vbCrLf & _
            "Minireproductor: oculta la ventana principal y sigue la pista en una ventana pequeña; al cerrarlo vuelve la ventana principal." & vbCrLf & vbCrLf & _
            "Video: muestra la pista en otra ventana; al cerrarla se vuelven a usar los controles." & vbCrLf & vbCrLf & _
            "Favoritos: el botón de favoritos agrega la pista elegida; Ver favoritos los muestra." & vbCrLf & vbCrLf & _
            "Renombrar la lista: escriba el nombre nuevo y pulse Guardar. Limpiar lista solo por esta vez vacía la lista hasta el próximo inicio; Limpiar toda la memoria la borra para siempre."
        '
        'Ayuda_de_Song_Team
        '
        Me.ClientSize = New System.Drawing.Size(440, 340)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Ayuda_de_Song_Team"
        Me.Text = "Ayuda de Song Team"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

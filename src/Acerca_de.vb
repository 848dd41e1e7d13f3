''' <summary>
''' On load, shows the application title in Label1 and "Versión" plus its version in Label2.
''' </summary>
Public Class Acerca_de

    Private Sub Acerca_de_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        Label2.Text = "Versión " & My.Application.Info.Version.ToString()
    End Sub
End Class

Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports SongTeam_4.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The forms of My.Forms belong to the thread that made them, so each test runs on a thread of its
''' own, starts from the default settings and disposes the forms it opened.
''' </summary>
Module Ventanas
    Sub EnHilo(ByVal cuerpo As Action)
        Dim fallo As ExceptionDispatchInfo = Nothing
        Dim hilo As New Threading.Thread(
            Sub()
                Try
                    MySettings.Default.Reset()
                    cuerpo()
                Catch ex As Exception
                    fallo = ExceptionDispatchInfo.Capture(ex)
                Finally
                    For Each abierta In Application.OpenForms.Cast(Of Form)().ToList()
                        abierta.Dispose()
                    Next
                End Try
            End Sub)
        hilo.SetApartmentState(Threading.ApartmentState.STA)
        hilo.Start()
        hilo.Join()
        If fallo IsNot Nothing Then fallo.Throw()
    End Sub

    ''' <summary>Saved tracks, each path with its name, as Agregar stores them.</summary>
    Sub Pistas(ByVal ParamArray rutas() As String)
        For Each ruta In rutas
            MySettings.Default.Direcciones.Add(ruta)
            MySettings.Default.Nombres.Add(IO.Path.GetFileName(ruta))
        Next
    End Sub

    Function Principal() As SongTeam_4.Form1
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>A mouse click on a control that has no PerformClick, such as a PictureBox.</summary>
    Sub Clic(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Answers the next modal dialog (a message box, a file dialog) from inside its own loop.</summary>
    Sub AlAbrirse(ByVal respuesta As Action(Of Form))
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   reloj.Stop()
                                   respuesta(Application.OpenForms.Cast(Of Form)().Last())
                               End Sub
        reloj.Start()
    End Sub
End Module

''' <summary>
''' A host form with BarraSuperior docked at its top: each Api event prints its name, and
''' ApiCerrar_Click also closes the form.
''' </summary>
Module Ejemplo
    Sub Main()
        Dim formulario As New Form With {.Text = "Barra", .Width = 560, .Height = 200}
        Dim barra As New BarraSuperior With {.Dock = DockStyle.Top}
        ' The undo button starts disabled, and a disabled button raises no event when clicked, so
        ' it is enabled here to make ApiDesHacer_Click reachable.
        barra.tlbarBtnDesHacer.Enabled = True
        AddHandler barra.ApiNuevo_Click, Sub() Console.WriteLine("ApiNuevo_Click")
        AddHandler barra.ApiGrabar_Click, Sub() Console.WriteLine("ApiGrabar_Click")
        AddHandler barra.ApiImpresion_Click, Sub() Console.WriteLine("ApiImpresion_Click")
        AddHandler barra.ApiAprobar_Click, Sub() Console.WriteLine("ApiAprobar_Click")
        AddHandler barra.ApiRechazar_Click, Sub() Console.WriteLine("ApiRechazar_Click")
        AddHandler barra.ApiIncidencias_Click, Sub() Console.WriteLine("ApiIncidencias_Click")
        AddHandler barra.ApiAutoasignar_Click, Sub() Console.WriteLine("ApiAutoasignar_Click")
        AddHandler barra.ApiCopiarDocumento_Click, Sub() Console.WriteLine("ApiCopiarDocumento_Click")
        AddHandler barra.ApiDesHacer_Click, Sub() Console.WriteLine("ApiDesHacer_Click")
        AddHandler barra.ApiIzq_Click, Sub() Console.WriteLine("ApiIzq_Click")
        AddHandler barra.ApiDer_Click, Sub() Console.WriteLine("ApiDer_Click")
        ' Closing the form is done here by the subscriber, not by the bar itself; closing the main
        ' form ends the message loop started by Application.Run.
        AddHandler barra.ApiCerrar_Click, Sub()
                                              Console.WriteLine("ApiCerrar_Click")
                                              formulario.Close()
                                          End Sub
        formulario.Controls.Add(barra)
        ' Application.Run shows the form and blocks until it is closed, so Main returns only after
        ' Cerrar is clicked or the window is closed.
        Application.Run(formulario)
    End Sub
End Module

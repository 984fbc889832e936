''' <summary>
''' Each click becomes an Api event with no arguments, so handlers cannot see the sender or
''' EventArgs. The buttons are public, so hosts may enable or hide them directly. With no
''' subscriber, RaiseEvent does nothing.
''' </summary>
Public Class BarraSuperior
    ''' <summary>
    ''' Boton de Nuevo Documento
    ''' </summary>
    Public Event ApiNuevo_Click()
    ''' <summary>
    ''' Uso para guardar el documento
    ''' </summary>
    Public Event ApiGrabar_Click()
    ''' <summary>
    ''' Uso para imprimir el documento
    ''' </summary>
    Public Event ApiImpresion_Click()
    ''' <summary>
    ''' uso para aprobar el documento
    ''' </summary>
    Public Event ApiAprobar_Click()
    ''' <summary>
    ''' ucando se hace click se rechaza el documento
    ''' </summary>
    Public Event ApiRechazar_Click()
    ''' <summary>
    ''' sirve para ver las incidencias pertenecientes al documento
    ''' </summary>
    Public Event ApiIncidencias_Click()
    ''' <summary>
    ''' sirve para autoasignarse un documento
    ''' </summary>
    Public Event ApiAutoasignar_Click()
    ''' <summary>
    ''' uso para copiar el documento actual
    ''' </summary>
    Public Event ApiCopiarDocumento_Click()
    ''' <summary>
    ''' uso para deshacer los cambios o actualizar
    ''' </summary>
    Public Event ApiDesHacer_Click()
    ''' <summary>
    ''' uso para moverse para atras
    ''' </summary>
    Public Event ApiIzq_Click()
    ''' <summary>
    ''' uso para moverse para adelante
    ''' </summary>
    Public Event ApiDer_Click()
    ''' <summary>
    ''' uso para cerrar el documento que se esta trabajando
    ''' </summary>
    Public Event ApiCerrar_Click()


    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
        RaiseEvent ApiNuevo_Click()
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        RaiseEvent ApiGrabar_Click()
    End Sub

    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        RaiseEvent ApiImpresion_Click()

    End Sub

    ''' <summary>
    ''' The button whose tooltip reads "Firmar Documento" raises ApiAprobar_Click.
    ''' </summary>
    Private Sub tlbarBtnAprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAprobar.Click
        RaiseEvent ApiAprobar_Click()
    End Sub

    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
        RaiseEvent ApiRechazar_Click()
    End Sub

    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click
        RaiseEvent ApiIncidencias_Click()
    End Sub

    Private Sub tlbarBtnAutoasignar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAutoasignar.Click
        RaiseEvent ApiAutoasignar_Click()
    End Sub

    Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCopiarDocumento.Click
        RaiseEvent ApiCopiarDocumento_Click()
    End Sub

    ''' <summary>
    ''' The button starts disabled in the designer, so this event can only fire after the host
    ''' enables tlbarBtnDesHacer.
    ''' </summary>
    Private Sub tlbarBtnDesHacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDesHacer.Click
        RaiseEvent ApiDesHacer_Click()
    End Sub

    ''' <summary>
    ''' The toolbar keeps no position, so the host must decide what happens at the first document.
    ''' </summary>
    Private Sub tlbarBtnIzq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
        RaiseEvent ApiIzq_Click()
    End Sub

    ''' <summary>
    ''' Likewise, the host handles the last document.
    ''' </summary>
    Private Sub tlbarBtnDer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
        RaiseEvent ApiDer_Click()
    End Sub

    ''' <summary>
    ''' Only the event is raised; the toolbar closes nothing itself, so a host with no handler
    ''' leaves the screen open.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        RaiseEvent ApiCerrar_Click()
    End Sub
End Class

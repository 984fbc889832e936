''' <summary>
''' BarraSuperior docked on a shown Form, used as a host uses it.
''' </summary>
Public Class BarraSuperiorTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, bar and event
    ''' list, and Dispose runs after each one.
    ''' </summary>
    Private ReadOnly formulario As New Form
    Private ReadOnly barra As New BarraSuperior With {.Dock = DockStyle.Top}
    Private ReadOnly eventos As New List(Of String)

    Public Sub New()
        formulario.Controls.Add(barra)
        ' PerformClick does nothing unless the button can be selected, which needs a visible form,
        ' so the form is shown before any test clicks.
        formulario.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formulario.Dispose()
    End Sub

    ''' <summary>
    ''' Each button with the event it raises and its tooltip text.
    ''' </summary>
    Private Function Botones() As (Boton As UltraButton, Evento As String, Texto As String)()
        Return {(barra.tlbarBtnNuevo, "ApiNuevo_Click", "Crear Documento"),
                (barra.tlbarBtnGrabar, "ApiGrabar_Click", "Guardar Documento"),
                (barra.tlbarBtnImpresion, "ApiImpresion_Click", "Imprimir Documento"),
                (barra.tlbarBtnAprobar, "ApiAprobar_Click", "Firmar Documento"),
                (barra.tlbarBtnRechazar, "ApiRechazar_Click", "Rechazar Documento"),
                (barra.tlbarBtnIncidencias, "ApiIncidencias_Click", "Incidencias del Documento"),
                (barra.tlbarBtnAutoasignar, "ApiAutoasignar_Click", "Autoasignar Documento"),
                (barra.tlbarBtnCopiarDocumento, "ApiCopiarDocumento_Click", "Copiar Documento, utilice para no escribir todo nuevamente"),
                (barra.tlbarBtnDesHacer, "ApiDesHacer_Click", "Deshacer cambios"),
                (barra.tlbarBtnIzq, "ApiIzq_Click", "Un documento atrás"),
                (barra.tlbarBtnDer, "ApiDer_Click", "Un documento adelante"),
                (barra.tlbarBtnCerrar, "ApiCerrar_Click", "Cerrar/Salir")}
    End Function

    ''' <summary>
    ''' Subscribes to every Api event, writing its name to eventos when it is raised.
    ''' </summary>
    Private Sub Escuchar()
        ' Only events whose names start with "Api" are hooked, so other public events of the
        ' control are ignored.
        For Each evento In GetType(BarraSuperior).GetEvents()
            If evento.Name.StartsWith("Api") Then
                Dim anotador As New Anotador With {.Nombre = evento.Name, .Eventos = eventos}
                ' CreateDelegate binds the parameterless Anotar to this Anotador instance, which
                ' only works while every Api event's delegate type takes no parameters; otherwise
                ' it throws.
                evento.AddEventHandler(barra, [Delegate].CreateDelegate(evento.EventHandlerType, anotador, "Anotar"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' One Anotador per event carries that event's name, so the shared list records which event
    ''' fired.
    ''' </summary>
    Private Class Anotador
        Public Nombre As String
        Public Eventos As List(Of String)

        Public Sub Anotar()
            Eventos.Add(Nombre)
        End Sub
    End Class

    <Fact>
    Public Sub CadaBotonLevantaSoloSuEvento()
        Escuchar()
        barra.tlbarBtnDesHacer.Enabled = True
        For Each b In Botones()
            ' The list is cleared before each click, so the assertion sees only what that one
            ' click raised.
            eventos.Clear()
            b.Boton.PerformClick()
            ' Comparing against a one-element array checks that exactly one event fired and that
            ' it was the button's own.
            Assert.Equal({b.Evento}, eventos)
        Next
    End Sub

    <Fact>
    Public Sub DesHacerEmpiezaDeshabilitadoYLevantaSuEventoAlHabilitarlo()
        Escuchar()
        Assert.False(barra.tlbarBtnDesHacer.Enabled)
        barra.tlbarBtnDesHacer.PerformClick()
        ' A click on the disabled button is dropped by PerformClick, so no event is recorded.
        Assert.Empty(eventos)

        barra.tlbarBtnDesHacer.Enabled = True
        barra.tlbarBtnDesHacer.PerformClick()
        Assert.Equal({"ApiDesHacer_Click"}, eventos)
    End Sub

    <Fact>
    Public Sub CadaBotonTieneSusImagenesYSuTooltip()
        For Each b In Botones()
            Assert.NotNull(b.Boton.Appearance.ImageBackground)
            ' The close button is the only one not required to have a disabled image.
            If b.Boton IsNot barra.tlbarBtnCerrar Then Assert.NotNull(b.Boton.Appearance.ImageBackgroundDisabled)
            ' The tooltip text is read back from the ToolTip the bar's manager set it on.
            Assert.Equal(b.Texto, barra.tooTipGeneral.GetToolTip(b.Boton))
        Next
    End Sub

    <Fact>
    Public Sub SinSuscriptorUnClickNoHaceNadaYCerrarNoCierraElFormulario()
        barra.tlbarBtnDesHacer.Enabled = True
        For Each b In Botones()
            ' Record.Exception returns null when the click throws nothing, so raising an event
            ' with no subscribers must be harmless.
            Assert.Null(Record.Exception(Sub() b.Boton.PerformClick()))
        Next
        ' The form stays open because only a subscriber's handler closes it.
        Assert.True(formulario.Visible)
    End Sub
End Class

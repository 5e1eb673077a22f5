''' <summary>
''' Checks, through Principal's buttons, how the shared MensajeForm shows the phrases of utils.dll:
''' in turn and wrapping to the first, in the chosen font and color, centred or bottom right per ub2
''' and ub3, and not at all without phrases. Timed steps are polled with Esperar.
''' </summary>
Public Class MensajeFormTests
    Inherits VentanaTest

    ''' <summary>
    ''' The My.Forms default instance, the same object Principal shows, so its state can be read
    ''' here.
    ''' </summary>
    Private ReadOnly Mensaje As MensajeForm = Global.autohipnosis.My.Forms.MensajeForm

    <Fact>
    Public Sub Iniciar_MuestraLasFrasesPorTurnoYVuelveALaPrimera()
        Dim p = Abrir("uno", "dos")
        p.IniciarBtn.PerformClick()
        Assert.False(p.IniciarBtn.Enabled OrElse p.FrasesListBox.Enabled OrElse p.EditFuenteBtn.Enabled OrElse p.EditColorBtn.Enabled)
        Assert.True(p.DetenerBtn.Enabled)
        ' The third "uno" proves the cycle wraps back to the first phrase.
        For Each frase In {"uno", "dos", "uno"}
            Assert.True(Esperar(Function() Mensaje.Visible))
            Assert.Equal(frase, Mensaje.MensajeTexto.Text)
            Assert.Equal(p.ConfText.Font, Mensaje.MensajeTexto.Font)
            Assert.Equal(p.ConfColor.Color, Mensaje.MensajeTexto.ForeColor)
            ' Dura (200 ms) hides it well before Tem (2 s) shows the next one.
            Assert.True(Esperar(Function() Not Mensaje.Visible, 1000))
        Next
    End Sub

    <Fact>
    Public Sub Ubicacion_CentradoYAbajoALaDerecha()
        Dim p = Abrir("uno")
        p.ub2.Checked = True
        p.IniciarBtn.PerformClick()
        Assert.True(Esperar(Function() Mensaje.Visible))
        Dim px = Screen.PrimaryScreen.Bounds.Width - Mensaje.MensajeTexto.Width
        Dim py = Screen.PrimaryScreen.Bounds.Height - Mensaje.MensajeTexto.Height
        ' A 1920x1080 screen and a 400x50 label give px 1520, py 1030, so (760, 515).
        Assert.Equal(New Point(CInt(px / 2), CInt(py / 2)), Mensaje.Location)
        p.ub3.Checked = True
        ' The new place is checked on the next display, after the current one hides.
        Assert.True(Esperar(Function() Not Mensaje.Visible))
        Assert.True(Esperar(Function() Mensaje.Visible))
        ' With the same sizes this is (1520, 1000), 30 pixels above the bottom edge.
        Assert.Equal(New Point(px, py - 30), Mensaje.Location)
    End Sub

    <Fact>
    Public Sub Iniciar_SinFrasesNoMuestraNada()
        Abrir().IniciarBtn.PerformClick()
        ' Waits the whole default 3 s before returning False.
        Assert.False(Esperar(Function() Mensaje.Visible))
    End Sub

    <Fact>
    Public Sub Detener_OcultaYParaYLaSiguienteFraseUsaLaFuenteYElColorElegidos()
        Dim p = Abrir("uno")
        p.IniciarBtn.PerformClick()
        Assert.True(Esperar(Function() Mensaje.Visible))
        p.DetenerBtn.PerformClick()
        ' Checked without waiting, because stopping hides the message at once.
        Assert.False(Mensaje.Visible)
        Assert.False(p.Activo.Enabled OrElse p.Tiempo.Enabled OrElse p.DetenerBtn.Enabled)
        Assert.True(p.IniciarBtn.Enabled AndAlso p.FrasesListBox.Enabled AndAlso p.EditFuenteBtn.Enabled AndAlso p.EditColorBtn.Enabled)
        p.ConfText.Font = New Font(FontFamily.GenericSerif, 24)
        p.ConfColor.Color = Color.Blue
        p.IniciarBtn.PerformClick()
        Assert.True(Esperar(Function() Mensaje.Visible))
        Assert.Equal(p.ConfText.Font, Mensaje.MensajeTexto.Font)
        Assert.Equal(Color.Blue, Mensaje.MensajeTexto.ForeColor)
    End Sub
End Class

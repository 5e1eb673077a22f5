' The forms share utils.dll and the screen, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Principal as the program shows it, over a utils.dll written beside the program.
''' </summary>
Public MustInherit Class VentanaTest
    Implements IDisposable

    Protected ReadOnly Frases As String = IO.Path.Combine(Application.StartupPath, "utils.dll")
    Protected Ventana As Principal

    ''' <summary>With no lines there is no utils.dll.</summary>
    Protected Function Abrir(ParamArray lineas() As String) As Principal
        If lineas.Length = 0 Then IO.File.Delete(Frases) Else IO.File.WriteAllLines(Frases, lineas)
        Ventana = New Principal()
        Ventana.Show()
        Application.DoEvents()
        Return Ventana
    End Function

    ''' <summary>Lets the timers tick until the condition holds or the time is up.</summary>
    Protected Shared Function Esperar(condicion As Func(Of Boolean), Optional milisegundos As Integer = 3000) As Boolean
        Dim limite = Now.AddMilliseconds(milisegundos)
        Do Until condicion() OrElse Now > limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condicion()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.autohipnosis.My.Forms.MensajeForm.Hide()
        Ventana.Dispose()
    End Sub
End Class

Public Class PrincipalTests
    Inherits VentanaTest

    <Fact>
    Public Sub Cargar_LeeUtilsDllSinLaPrimeraLineaEnBlanco()
        Assert.Equal({"uno", "dos", ""}, Abrir("uno", "", "dos", "").FrasesListBox.Items.Cast(Of String)())
        Ventana.Dispose()
        Assert.Empty(Abrir().FrasesListBox.Items)
    End Sub

    <Fact>
    Public Sub Agregar_AnadeLaFraseEscritaYLaSeleccionaPeroNoUnaVacia()
        Dim p = Abrir("uno")
        p.NuevaFrase.Text = "dos"
        p.FraseAgregarBtn.PerformClick()
        Assert.Equal({"uno", "dos"}, p.FrasesListBox.Items.Cast(Of String)())
        Assert.Equal("", p.NuevaFrase.Text)
        Assert.Equal(1, p.FrasesListBox.SelectedIndex)
        p.FraseAgregarBtn.PerformClick()
        Assert.Equal(2, p.FrasesListBox.Items.Count)
    End Sub

    <Fact>
    Public Sub Eliminar_QuitaLaSeleccionadaYNadaSinSeleccion()
        Dim p = Abrir("uno", "dos", "tres")
        p.FraseDelBtn.PerformClick()
        Assert.Equal(3, p.FrasesListBox.Items.Count)
        p.FrasesListBox.SelectedIndex = 0
        p.FraseDelBtn.PerformClick()
        Assert.Equal({"dos", "tres"}, p.FrasesListBox.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Cerrar_EscribeLaListaEnUtilsDll()
        Dim p = Abrir("uno")
        p.FrasesListBox.Items.Add("dos")
        p.Close()
        Assert.Equal({"uno", "dos"}, IO.File.ReadAllLines(Frases))
    End Sub

    <Fact>
    Public Sub Minimizar_OcultaYElIconoDeLaBandejaLaRestaura()
        Dim p = Abrir()
        p.WindowState = FormWindowState.Minimized
        Assert.True(Esperar(Function() Not p.Visible))
        Dim clic = GetType(NotifyIcon).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        clic.Invoke(p.Tray, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        ' Mono 6.8 raises SizeChanged while it shows a minimized form, so there the form hides
        ' again before the click sets it back to Normal.
        Assert.True(Esperar(Function() p.WindowState = FormWindowState.Normal))
    End Sub
End Class

''' <summary>
''' Shows the phrases in a list one at a time in a separate message form, on a repeating schedule.
''' Start locks the list and the style buttons, then enables the Activo timer. Each Activo tick
''' places and shows the next phrase and starts Tiempo, whose single tick hides it again. Stop
''' undoes the locks and halts both timers. The list is read from utils.dll in the startup folder on
''' load and written back on closing, one phrase per line.
''' </summary>
Public Class Principal

    ''' <summary>
    ''' Index of the next phrase to show; it is reset to 0 on each start and wrapped by Activo_Tick.
    ''' </summary>
    Dim mensajeActual As Integer = 0
    Dim totalMensajes As Integer = 0

    Private Sub Tiempo_Tick(sender As Object, e As EventArgs) Handles Tiempo.Tick
        ' Disabling the timer first makes each hide happen once; Activo_Tick re-enables it for
        ' every phrase.
        Tiempo.Enabled = False
        MensajeForm.Hide()
    End Sub

    Private Sub IniciarBtn_Click(sender As Object, e As EventArgs) Handles IniciarBtn.Click
        ' Locking the list while running keeps its count fixed, so mensajeActual stays a valid
        ' index.
        IniciarBtn.Enabled = False
        FrasesListBox.Enabled = False
        DetenerBtn.Enabled = True
        EditFuenteBtn.Enabled = False
        EditColorBtn.Enabled = False
        mensajeActual = 0
        Activo.Enabled = True

    End Sub

    Private Sub Activo_Tick(sender As Object, e As EventArgs) Handles Activo.Tick
        totalMensajes = FrasesListBox.Items.Count
        MensajeForm.MensajeTexto.Text = ""
        If totalMensajes > 0 Then
            ' Both intervals are read on every tick, so changes to Dura (milliseconds) and Tem
            ' (seconds) apply from the next cycle; the first tick uses whatever interval Activo
            ' already had.
            Tiempo.Interval = Dura.Value
            Activo.Interval = Tem.Value * 1000
            MensajeForm.MensajeTexto.Text = FrasesListBox.Items(mensajeActual).ToString()
            MensajeForm.MensajeTexto.Font = ConfText.Font
            MensajeForm.MensajeTexto.ForeColor = ConfColor.Color
            Dim PX As Integer = Screen.PrimaryScreen.Bounds.Width - MensajeForm.MensajeTexto.Size.Width
            Dim PY As Integer = Screen.PrimaryScreen.Bounds.Height - MensajeForm.MensajeTexto.Size.Height
            Dim ubx As Integer, uby As Integer
            ' Random.Next throws on a negative upper bound, so a label wider or taller than the
            ' screen is clamped to 1.
            If PX < 0 Then PX = 1
            If PY < 0 Then PY = 1
            If ub1.Checked = True Then
                Dim Rx As New Random
                ubx = Rx.Next(0, PX)
                uby = Rx.Next(0, PY)
                MensajeForm.Location = New Point(ubx, uby)
            End If
            If ub2.Checked = True Then
                ' The / operator gives a Double that is rounded back to Integer: a PX of 1619
                ' gives 809.5, which is stored as 810.
                ubx = PX / 2
                uby = PY / 2
                MensajeForm.Location = New Point(ubx, uby)
            End If
            If ub3.Checked = True Then
                ubx = PX
                uby = PY - 30
                MensajeForm.Location = New Point(ubx, uby)
            End If

            Tiempo.Enabled = True
            MensajeForm.Show()
            ' The index wraps around the list: with 3 phrases it goes 0, 1, 2, 0.
            If mensajeActual >= (totalMensajes - 1) Then mensajeActual = 0 Else mensajeActual = (mensajeActual + 1)
        End If
    End Sub

    
    Private Sub DetenerBtn_Click(sender As Object, e As EventArgs) Handles DetenerBtn.Click
        IniciarBtn.Enabled = True
        FrasesListBox.Enabled = True
        DetenerBtn.Enabled = False
        EditFuenteBtn.Enabled = True
        EditColorBtn.Enabled = True
        MensajeForm.Hide()
        Tiempo.Enabled = False
        Activo.Enabled = False
    End Sub


    Private Sub Principal_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Any failure, such as a missing file on the first run, is swallowed, and the list
            ' starts empty.
            FrasesListBox.Items.AddRange(IO.File.ReadAllLines(Application.StartupPath & "\utils.dll"))
            FrasesListBox.Items.Remove("")
        Catch ex As Exception
        End Try
    End Sub


    Private Sub EditFuenteBtn_Click(sender As Object, e As EventArgs) Handles EditFuenteBtn.Click
        ' The font dialog's colour is set to the chosen text colour before the dialog is shown.
        ConfText.Color = ConfColor.Color
        ConfText.ShowDialog()
    End Sub

    Private Sub EditColorBtn_Click(sender As Object, e As EventArgs) Handles EditColorBtn.Click
        ConfColor.ShowDialog()
    End Sub

    Private Sub Web_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Web.LinkClicked
        Process.Start("http://www.velraria.com")
    End Sub

    Private Sub Tray_MouseClick(sender As Object, e As MouseEventArgs) Handles Tray.MouseClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Principal_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
        End If
    End Sub

    Private Sub FraseAgregarBtn_Click(sender As Object, e As EventArgs) Handles FraseAgregarBtn.Click
        If NuevaFrase.Text <> "" Then
            FrasesListBox.Items.Add(NuevaFrase.Text)
            NuevaFrase.Text = ""
            FrasesListBox.Refresh()
            FrasesListBox.SelectedIndex = (FrasesListBox.Items.Count - 1)
        End If
    End Sub

    Private Sub FraseDelBtn_Click(sender As Object, e As EventArgs) Handles FraseDelBtn.Click
        If FrasesListBox.SelectedItem <> "" Then
            FrasesListBox.Items.Remove(FrasesListBox.SelectedItem)
            FrasesListBox.Refresh()
            ' After removal the last item is selected; on an empty list this is -1, which clears
            ' the selection.
            FrasesListBox.SelectedIndex = (FrasesListBox.Items.Count - 1)
        End If
    End Sub

    Private Sub Principal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' False overwrites the file, so it matches the list in the one-phrase-per-line form
            ' that Principal_Load reads.
            Dim Writer As New System.IO.StreamWriter(Application.StartupPath & "\utils.dll", False)
            For Each Item As String In FrasesListBox.Items
                Writer.WriteLine(Item)
            Next
            Writer.Flush()
            Writer.Close()
            Writer.Dispose()
        Catch ex As Exception

        End Try
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.Tiempo = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Dura = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DetenerBtn = New System.Windows.Forms.Button()
        Me.IniciarBtn = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.NuevaFrase = New System.Windows.Forms.TextBox()
        Me.FraseAgregarBtn = New System.Windows.Forms.Button()
        Me.FraseDelBtn = New System.Windows.Forms.Button()
        Me.FrasesListBox = New System.Windows.Forms.ListBox()
        Me.Activo = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.EditColorBtn = New System.Windows.Forms.Button()
        Me.EditFuenteBtn = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ub3 = New System.Windows.Forms.RadioButton()
        Me.ub2 = New System.Windows.Forms.RadioButton()
        Me.ub1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tem = New System.Windows.Forms.NumericUpDown()
        Me.ConfText = New System.Windows.Forms.FontDialog()
        Me.ConfColor = New System.Windows.Forms.ColorDialog()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Web = New System.Windows.Forms.LinkLabel()
        Me.Tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Tem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tiempo
        '
        Me.Tiempo.Interval = 1000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Dura)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 271)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(156, 63)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Duración"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(66, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Milisegundos"
        '
        'Dura
        '
        Me.Dura.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Dura.Location = New System.Drawing.Point(6, 19)
        Me.Dura.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Dura.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Dura.Name = "Dura"
        Me.Dura.ReadOnly = True
        Me.Dura.Size = New System.Drawing.Size(54, 20)
        Me.Dura.TabIndex = 0
        Me.Dura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Dura.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DetenerBtn)
        Me.GroupBox2.Controls.Add(Me.IniciarBtn)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Principal"
        '
        'DetenerBtn
        '
        Me.DetenerBtn.Enabled = False
        Me.DetenerBtn.Location = New System.Drawing.Point(87, 19)
        Me.DetenerBtn.Name = "DetenerBtn"
        Me.DetenerBtn.Size = New System.Drawing.Size(75, 23)
        Me.DetenerBtn.TabIndex = 1
        Me.DetenerBtn.Text = "Detener"
        Me.DetenerBtn.UseVisualStyleBackColor = True
        '
        'IniciarBtn
        '
        Me.IniciarBtn.Location = New System.Drawing.Point(6, 19)
        Me.IniciarBtn.Name = "IniciarBtn"
        Me.IniciarBtn.Size = New System.Drawing.Size(75, 23)
        Me.IniciarBtn.TabIndex = 0
        Me.IniciarBtn.Text = "Iniciar"
        Me.IniciarBtn.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.NuevaFrase)
        Me.GroupBox3.Controls.Add(Me.FraseAgregarBtn)
        Me.GroupBox3.Controls.Add(Me.FraseDelBtn)
        Me.GroupBox3.Controls.Add(Me.FrasesListBox)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 74)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 191)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Frases"
        '
        'NuevaFrase
        '
        Me.NuevaFrase.Location = New System.Drawing.Point(7, 160)
        Me.NuevaFrase.Name = "NuevaFrase"
        Me.NuevaFrase.Size = New System.Drawing.Size(385, 20)
        Me.NuevaFrase.TabIndex = 3
        '
        'FraseAgregarBtn
        '
        Me.FraseAgregarBtn.Location = New System.Drawing.Point(398, 159)
        Me.FraseAgregarBtn.Name = "FraseAgregarBtn"
        Me.FraseAgregarBtn.Size = New System.Drawing.Size(75, 23)
        Me.FraseAgregarBtn.TabIndex = 2
        Me.FraseAgregarBtn.Text = "Agregar"
        Me.FraseAgregarBtn.UseVisualStyleBackColor = True
        '
        'FraseDelBtn
        '
        Me.FraseDelBtn.Location = New System.Drawing.Point(479, 159)
        Me.FraseDelBtn.Name = "FraseDelBtn"
        Me.FraseDelBtn.Size = New System.Drawing.Size(75, 23)
        Me.FraseDelBtn.TabIndex = 1
        Me.FraseDelBtn.Text = "Eliminar"
        Me.FraseDelBtn.UseVisualStyleBackColor = True
        '
        'FrasesListBox
        '
        Me.FrasesListBox.FormattingEnabled = True
        Me.FrasesListBox.Location = New System.Drawing.Point(6, 19)
        Me.FrasesListBox.Name = "FrasesListBox"
        Me.FrasesListBox.Size = New System.Drawing.Size(548, 134)
        Me.FrasesListBox.TabIndex = 0
        '
        'Activo
        '
        Me.Activo.Interval = 2000
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EditColorBtn)
        Me.GroupBox4.Controls.Add(Me.EditFuenteBtn)
        Me.GroupBox4.Location = New System.Drawing.Point(174, 271)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(110, 132)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Texto"
        '
        'EditColorBtn
        '
        Me.EditColorBtn.Location = New System.Drawing.Point(6, 64)
        Me.EditColorBtn.Name = "EditColorBtn"
        Me.EditColorBtn.Size = New System.Drawing.Size(96, 23)
        Me.EditColorBtn.TabIndex = 2
        Me.EditColorBtn.Text = "Cambiar Color"
        Me.EditColorBtn.UseVisualStyleBackColor = True
        '
        'EditFuenteBtn
        '
        Me.EditFuenteBtn.Location = New System.Drawing.Point(6, 35)
        Me.EditFuenteBtn.Name = "EditFuenteBtn"
        Me.EditFuenteBtn.Size = New System.Drawing.Size(96, 23)
        Me.EditFuenteBtn.TabIndex = 1
        Me.EditFuenteBtn.Text = "Cambiar Fuente"
        Me.EditFuenteBtn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ub3)
        Me.GroupBox5.Controls.Add(Me.ub2)
        Me.GroupBox5.Controls.Add(Me.ub1)
        Me.GroupBox5.Location = New System.Drawing.Point(290, 272)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(146, 132)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ubicación de la frase"
        '
        'ub3
        '
        Me.ub3.AutoSize = True
        Me.ub3.Location = New System.Drawing.Point(6, 77)
        Me.ub3.Name = "ub3"
        Me.ub3.Size = New System.Drawing.Size(114, 17)
        Me.ub3.TabIndex = 2
        Me.ub3.Text = "Abajo a la derecha"
        Me.ub3.UseVisualStyleBackColor = True
        '
        'ub2
        '
        Me.ub2.AutoSize = True
        Me.ub2.Location = New System.Drawing.Point(6, 54)
        Me.ub2.Name = "ub2"
        Me.ub2.Size = New System.Drawing.Size(68, 17)
        Me.ub2.TabIndex = 1
        Me.ub2.Text = "Centrado"
        Me.ub2.UseVisualStyleBackColor = True
        '
        'ub1
        '
        Me.ub1.AutoSize = True
        Me.ub1.Checked = True
        Me.ub1.Location = New System.Drawing.Point(6, 32)
        Me.ub1.Name = "ub1"
        Me.ub1.Size = New System.Drawing.Size(99, 17)
        Me.ub1.TabIndex = 0
        Me.ub1.TabStop = True
        Me.ub1.Text = "Aleatoreamente"
        Me.ub1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Tem)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 335)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(156, 67)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tiempo entre frases"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(66, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Segundos"
        '
        'Tem
        '
        Me.Tem.Location = New System.Drawing.Point(6, 29)
        Me.Tem.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Tem.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Tem.Name = "Tem"
        Me.Tem.ReadOnly = True
        Me.Tem.Size = New System.Drawing.Size(54, 20)
        Me.Tem.TabIndex = 1
        Me.Tem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tem.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ConfText
        '
        Me.ConfText.Color = System.Drawing.Color.Red
        Me.ConfText.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ConfColor
        '
        Me.ConfColor.Color = System.Drawing.Color.Red
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Web)
        Me.GroupBox8.Location = New System.Drawing.Point(442, 272)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(130, 75)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Visitanos"
        '
        'Web
        '
        Me.Web.AutoSize = True
        Me.Web.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.Web.Location = New System.Drawing.Point(25, 32)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(82, 13)
        Me.Web.TabIndex = 0
        Me.Web.TabStop = True
        Me.Web.Text = "www.velraria.com"
        '
        'Tray
        '
        Me.Tray.Icon = CType(resources.GetObject("Tray.Icon"), System.Drawing.Icon)
        Me.Tray.Text = "Velraria - Auto Hipnosis"
        Me.Tray.Visible = True
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 408)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Principal"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Velraria - Auto Hipnosis | V 1.0 Beta"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Dura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Tem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tiempo As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DetenerBtn As System.Windows.Forms.Button
    Friend WithEvents IniciarBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Activo As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Dura As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ub3 As System.Windows.Forms.RadioButton
    Friend WithEvents ub2 As System.Windows.Forms.RadioButton
    Friend WithEvents ub1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tem As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConfText As System.Windows.Forms.FontDialog
    Friend WithEvents EditFuenteBtn As System.Windows.Forms.Button
    Friend WithEvents EditColorBtn As System.Windows.Forms.Button
    Friend WithEvents ConfColor As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Web As System.Windows.Forms.LinkLabel
    Friend WithEvents Tray As System.Windows.Forms.NotifyIcon
    Friend WithEvents FrasesListBox As System.Windows.Forms.ListBox
    Friend WithEvents NuevaFrase As System.Windows.Forms.TextBox
    Friend WithEvents FraseAgregarBtn As System.Windows.Forms.Button
    Friend WithEvents FraseDelBtn As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pnlHorarioSemanal
    Inherits pnlTrabajoTemplate

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.comboGrupo = New System.Windows.Forms.ComboBox()
        Me.lblGrupo = New System.Windows.Forms.Label()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.lblComoUsar = New System.Windows.Forms.Label()
        Me.lblInfoMaterias1 = New System.Windows.Forms.Label()
        Me.pnlScrollDetallado = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlDias = New System.Windows.Forms.Panel()
        Me.hora1 = New System.Windows.Forms.Label()
        Me.hora2 = New System.Windows.Forms.Label()
        Me.hora3 = New System.Windows.Forms.Label()
        Me.hora4 = New System.Windows.Forms.Label()
        Me.hora5 = New System.Windows.Forms.Label()
        Me.hora6 = New System.Windows.Forms.Label()
        Me.hora7 = New System.Windows.Forms.Label()
        Me.hora8 = New System.Windows.Forms.Label()
        Me.pnlFondo = New System.Windows.Forms.Panel()
        Me.comboTurno = New System.Windows.Forms.ComboBox()
        Me.lblTurno = New System.Windows.Forms.Label()
        Me.grpFiltrar = New System.Windows.Forms.GroupBox()
        Me.imgNo3 = New System.Windows.Forms.PictureBox()
        Me.imgNo2 = New System.Windows.Forms.PictureBox()
        Me.imgNo1 = New System.Windows.Forms.PictureBox()
        Me.chkEntera = New System.Windows.Forms.CheckBox()
        Me.lblDia = New System.Windows.Forms.Label()
        Me.comboDia = New System.Windows.Forms.ComboBox()
        Me.pnlDias.SuspendLayout()
        Me.grpFiltrar.SuspendLayout()
        CType(Me.imgNo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'comboGrupo
        '
        Me.comboGrupo.BackColor = System.Drawing.SystemColors.Window
        Me.comboGrupo.CausesValidation = False
        Me.comboGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGrupo.Enabled = False
        Me.comboGrupo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.comboGrupo.Font = New System.Drawing.Font("Lato", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGrupo.FormattingEnabled = True
        Me.comboGrupo.Items.AddRange(New Object() {"3ºero BG", "2ºdo BG", "1ºero BG"})
        Me.comboGrupo.Location = New System.Drawing.Point(179, 52)
        Me.comboGrupo.Name = "comboGrupo"
        Me.comboGrupo.Size = New System.Drawing.Size(121, 31)
        Me.comboGrupo.TabIndex = 0
        Me.comboGrupo.TabStop = False
        '
        'lblGrupo
        '
        Me.lblGrupo.AutoSize = True
        Me.lblGrupo.Font = New System.Drawing.Font("Lato Light", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrupo.ForeColor = System.Drawing.Color.White
        Me.lblGrupo.Location = New System.Drawing.Point(173, 15)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(90, 33)
        Me.lblGrupo.TabIndex = 2
        Me.lblGrupo.Text = "Grupo"
        '
        'btnTest
        '
        Me.btnTest.Font = New System.Drawing.Font("Lato", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTest.Location = New System.Drawing.Point(607, 59)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(157, 30)
        Me.btnTest.TabIndex = 5
        Me.btnTest.Text = "test agregar materia"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'lblComoUsar
        '
        Me.lblComoUsar.Font = New System.Drawing.Font("Lato Light", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComoUsar.ForeColor = System.Drawing.Color.White
        Me.lblComoUsar.Location = New System.Drawing.Point(3, 0)
        Me.lblComoUsar.Name = "lblComoUsar"
        Me.lblComoUsar.Size = New System.Drawing.Size(991, 690)
        Me.lblComoUsar.TabIndex = 6
        Me.lblComoUsar.Text = "Para visualizar los horarios," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "escoja un grupo y un día"
        Me.lblComoUsar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfoMaterias1
        '
        Me.lblInfoMaterias1.AutoSize = True
        Me.lblInfoMaterias1.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoMaterias1.Font = New System.Drawing.Font("Lato", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoMaterias1.ForeColor = System.Drawing.Color.White
        Me.lblInfoMaterias1.Location = New System.Drawing.Point(28, 124)
        Me.lblInfoMaterias1.Name = "lblInfoMaterias1"
        Me.lblInfoMaterias1.Size = New System.Drawing.Size(313, 48)
        Me.lblInfoMaterias1.TabIndex = 7
        Me.lblInfoMaterias1.Text = "Materias del día "
        Me.lblInfoMaterias1.Visible = False
        '
        'pnlScrollDetallado
        '
        Me.pnlScrollDetallado.AutoScroll = True
        Me.pnlScrollDetallado.Location = New System.Drawing.Point(0, 32)
        Me.pnlScrollDetallado.Name = "pnlScrollDetallado"
        Me.pnlScrollDetallado.Size = New System.Drawing.Size(937, 441)
        Me.pnlScrollDetallado.TabIndex = 9
        '
        'pnlDias
        '
        Me.pnlDias.Controls.Add(Me.hora1)
        Me.pnlDias.Controls.Add(Me.hora2)
        Me.pnlDias.Controls.Add(Me.hora3)
        Me.pnlDias.Controls.Add(Me.hora4)
        Me.pnlDias.Controls.Add(Me.hora5)
        Me.pnlDias.Controls.Add(Me.hora6)
        Me.pnlDias.Controls.Add(Me.hora7)
        Me.pnlDias.Controls.Add(Me.hora8)
        Me.pnlDias.Controls.Add(Me.pnlScrollDetallado)
        Me.pnlDias.Controls.Add(Me.pnlFondo)
        Me.pnlDias.Location = New System.Drawing.Point(36, 175)
        Me.pnlDias.Name = "pnlDias"
        Me.pnlDias.Size = New System.Drawing.Size(940, 473)
        Me.pnlDias.TabIndex = 10
        Me.pnlDias.Visible = False
        '
        'hora1
        '
        Me.hora1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora1.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora1.ForeColor = System.Drawing.Color.White
        Me.hora1.Location = New System.Drawing.Point(1, 1)
        Me.hora1.Name = "hora1"
        Me.hora1.Size = New System.Drawing.Size(67, 30)
        Me.hora1.TabIndex = 0
        Me.hora1.Text = "Grupo"
        Me.hora1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora2
        '
        Me.hora2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora2.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora2.ForeColor = System.Drawing.Color.White
        Me.hora2.Location = New System.Drawing.Point(69, 1)
        Me.hora2.Name = "hora2"
        Me.hora2.Size = New System.Drawing.Size(120, 30)
        Me.hora2.TabIndex = 0
        Me.hora2.Text = "13:00"
        Me.hora2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora3
        '
        Me.hora3.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora3.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora3.ForeColor = System.Drawing.Color.White
        Me.hora3.Location = New System.Drawing.Point(190, 1)
        Me.hora3.Name = "hora3"
        Me.hora3.Size = New System.Drawing.Size(120, 30)
        Me.hora3.TabIndex = 0
        Me.hora3.Text = "14:00"
        Me.hora3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora4
        '
        Me.hora4.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora4.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora4.ForeColor = System.Drawing.Color.White
        Me.hora4.Location = New System.Drawing.Point(311, 1)
        Me.hora4.Name = "hora4"
        Me.hora4.Size = New System.Drawing.Size(120, 30)
        Me.hora4.TabIndex = 0
        Me.hora4.Text = "15:00"
        Me.hora4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora5
        '
        Me.hora5.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora5.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora5.ForeColor = System.Drawing.Color.White
        Me.hora5.Location = New System.Drawing.Point(432, 1)
        Me.hora5.Name = "hora5"
        Me.hora5.Size = New System.Drawing.Size(120, 30)
        Me.hora5.TabIndex = 0
        Me.hora5.Text = "16:00"
        Me.hora5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora6
        '
        Me.hora6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora6.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora6.ForeColor = System.Drawing.Color.White
        Me.hora6.Location = New System.Drawing.Point(553, 1)
        Me.hora6.Name = "hora6"
        Me.hora6.Size = New System.Drawing.Size(120, 30)
        Me.hora6.TabIndex = 0
        Me.hora6.Text = "17:00"
        Me.hora6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora7
        '
        Me.hora7.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora7.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora7.ForeColor = System.Drawing.Color.White
        Me.hora7.Location = New System.Drawing.Point(674, 1)
        Me.hora7.Name = "hora7"
        Me.hora7.Size = New System.Drawing.Size(120, 30)
        Me.hora7.TabIndex = 0
        Me.hora7.Text = "18:00"
        Me.hora7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hora8
        '
        Me.hora8.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.hora8.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hora8.ForeColor = System.Drawing.Color.White
        Me.hora8.Location = New System.Drawing.Point(795, 1)
        Me.hora8.Name = "hora8"
        Me.hora8.Size = New System.Drawing.Size(120, 30)
        Me.hora8.TabIndex = 0
        Me.hora8.Text = "19:00"
        Me.hora8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlFondo
        '
        Me.pnlFondo.BackColor = System.Drawing.Color.White
        Me.pnlFondo.Location = New System.Drawing.Point(0, 0)
        Me.pnlFondo.Name = "pnlFondo"
        Me.pnlFondo.Size = New System.Drawing.Size(916, 32)
        Me.pnlFondo.TabIndex = 10
        '
        'comboTurno
        '
        Me.comboTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTurno.Font = New System.Drawing.Font("Lato", 14.25!, System.Drawing.FontStyle.Bold)
        Me.comboTurno.FormattingEnabled = True
        Me.comboTurno.Items.AddRange(New Object() {"Vespertino"})
        Me.comboTurno.Location = New System.Drawing.Point(436, 52)
        Me.comboTurno.Name = "comboTurno"
        Me.comboTurno.Size = New System.Drawing.Size(121, 31)
        Me.comboTurno.TabIndex = 11
        '
        'lblTurno
        '
        Me.lblTurno.AutoSize = True
        Me.lblTurno.Font = New System.Drawing.Font("Lato Light", 20.25!)
        Me.lblTurno.ForeColor = System.Drawing.Color.White
        Me.lblTurno.Location = New System.Drawing.Point(430, 15)
        Me.lblTurno.Name = "lblTurno"
        Me.lblTurno.Size = New System.Drawing.Size(85, 33)
        Me.lblTurno.TabIndex = 12
        Me.lblTurno.Text = "Turno"
        '
        'grpFiltrar
        '
        Me.grpFiltrar.Controls.Add(Me.imgNo3)
        Me.grpFiltrar.Controls.Add(Me.imgNo2)
        Me.grpFiltrar.Controls.Add(Me.imgNo1)
        Me.grpFiltrar.Controls.Add(Me.comboGrupo)
        Me.grpFiltrar.Controls.Add(Me.chkEntera)
        Me.grpFiltrar.Controls.Add(Me.lblTurno)
        Me.grpFiltrar.Controls.Add(Me.comboTurno)
        Me.grpFiltrar.Controls.Add(Me.lblDia)
        Me.grpFiltrar.Controls.Add(Me.comboDia)
        Me.grpFiltrar.Controls.Add(Me.lblGrupo)
        Me.grpFiltrar.Font = New System.Drawing.Font("Lato Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFiltrar.ForeColor = System.Drawing.Color.White
        Me.grpFiltrar.Location = New System.Drawing.Point(36, 13)
        Me.grpFiltrar.Name = "grpFiltrar"
        Me.grpFiltrar.Size = New System.Drawing.Size(565, 108)
        Me.grpFiltrar.TabIndex = 13
        Me.grpFiltrar.TabStop = False
        Me.grpFiltrar.Text = "Filtrar por"
        '
        'imgNo3
        '
        Me.imgNo3.BackgroundImage = Global.Minerva.Resources.no
        Me.imgNo3.Location = New System.Drawing.Point(537, 24)
        Me.imgNo3.Name = "imgNo3"
        Me.imgNo3.Size = New System.Drawing.Size(20, 20)
        Me.imgNo3.TabIndex = 17
        Me.imgNo3.TabStop = False
        Me.imgNo3.Visible = False
        '
        'imgNo2
        '
        Me.imgNo2.BackgroundImage = Global.Minerva.Resources.no
        Me.imgNo2.Location = New System.Drawing.Point(410, 24)
        Me.imgNo2.Name = "imgNo2"
        Me.imgNo2.Size = New System.Drawing.Size(20, 20)
        Me.imgNo2.TabIndex = 16
        Me.imgNo2.TabStop = False
        Me.imgNo2.Visible = False
        '
        'imgNo1
        '
        Me.imgNo1.BackgroundImage = Global.Minerva.Resources.no
        Me.imgNo1.Location = New System.Drawing.Point(280, 24)
        Me.imgNo1.Name = "imgNo1"
        Me.imgNo1.Size = New System.Drawing.Size(20, 20)
        Me.imgNo1.TabIndex = 15
        Me.imgNo1.TabStop = False
        '
        'chkEntera
        '
        Me.chkEntera.AutoSize = True
        Me.chkEntera.BackColor = System.Drawing.Color.Transparent
        Me.chkEntera.Checked = True
        Me.chkEntera.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEntera.Font = New System.Drawing.Font("Lato Light", 13.75!)
        Me.chkEntera.Location = New System.Drawing.Point(5, 41)
        Me.chkEntera.Name = "chkEntera"
        Me.chkEntera.Size = New System.Drawing.Size(175, 52)
        Me.chkEntera.TabIndex = 14
        Me.chkEntera.Text = "Semana entera" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Todos los grupos)"
        Me.chkEntera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEntera.UseVisualStyleBackColor = False
        '
        'lblDia
        '
        Me.lblDia.AutoSize = True
        Me.lblDia.Font = New System.Drawing.Font("Lato Light", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDia.ForeColor = System.Drawing.Color.White
        Me.lblDia.Location = New System.Drawing.Point(303, 15)
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Size = New System.Drawing.Size(55, 33)
        Me.lblDia.TabIndex = 3
        Me.lblDia.Text = "Día"
        '
        'comboDia
        '
        Me.comboDia.CausesValidation = False
        Me.comboDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboDia.Font = New System.Drawing.Font("Lato", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboDia.FormattingEnabled = True
        Me.comboDia.Items.AddRange(New Object() {"Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado"})
        Me.comboDia.Location = New System.Drawing.Point(309, 52)
        Me.comboDia.Name = "comboDia"
        Me.comboDia.Size = New System.Drawing.Size(121, 31)
        Me.comboDia.TabIndex = 4
        Me.comboDia.TabStop = False
        '
        'pnlHorarioSemanal
        '
        Me.Controls.Add(Me.grpFiltrar)
        Me.Controls.Add(Me.pnlDias)
        Me.Controls.Add(Me.lblInfoMaterias1)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.lblComoUsar)
        Me.Name = "pnlHorarioSemanal"
        Me.pnlDias.ResumeLayout(False)
        Me.grpFiltrar.ResumeLayout(False)
        Me.grpFiltrar.PerformLayout()
        CType(Me.imgNo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgNo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents comboGrupo As System.Windows.Forms.ComboBox
    Friend WithEvents lblGrupo As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents lblComoUsar As System.Windows.Forms.Label
    Friend WithEvents lblInfoMaterias1 As System.Windows.Forms.Label
    Friend WithEvents pnlScrollDetallado As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlDias As System.Windows.Forms.Panel
    Friend WithEvents hora1 As System.Windows.Forms.Label
    Friend WithEvents hora3 As System.Windows.Forms.Label
    Friend WithEvents hora2 As System.Windows.Forms.Label
    Friend WithEvents hora4 As System.Windows.Forms.Label
    Friend WithEvents hora5 As System.Windows.Forms.Label
    Friend WithEvents hora7 As System.Windows.Forms.Label
    Friend WithEvents pnlFondo As System.Windows.Forms.Panel
    Friend WithEvents hora8 As System.Windows.Forms.Label
    Friend WithEvents hora6 As System.Windows.Forms.Label
    Friend WithEvents comboTurno As System.Windows.Forms.ComboBox
    Friend WithEvents lblTurno As System.Windows.Forms.Label
    Friend WithEvents grpFiltrar As System.Windows.Forms.GroupBox
    Friend WithEvents chkEntera As System.Windows.Forms.CheckBox
    Friend WithEvents lblDia As System.Windows.Forms.Label
    Friend WithEvents comboDia As System.Windows.Forms.ComboBox
    Friend WithEvents imgNo1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgNo3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgNo2 As System.Windows.Forms.PictureBox

End Class

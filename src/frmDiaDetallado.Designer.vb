<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiaDetallado
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.materia1 = New System.Windows.Forms.Label()
        Me.materia7 = New System.Windows.Forms.Label()
        Me.materia6 = New System.Windows.Forms.Label()
        Me.materia5 = New System.Windows.Forms.Label()
        Me.materia4 = New System.Windows.Forms.Label()
        Me.materia3 = New System.Windows.Forms.Label()
        Me.materia2 = New System.Windows.Forms.Label()
        Me.pnlFondo = New System.Windows.Forms.Panel()
        Me.grupo1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'materia1
        '
        Me.materia1.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia1.ForeColor = System.Drawing.Color.White
        Me.materia1.Location = New System.Drawing.Point(69, 0)
        Me.materia1.Name = "materia1"
        Me.materia1.Size = New System.Drawing.Size(120, 50)
        Me.materia1.TabIndex = 0
        Me.materia1.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'materia7
        '
        Me.materia7.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia7.ForeColor = System.Drawing.Color.White
        Me.materia7.Location = New System.Drawing.Point(795, 0)
        Me.materia7.Name = "materia7"
        Me.materia7.Size = New System.Drawing.Size(120, 50)
        Me.materia7.TabIndex = 0
        Me.materia7.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'materia6
        '
        Me.materia6.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia6.ForeColor = System.Drawing.Color.White
        Me.materia6.Location = New System.Drawing.Point(674, 0)
        Me.materia6.Name = "materia6"
        Me.materia6.Size = New System.Drawing.Size(120, 50)
        Me.materia6.TabIndex = 0
        Me.materia6.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'materia5
        '
        Me.materia5.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia5.ForeColor = System.Drawing.Color.White
        Me.materia5.Location = New System.Drawing.Point(553, 0)
        Me.materia5.Name = "materia5"
        Me.materia5.Size = New System.Drawing.Size(120, 50)
        Me.materia5.TabIndex = 0
        Me.materia5.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'materia4
        '
        Me.materia4.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia4.ForeColor = System.Drawing.Color.White
        Me.materia4.Location = New System.Drawing.Point(432, 0)
        Me.materia4.Name = "materia4"
        Me.materia4.Size = New System.Drawing.Size(120, 50)
        Me.materia4.TabIndex = 0
        Me.materia4.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'materia3
        '
        Me.materia3.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia3.ForeColor = System.Drawing.Color.White
        Me.materia3.Location = New System.Drawing.Point(311, 0)
        Me.materia3.Name = "materia3"
        Me.materia3.Size = New System.Drawing.Size(120, 50)
        Me.materia3.TabIndex = 0
        Me.materia3.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'materia2
        '
        Me.materia2.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materia2.ForeColor = System.Drawing.Color.White
        Me.materia2.Location = New System.Drawing.Point(190, 0)
        Me.materia2.Name = "materia2"
        Me.materia2.Size = New System.Drawing.Size(120, 50)
        Me.materia2.TabIndex = 0
        Me.materia2.Text = "Materia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profesor"
        Me.materia2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlFondo
        '
        Me.pnlFondo.BackColor = System.Drawing.Color.White
        Me.pnlFondo.Location = New System.Drawing.Point(0, 0)
        Me.pnlFondo.Name = "pnlFondo"
        Me.pnlFondo.Size = New System.Drawing.Size(916, 51)
        Me.pnlFondo.TabIndex = 1
        '
        'grupo1
        '
        Me.grupo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.grupo1.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grupo1.ForeColor = System.Drawing.Color.White
        Me.grupo1.Location = New System.Drawing.Point(1, 0)
        Me.grupo1.Name = "grupo1"
        Me.grupo1.Size = New System.Drawing.Size(67, 50)
        Me.grupo1.TabIndex = 2
        Me.grupo1.Text = "1ºBG"
        Me.grupo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmDiaDetallado
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.grupo1)
        Me.Controls.Add(Me.materia1)
        Me.Controls.Add(Me.materia2)
        Me.Controls.Add(Me.materia3)
        Me.Controls.Add(Me.materia4)
        Me.Controls.Add(Me.materia5)
        Me.Controls.Add(Me.materia6)
        Me.Controls.Add(Me.materia7)
        Me.Controls.Add(Me.pnlFondo)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "frmDiaDetallado"
        Me.Size = New System.Drawing.Size(916, 51)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents materia1 As System.Windows.Forms.Label
    Friend WithEvents materia7 As System.Windows.Forms.Label
    Friend WithEvents materia6 As System.Windows.Forms.Label
    Friend WithEvents materia5 As System.Windows.Forms.Label
    Friend WithEvents materia4 As System.Windows.Forms.Label
    Friend WithEvents materia3 As System.Windows.Forms.Label
    Friend WithEvents materia2 As System.Windows.Forms.Label
    Friend WithEvents pnlFondo As System.Windows.Forms.Panel
    Friend WithEvents grupo1 As System.Windows.Forms.Label

End Class

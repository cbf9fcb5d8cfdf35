<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDia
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
        Me.lblDia = New System.Windows.Forms.Label()
        Me.lstMaterias = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lblDia
        '
        Me.lblDia.Font = New System.Drawing.Font("Lato", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDia.ForeColor = System.Drawing.Color.White
        Me.lblDia.Location = New System.Drawing.Point(0, 0)
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Size = New System.Drawing.Size(280, 40)
        Me.lblDia.TabIndex = 0
        Me.lblDia.Text = "Día"
        Me.lblDia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstMaterias
        '
        Me.lstMaterias.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lstMaterias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstMaterias.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMaterias.ForeColor = System.Drawing.Color.White
        Me.lstMaterias.Location = New System.Drawing.Point(10, 45)
        Me.lstMaterias.Name = "lstMaterias"
        Me.lstMaterias.Size = New System.Drawing.Size(260, 195)
        Me.lstMaterias.TabIndex = 1
        '
        'frmDia
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Controls.Add(Me.lstMaterias)
        Me.Controls.Add(Me.lblDia)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "frmDia"
        Me.Size = New System.Drawing.Size(280, 250)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDia As System.Windows.Forms.Label
    Friend WithEvents lstMaterias As System.Windows.Forms.ListBox

End Class

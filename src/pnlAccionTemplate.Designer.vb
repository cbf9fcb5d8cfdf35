<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pnlAccionTemplate
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlFondoAlerta = New System.Windows.Forms.Panel()
        Me.lblTitulo2 = New System.Windows.Forms.Label()
        Me.lblCreditos = New System.Windows.Forms.Label()
        Me.logoPrograma = New System.Windows.Forms.PictureBox()
        CType(Me.logoPrograma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlFondoAlerta
        '
        Me.pnlFondoAlerta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlFondoAlerta.Location = New System.Drawing.Point(0, 161)
        Me.pnlFondoAlerta.Name = "pnlFondoAlerta"
        Me.pnlFondoAlerta.Size = New System.Drawing.Size(277, 30)
        Me.pnlFondoAlerta.TabIndex = 2
        '
        'lblTitulo2
        '
        Me.lblTitulo2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTitulo2.Font = New System.Drawing.Font("Lato Light", 36.0!)
        Me.lblTitulo2.ForeColor = System.Drawing.Color.White
        Me.lblTitulo2.Location = New System.Drawing.Point(0, 101)
        Me.lblTitulo2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.Size = New System.Drawing.Size(277, 59)
        Me.lblTitulo2.TabIndex = 3
        Me.lblTitulo2.Text = "Minerva"
        Me.lblTitulo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCreditos
        '
        Me.lblCreditos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCreditos.Font = New System.Drawing.Font("Lato Light", 13.0!)
        Me.lblCreditos.ForeColor = System.Drawing.Color.White
        Me.lblCreditos.Location = New System.Drawing.Point(0, 660)
        Me.lblCreditos.Name = "lblCreditos"
        Me.lblCreditos.Size = New System.Drawing.Size(277, 25)
        Me.lblCreditos.TabIndex = 4
        Me.lblCreditos.Text = "Minerva v1.0 by RENLEZA Software"
        Me.lblCreditos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'logoPrograma
        '
        Me.logoPrograma.BackColor = System.Drawing.Color.Transparent
        Me.logoPrograma.BackgroundImage = Global.Minerva.Resources.logoMinerva
        Me.logoPrograma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.logoPrograma.Location = New System.Drawing.Point(0, 19)
        Me.logoPrograma.Margin = New System.Windows.Forms.Padding(0)
        Me.logoPrograma.Name = "logoPrograma"
        Me.logoPrograma.Size = New System.Drawing.Size(277, 92)
        Me.logoPrograma.TabIndex = 1
        Me.logoPrograma.TabStop = False
        '
        'pnlAccionTemplate
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Controls.Add(Me.lblCreditos)
        Me.Controls.Add(Me.pnlFondoAlerta)
        Me.Controls.Add(Me.logoPrograma)
        Me.Controls.Add(Me.lblTitulo2)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "pnlAccionTemplate"
        Me.Size = New System.Drawing.Size(277, 690)
        CType(Me.logoPrograma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCreditos As System.Windows.Forms.Label
    Public WithEvents pnlFondoAlerta As System.Windows.Forms.Panel
    Public WithEvents logoPrograma As System.Windows.Forms.PictureBox
    Public WithEvents lblTitulo2 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Minerva
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Minerva))
        Me.pnlBorde = New System.Windows.Forms.Panel()
        Me.btnMinimizar = New System.Windows.Forms.Panel()
        Me.lblMinimizar = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Panel()
        Me.lblCerrar = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.pnlBorde.SuspendLayout()
        Me.btnMinimizar.SuspendLayout()
        Me.btnCerrar.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBorde
        '
        Me.pnlBorde.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.pnlBorde.Controls.Add(Me.btnMinimizar)
        Me.pnlBorde.Controls.Add(Me.btnCerrar)
        Me.pnlBorde.Controls.Add(Me.lblTitulo)
        Me.pnlBorde.Location = New System.Drawing.Point(0, 0)
        Me.pnlBorde.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlBorde.Name = "pnlBorde"
        Me.pnlBorde.Size = New System.Drawing.Size(1280, 720)
        Me.pnlBorde.TabIndex = 1
        '
        'btnMinimizar
        '
        Me.btnMinimizar.BackColor = System.Drawing.Color.Transparent
        Me.btnMinimizar.Controls.Add(Me.lblMinimizar)
        Me.btnMinimizar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnMinimizar.Location = New System.Drawing.Point(1209, 0)
        Me.btnMinimizar.Name = "btnMinimizar"
        Me.btnMinimizar.Size = New System.Drawing.Size(35, 27)
        Me.btnMinimizar.TabIndex = 2
        '
        'lblMinimizar
        '
        Me.lblMinimizar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMinimizar.BackColor = System.Drawing.Color.Transparent
        Me.lblMinimizar.Font = New System.Drawing.Font("SFNS Display", 20.0!)
        Me.lblMinimizar.ForeColor = System.Drawing.Color.White
        Me.lblMinimizar.Location = New System.Drawing.Point(2, -3)
        Me.lblMinimizar.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMinimizar.Name = "lblMinimizar"
        Me.lblMinimizar.Size = New System.Drawing.Size(35, 27)
        Me.lblMinimizar.TabIndex = 0
        Me.lblMinimizar.Text = "-"
        Me.lblMinimizar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Controls.Add(Me.lblCerrar)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCerrar.Location = New System.Drawing.Point(1245, 0)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(35, 27)
        Me.btnCerrar.TabIndex = 0
        '
        'lblCerrar
        '
        Me.lblCerrar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCerrar.BackColor = System.Drawing.Color.Transparent
        Me.lblCerrar.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCerrar.Font = New System.Drawing.Font("SFNS Display", 20.0!)
        Me.lblCerrar.ForeColor = System.Drawing.Color.White
        Me.lblCerrar.Location = New System.Drawing.Point(2, -3)
        Me.lblCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCerrar.Name = "lblCerrar"
        Me.lblCerrar.Size = New System.Drawing.Size(35, 27)
        Me.lblCerrar.TabIndex = 0
        Me.lblCerrar.Text = "✖"
        Me.lblCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitulo
        '
        Me.lblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTitulo.BackColor = System.Drawing.Color.Transparent
        Me.lblTitulo.Font = New System.Drawing.Font("Lato", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1280, 27)
        Me.lblTitulo.TabIndex = 1
        Me.lblTitulo.Text = "Minerva"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Minerva
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.pnlBorde)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Minerva"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minerva"
        Me.pnlBorde.ResumeLayout(False)
        Me.btnMinimizar.ResumeLayout(False)
        Me.btnCerrar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBorde As System.Windows.Forms.Panel
    Friend WithEvents btnCerrar As System.Windows.Forms.Panel
    Friend WithEvents lblCerrar As System.Windows.Forms.Label
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents btnMinimizar As System.Windows.Forms.Panel
    Friend WithEvents lblMinimizar As System.Windows.Forms.Label

End Class

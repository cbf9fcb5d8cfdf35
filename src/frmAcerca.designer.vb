<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcerca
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
        Me.pnlTrabajo = New System.Windows.Forms.Panel()
        Me.lblEmpresa = New System.Windows.Forms.Label()
        Me.lblHecho = New System.Windows.Forms.Label()
        Me.imgLogoRENLEZA = New System.Windows.Forms.PictureBox()
        Me.lblQueEs = New System.Windows.Forms.Label()
        Me.lblAutores = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.imgLogoMinerva = New System.Windows.Forms.PictureBox()
        Me.lblMinerva = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Panel()
        Me.lblCerrar = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.pnlTrabajo.SuspendLayout()
        CType(Me.imgLogoRENLEZA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogoMinerva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.btnCerrar.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTrabajo
        '
        Me.pnlTrabajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.pnlTrabajo.Controls.Add(Me.lblEmpresa)
        Me.pnlTrabajo.Controls.Add(Me.lblHecho)
        Me.pnlTrabajo.Controls.Add(Me.imgLogoRENLEZA)
        Me.pnlTrabajo.Controls.Add(Me.lblQueEs)
        Me.pnlTrabajo.Controls.Add(Me.lblAutores)
        Me.pnlTrabajo.Controls.Add(Me.lblVersion)
        Me.pnlTrabajo.Controls.Add(Me.imgLogoMinerva)
        Me.pnlTrabajo.Controls.Add(Me.lblMinerva)
        Me.pnlTrabajo.Location = New System.Drawing.Point(3, 27)
        Me.pnlTrabajo.Name = "pnlTrabajo"
        Me.pnlTrabajo.Size = New System.Drawing.Size(310, 330)
        Me.pnlTrabajo.TabIndex = 0
        '
        'lblEmpresa
        '
        Me.lblEmpresa.AutoSize = True
        Me.lblEmpresa.Font = New System.Drawing.Font("Lato", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpresa.ForeColor = System.Drawing.Color.White
        Me.lblEmpresa.Location = New System.Drawing.Point(135, 202)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(135, 21)
        Me.lblEmpresa.TabIndex = 7
        Me.lblEmpresa.Text = "RENLEZA Software"
        '
        'lblHecho
        '
        Me.lblHecho.AutoSize = True
        Me.lblHecho.Font = New System.Drawing.Font("Lato Light", 14.0!)
        Me.lblHecho.ForeColor = System.Drawing.Color.White
        Me.lblHecho.Location = New System.Drawing.Point(42, 200)
        Me.lblHecho.Name = "lblHecho"
        Me.lblHecho.Size = New System.Drawing.Size(95, 24)
        Me.lblHecho.TabIndex = 6
        Me.lblHecho.Text = "Hecho por"
        '
        'imgLogoRENLEZA
        '
        Me.imgLogoRENLEZA.BackColor = System.Drawing.Color.Transparent
        Me.imgLogoRENLEZA.BackgroundImage = Global.Minerva.Resources.logoRENLEZA
        Me.imgLogoRENLEZA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.imgLogoRENLEZA.Location = New System.Drawing.Point(9, 216)
        Me.imgLogoRENLEZA.Name = "imgLogoRENLEZA"
        Me.imgLogoRENLEZA.Size = New System.Drawing.Size(157, 111)
        Me.imgLogoRENLEZA.TabIndex = 3
        Me.imgLogoRENLEZA.TabStop = False
        '
        'lblQueEs
        '
        Me.lblQueEs.AutoSize = True
        Me.lblQueEs.Font = New System.Drawing.Font("Lato", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQueEs.ForeColor = System.Drawing.Color.White
        Me.lblQueEs.Location = New System.Drawing.Point(95, 137)
        Me.lblQueEs.Name = "lblQueEs"
        Me.lblQueEs.Size = New System.Drawing.Size(127, 19)
        Me.lblQueEs.TabIndex = 5
        Me.lblQueEs.Text = "Sistema de bedelía"
        '
        'lblAutores
        '
        Me.lblAutores.AutoSize = True
        Me.lblAutores.BackColor = System.Drawing.Color.Transparent
        Me.lblAutores.Font = New System.Drawing.Font("Lato", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutores.ForeColor = System.Drawing.Color.White
        Me.lblAutores.Location = New System.Drawing.Point(169, 233)
        Me.lblAutores.Name = "lblAutores"
        Me.lblAutores.Size = New System.Drawing.Size(142, 76)
        Me.lblAutores.TabIndex = 4
        Me.lblAutores.Text = "Laura Gómez" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sofía Pereira" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lucía Ferrer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diego Suárez"
        Me.lblAutores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Lato Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(0, 163)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(310, 26)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "Versión 0.0"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgLogoMinerva
        '
        Me.imgLogoMinerva.BackgroundImage = Global.Minerva.Resources.logoMinerva
        Me.imgLogoMinerva.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.imgLogoMinerva.Location = New System.Drawing.Point(99, 7)
        Me.imgLogoMinerva.Name = "imgLogoMinerva"
        Me.imgLogoMinerva.Size = New System.Drawing.Size(119, 102)
        Me.imgLogoMinerva.TabIndex = 0
        Me.imgLogoMinerva.TabStop = False
        '
        'lblMinerva
        '
        Me.lblMinerva.AutoSize = True
        Me.lblMinerva.Font = New System.Drawing.Font("Lato", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerva.ForeColor = System.Drawing.Color.White
        Me.lblMinerva.Location = New System.Drawing.Point(89, 103)
        Me.lblMinerva.Name = "lblMinerva"
        Me.lblMinerva.Size = New System.Drawing.Size(138, 39)
        Me.lblMinerva.TabIndex = 1
        Me.lblMinerva.Text = "Minerva"
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Controls.Add(Me.lblCerrar)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Location = New System.Drawing.Point(281, 0)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(35, 27)
        Me.btnCerrar.TabIndex = 1
        '
        'lblCerrar
        '
        Me.lblCerrar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCerrar.BackColor = System.Drawing.Color.Transparent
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
        Me.lblTitulo.Font = New System.Drawing.Font("Lato", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(3, 2)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(316, 24)
        Me.lblTitulo.TabIndex = 2
        Me.lblTitulo.Text = "Acerca de Minerva"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAcerca
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(316, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.pnlTrabajo)
        Me.Controls.Add(Me.lblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAcerca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acerca de Minerva"
        Me.pnlTrabajo.ResumeLayout(False)
        Me.pnlTrabajo.PerformLayout()
        CType(Me.imgLogoRENLEZA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLogoMinerva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.btnCerrar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTrabajo As System.Windows.Forms.Panel
    Friend WithEvents btnCerrar As System.Windows.Forms.Panel
    Friend WithEvents lblCerrar As System.Windows.Forms.Label
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents imgLogoMinerva As System.Windows.Forms.PictureBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblMinerva As System.Windows.Forms.Label
    Friend WithEvents imgLogoRENLEZA As System.Windows.Forms.PictureBox
    Friend WithEvents lblAutores As System.Windows.Forms.Label
    Friend WithEvents lblQueEs As System.Windows.Forms.Label
    Friend WithEvents lblHecho As System.Windows.Forms.Label
    Friend WithEvents lblEmpresa As System.Windows.Forms.Label
End Class

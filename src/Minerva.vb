''' <summary>
''' Borderless main window. On load it puts a login panel and a weekly-schedule panel inside
''' pnlBorde. Close and minimize each pair a button with its label, which share one click action and
''' one hover color. A left press on pnlBorde or lblTitulo drags the window.
''' </summary>
Public Class Minerva

    'Declaración de variables
    Friend version As String = "0.1 alfa"

    Dim ubicacion As Point

    'Panel lateral para logins, settings, etc.
    Dim panelAccion As pnlLogin

    'Panel principal de trabajo
    Dim panelTrabajo As pnlHorarioSemanal

#Region "Carga"
    Private Sub Minerva_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both panels are added to pnlBorde rather than the form, at y=27; the login panel starts
        ' at x=1000 and the work panel at x=3.
        panelAccion = New pnlLogin With {.Location = New Point(1000, 27)}

        Me.pnlBorde.Controls.Add(panelAccion)

        panelTrabajo = New pnlHorarioSemanal With {.Location = New Point(3, 27)}

        Me.pnlBorde.Controls.Add(panelTrabajo)
    End Sub

#End Region

#Region "Eventos click botones Cerrar y Minimizar"

    'Eventos de cambios de color y clicks a los controles
    '<<<<<<LÓGICO>>>>>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click, lblCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both controls are recolored together so the button and its label behave as one hover target
    ''' whichever of them the pointer enters.
    ''' </summary>
    Private Sub btnCerrar_Enter(sender As Object, e As EventArgs) Handles btnCerrar.MouseEnter, lblCerrar.MouseEnter
        btnCerrar.BackColor = Color.Maroon
        lblCerrar.BackColor = Color.Maroon
    End Sub

    Private Sub btnCerrar_Leave(sender As Object, e As EventArgs) Handles btnCerrar.MouseLeave, lblCerrar.MouseLeave
        ' Leaving restores pnlBorde's color, so the resting color follows whatever
        ' pnlBorde.BackColor is at that moment.
        btnCerrar.BackColor = pnlBorde.BackColor
        lblCerrar.BackColor = pnlBorde.BackColor
    End Sub

    Private Sub btnMinimizar_Click(sender As Object, e As EventArgs) Handles btnMinimizar.Click, lblMinimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMinimizar_Enter(sender As Object, e As EventArgs) Handles btnMinimizar.MouseEnter, lblMinimizar.MouseEnter
        btnMinimizar.BackColor = Color.DodgerBlue
        lblMinimizar.BackColor = Color.DodgerBlue
    End Sub

    Private Sub btnMinimizar_Leave(sender As Object, e As EventArgs) Handles btnMinimizar.MouseLeave, lblMinimizar.MouseLeave
        btnMinimizar.BackColor = pnlBorde.BackColor
        lblMinimizar.BackColor = pnlBorde.BackColor
    End Sub

#End Region

#Region "Mover formulario sin la barra de título"

    Private Sub pnlBorde_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlBorde.MouseDown, lblTitulo.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Capture is released first; otherwise the control keeps the mouse and the window
            ' never starts moving.
            pnlBorde.Capture = False
            lblTitulo.Capture = False
            ' The default window procedure treats this as a press on the title bar, so Windows
            ' drags the form even though it has none.
            Dim msg = Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

#End Region


End Class

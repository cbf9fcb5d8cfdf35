Public Class frmAcerca

    ''' <summary>
    ''' The label covers almost all of the panel, so both must be handled.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click, lblCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnCerrar_Enter(sender As Object, e As EventArgs) Handles btnCerrar.MouseEnter, lblCerrar.MouseEnter
        btnCerrar.BackColor = Color.Maroon
    End Sub

    Private Sub btnCerrar_Leave(sender As Object, e As EventArgs) Handles btnCerrar.MouseLeave, lblCerrar.MouseLeave
        btnCerrar.BackColor = Me.BackColor
    End Sub

    ''' <summary>
    ''' esta funcion toma el evento de pulsar el click de mouse y simula la pulsacion de click en la barra de titulo de la ventana, para permitir moverla
    ''' </summary>
    ''' <param name="sender">objeto donde ocurre el evento</param>
    ''' <param name="e">argumentos de evento del mouse</param>
    ''' <remarks>la funcion completa esta copiada de stackoverflow 29319884</remarks>
    Private Sub frmAcerca_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, lblTitulo.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released first so Windows can take over the mouse for the drag.
            Me.Capture = False
            lblTitulo.Capture = False
            ' &HA1 is WM_NCLBUTTONDOWN and 2 is HTCAPTION, so Windows takes the press as a title
            ' bar click and drags the window itself.
            Dim msg As Message = Message.Create(Me.Handle, &HA1, New System.IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    Private Sub frmAcerca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replaces the designer placeholder "Versión 0.0".
        lblVersion.Text = "Versión " & Minerva.version
    End Sub

End Class

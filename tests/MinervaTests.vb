''' <summary>
''' The main window as the program starts it, with its title buttons and the side panel's credits.
''' </summary>
Public Class MinervaTests

    ''' <summary>
    ''' SetUp fills this with the main form's My.Forms default instance and TearDown disposes it.
    ''' Because that default instance is created anew after a dispose, each test gets a fresh
    ''' window.
    ''' </summary>
    Private ventana As Minerva

    <SetUp>
    Public Sub Abrir()
        ventana = Global.Minerva.My.MyProject.Forms.Minerva
        ventana.Show()
        ' Pumps pending messages so that loading and layout finish before a test touches the
        ' controls.
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub Cerrar()
        ventana.Dispose()
    End Sub

    ''' <summary>Raises a control's Click as a mouse click on it does.</summary>
    Private Shared Sub Clic(control As Control)
        ' OnClick is protected on Control, so it can only be reached by reflection with Instance
        ' and NonPublic. Invoking it runs the same Click handlers a mouse click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    <Test>
    Public Sub ArrancaConElPanelLateralYElHorario()
        ' Runs the program's real startup through MyApplication, so this test checks what the
        ' application framework opens rather than what SetUp made.
        Dim aplicacion As New Global.Minerva.My.MyApplication()
        Dim principal As Minerva = Nothing
        Dim predeterminada As Minerva = Nothing
        Dim paneles As New List(Of Control)
        ' Run blocks in its message loop. This timer ticks inside that loop after 300 ms, records
        ' the open main form and its panels, then closes the form, which lets Run return.
        Dim reloj As New Timer With {.Interval = 300}
        AddHandler reloj.Tick, Sub()
                                   reloj.Stop()
                                   predeterminada = Global.Minerva.My.MyProject.Forms.Minerva
                                   For Each abierta In Application.OpenForms.OfType(Of Minerva)().ToList()
                                       principal = abierta
                                       paneles.AddRange(abierta.pnlBorde.Controls.OfType(Of UserControl)())
                                       abierta.Close()
                                   Next
                               End Sub
        ' SetUp's window is disposed first, so the only Minerva open afterwards is the one Run
        ' shows.
        ventana.Dispose()
        reloj.Start()
        Try
            aplicacion.Run({})
        Finally
            reloj.Dispose()
        End Try
        ' The form Run opened must be the My.Forms default instance itself, not a second copy.
        Assert.That(principal, [Is].SameAs(predeterminada))
        Assert.That(paneles.OfType(Of pnlLogin)().Single().Location, [Is].EqualTo(New Point(1000, 27)))
        Assert.That(paneles.OfType(Of pnlHorarioSemanal)().Single().Location, [Is].EqualTo(New Point(3, 27)))
    End Sub

    <Test>
    Public Sub CerrarYMinimizar()
        Clic(ventana.lblMinimizar)
        ' The window manager answers the request a moment later.
        Dim limite = Date.Now.AddSeconds(5)
        ' The loop polls every 50 ms and pumps messages, for at most five seconds. If the state
        ' never changes, the assert below fails.
        Do While ventana.WindowState <> FormWindowState.Minimized AndAlso Date.Now < limite
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Loop
        Assert.That(ventana.WindowState, [Is].EqualTo(FormWindowState.Minimized))
        Clic(ventana.lblCerrar)
        Assert.That(ventana.IsDisposed)
    End Sub

    <Test>
    Public Sub LosCreditosAbrenAcercaDeConLaVersion()
        Dim lateral = ventana.pnlBorde.Controls.OfType(Of pnlLogin)().Single()
        Assert.That(lateral.lblCreditos.Text, [Is].EqualTo("Minerva v0.1 alfa by RENLEZA Software"))
        Dim version As String = Nothing
        ' The tick must come while Clic is still running, because the timer is disposed as soon as
        ' Clic returns. The handler reads the version label and closes the box so that Clic can
        ' return.
        Dim reloj As New Timer With {.Interval = 300}
        AddHandler reloj.Tick, Sub()
                                   reloj.Stop()
                                   For Each acerca In Application.OpenForms.OfType(Of frmAcerca)().ToList()
                                       version = acerca.lblVersion.Text
                                       acerca.Close()
                                   Next
                               End Sub
        reloj.Start()
        Clic(lateral.lblCreditos)
        reloj.Dispose()
        Assert.That(version, [Is].EqualTo("Versión 0.1 alfa"))
    End Sub

End Class

''' <summary>
''' Shows a weekly timetable in one of two views, chosen by the chkEntera checkbox: with it
''' unchecked, picking a group lays out six day tiles; with it checked, picking a day and a shift
''' fills a scrolling list of detailed entries. All three combo handlers first ask checkEstado,
''' which sets the help label and reports whether the active mode has every needed selection; only
''' then is a view rebuilt. diaPrevio and turnoPrevio hold the last accepted day and shift so that
''' re-selecting the same value does not rebuild the list. Toggling chkEntera swaps which combos are
''' usable, clears every selection and hides both views.
''' </summary>
Public Class pnlHorarioSemanal

    ''' <summary>
    ''' The six day tiles; they stay Nothing until crearHorariosDiarios first runs.
    ''' </summary>
    Private frmLunes, frmMartes, frmMiercoles, frmJueves, frmViernes, frmSabado As frmDia


    Private Sub pnlHorarioSemanal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chr(13) splits the hint over two lines; checkEstado writes this same text when day or
        ' shift is missing.
        lblComoUsar.Text = "Para visualizar los horarios," & Chr(13) &
            "escoja un día y un turno"
    End Sub

    Private Sub crearHorariosDiarios()
        ' Tiles leave the panel before being disposed. On the first call the fields are still
        ' Nothing, which is why Dispose is called with ?.
        Me.Controls.Remove(frmLunes)
        Me.Controls.Remove(frmMartes)
        Me.Controls.Remove(frmMiercoles)
        Me.Controls.Remove(frmJueves)
        Me.Controls.Remove(frmViernes)
        Me.Controls.Remove(frmSabado)
        frmLunes?.Dispose()
        frmMartes?.Dispose()
        frmMiercoles?.Dispose()
        frmJueves?.Dispose()
        frmViernes?.Dispose()
        frmSabado?.Dispose()
        ' Hides the day-and-shift view so that only the tiles show.
        lblInfoMaterias1.Visible = False
        pnlDias.Visible = False
        pnlScrollDetallado.Controls.Clear()
        btnTest.Visible = True

        frmLunes = New frmDia("Lunes")
        frmMartes = New frmDia("Martes")
        frmMiercoles = New frmDia("Miércoles")
        frmJueves = New frmDia("Jueves")
        frmViernes = New frmDia("Viernes")
        frmSabado = New frmDia("Sábado")


        ' Three columns 300 px apart by two rows 270 px apart: Monday to Wednesday on top,
        ' Thursday to Saturday below.
        frmLunes.Location = New Point(50, 130)
        frmMartes.Location = New Point(350, 130)
        frmMiercoles.Location = New Point(650, 130)
        frmJueves.Location = New Point(50, 400)
        frmViernes.Location = New Point(350, 400)
        frmSabado.Location = New Point(650, 400)

        Me.Controls.Add(frmLunes)
        Me.Controls.Add(frmMartes)
        Me.Controls.Add(frmMiercoles)
        Me.Controls.Add(frmJueves)
        Me.Controls.Add(frmViernes)
        Me.Controls.Add(frmSabado)
    End Sub

    Private Sub crearTablaCompleta()
        ' Runs backwards because disposing a child also removes it from the collection and shifts
        ' later indexes. With three children, i takes 2, 1, 0, and each index is still valid when
        ' reached.
        For i = pnlScrollDetallado.Controls.Count - 1 To 0 Step -1
            pnlScrollDetallado.Controls(i).Dispose()
        Next
        pnlScrollDetallado.Controls.Clear()
        lblInfoMaterias1.Visible = True
        pnlDias.Visible = True
        lblTurno.Visible = True
        btnTest.Visible = False

        ' Reads comboDia at the moment of the rebuild, so the caption always matches the day that
        ' triggered it.
        lblInfoMaterias1.Text = "Horarios del día " & comboDia.Text

        Dim contenidos1 As New frmDiaDetallado("Sexualidad", "13:00", "13:50")
        pnlScrollDetallado.Controls.Add(contenidos1)
        Dim contenidos2 As New frmDiaDetallado("Informática", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos2)

        Dim contenidos9 As New frmDiaDetallado("Hola mundo", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos9)

        Dim contenidos3 As New frmDiaDetallado("Sexualidad", "13:00", "13:50")
        pnlScrollDetallado.Controls.Add(contenidos3)
        Dim contenidos4 As New frmDiaDetallado("Informática", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos4)
        Dim contenidos14 As New frmDiaDetallado("Hola mundo", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos14)

        Dim contenidos13 As New frmDiaDetallado("Hola mundo", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos13)

        Dim contenidos10 As New frmDiaDetallado("Sexualidad", "13:00", "13:50")
        pnlScrollDetallado.Controls.Add(contenidos10)
        Dim contenidos11 As New frmDiaDetallado("Informática", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos11)
        Dim contenidos12 As New frmDiaDetallado("Hola mundo", "15:00", "16:50")
        pnlScrollDetallado.Controls.Add(contenidos12)
    End Sub

    ''' <summary>
    ''' This is reachable only after crearHorariosDiarios has run, because that is the only place
    ''' btnTest is made visible, so frmLunes to frmJueves are already set.
    ''' </summary>
    Private Sub btnTest_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        lblComoUsar.Visible = False
        frmLunes.agregarMateria("Materia", "13:00")
        frmMartes.agregarMateria("Materia", "13:00")
        frmMiercoles.agregarMateria("Materia", "13:00")
        frmJueves.agregarMateria("Materia", "13:00")
    End Sub

    ''' <summary>
    ''' Last day and shift text seen by the handlers; an empty string means none yet. chkEntera
    ''' resets both.
    ''' </summary>
    Dim diaPrevio As String = ""
    Dim turnoPrevio As String = ""


    Private Sub chkEntera_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEntera.CheckedChanged
        ' Checked enables day and shift and disables group; unchecked does the reverse. Each imgNo
        ' icon marks whichever combo is disabled.
        comboGrupo.Enabled = Not chkEntera.Checked
        comboTurno.Enabled = chkEntera.Checked
        comboDia.Enabled = chkEntera.Checked

        imgNo1.Visible = Not comboGrupo.Enabled
        imgNo2.Visible = Not comboTurno.Enabled
        imgNo3.Visible = Not comboDia.Enabled

        ' Clearing the indexes can raise the combo handlers. Those see an incomplete selection, so
        ' they build nothing, and the two memories are reset afterwards anyway.
        comboDia.SelectedIndex = -1
        comboTurno.SelectedIndex = -1
        comboGrupo.SelectedIndex = -1
        diaPrevio = ""
        turnoPrevio = ""
        Me.Controls.Remove(frmLunes)
        Me.Controls.Remove(frmMartes)
        Me.Controls.Remove(frmMiercoles)
        Me.Controls.Remove(frmJueves)
        Me.Controls.Remove(frmViernes)
        Me.Controls.Remove(frmSabado)
        For i = pnlScrollDetallado.Controls.Count - 1 To 0 Step -1
            pnlScrollDetallado.Controls(i).Dispose()
        Next
        pnlScrollDetallado.Controls.Clear()
        lblInfoMaterias1.Visible = False
        pnlDias.Visible = False
        btnTest.Visible = False
        checkEstado()
    End Sub

    Private Sub comboDia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboDia.SelectedIndexChanged
        ' An incomplete pick is still remembered. For example, choosing a day while the shift is
        ' empty stores the day; then choosing a shift completes the pair and the shift handler
        ' builds the list. Picking the same day again changes nothing.
        If (Not checkEstado()) Then
            diaPrevio = comboDia.Text
        ElseIf diaPrevio = comboDia.Text Then

        Else
            diaPrevio = comboDia.Text
            crearTablaCompleta()
        End If
    End Sub

    Private Sub comboTurno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboTurno.SelectedIndexChanged
        If (Not checkEstado()) Then
            turnoPrevio = comboTurno.Text
        ElseIf turnoPrevio = comboTurno.Text Then

        Else
            turnoPrevio = comboTurno.Text
            crearTablaCompleta()
        End If
    End Sub

    Private Sub comboGrupo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboGrupo.SelectedIndexChanged
        ' The group path keeps no memory, so every complete group change rebuilds all six tiles.
        If Not checkEstado() Then

        Else
            crearHorariosDiarios()
        End If
    End Sub

    Private Function checkEstado() As Boolean
        ' Day and shift are required only while both are enabled, that is in chkEntera mode, and
        ' the group is required only while it is enabled. So each mode checks just its own combos.
        If (comboTurno.SelectedIndex = -1 Or comboDia.SelectedIndex = -1) And (comboTurno.Enabled And comboDia.Enabled) Then

            lblComoUsar.Text = "Para visualizar los horarios," & Chr(13) &
            "escoja un día y un turno"
            lblComoUsar.Visible = True
            Return False
        ElseIf comboGrupo.SelectedIndex = -1 And comboGrupo.Enabled Then

            lblComoUsar.Text = "Para visualizar los horarios," & Chr(13) &
            "escoja un grupo"
            lblComoUsar.Visible = True
            Return False
        Else
            ' Every selection needed by the active mode is present, so the hint is hidden.
            lblComoUsar.Visible = False
            Return True
        End If

    End Function


End Class

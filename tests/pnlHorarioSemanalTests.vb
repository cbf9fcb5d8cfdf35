''' <summary>
''' The timetable panel inside the main window, driven through its own checkbox, combos and button.
''' </summary>
Public Class pnlHorarioSemanalTests

    Private ventana As Minerva
    Private panel As pnlHorarioSemanal

    <SetUp>
    Public Sub Abrir()
        ventana = Global.Minerva.My.MyProject.Forms.Minerva
        ventana.Show()
        Application.DoEvents()
        ' Single fails the setup unless pnlBorde holds exactly one timetable panel.
        panel = ventana.pnlBorde.Controls.OfType(Of pnlHorarioSemanal)().Single()
    End Sub

    <TearDown>
    Public Sub Cerrar()
        ventana.Dispose()
    End Sub

    Private Function Tarjetas() As List(Of frmDia)
        ' A new list is taken on each call, so it shows cards added or removed since the last
        ' call.
        Return panel.Controls.OfType(Of frmDia)().ToList()
    End Function

    Private Shared Function Celdas(fila As frmDiaDetallado) As String()
        ' Puts the seven cells of one detailed row in order, so a whole row is checked against a
        ' string array in one assert.
        Return {fila.materia1.Text, fila.materia2.Text, fila.materia3.Text, fila.materia4.Text, fila.materia5.Text, fila.materia6.Text, fila.materia7.Text}
    End Function

    <Test>
    Public Sub UnDiaYUnTurnoMuestranLaTablaDelDia()
        ' Setting SelectedItem raises the combo's change event, which is how the panel is driven
        ' here.
        panel.comboDia.SelectedItem = "Lunes"
        panel.comboTurno.SelectedItem = "Vespertino"
        Assert.That(panel.lblInfoMaterias1.Text, [Is].EqualTo("Horarios del día Lunes"))
        Assert.That(panel.pnlDias.Visible And Not panel.lblComoUsar.Visible)
        Dim filas = panel.pnlScrollDetallado.Controls.OfType(Of frmDiaDetallado)().ToList()
        ' Monday afternoon gives ten rows: row 0 has Sexualidad in cell 1, and row 1 has
        ' Informática in cells 3 and 4.
        Assert.That(filas.Count, [Is].EqualTo(10))
        Assert.That(Celdas(filas(0)), [Is].EqualTo({"Sexualidad", "", "", "", "", "", ""}))
        Assert.That(Celdas(filas(1)), [Is].EqualTo({"", "", "Informática", "Informática", "", "", ""}))
    End Sub

    <Test>
    Public Sub UnDiaSinTurnoSiguePidiendoElTurno()
        ' Only a day is chosen and the shift is left empty, so the help text stays and no rows are
        ' built.
        panel.comboDia.SelectedItem = "Martes"
        Assert.That(panel.lblComoUsar.Visible)
        Assert.That(panel.lblComoUsar.Text, Does.EndWith("escoja un día y un turno"))
        Assert.That(panel.pnlDias.Visible, [Is].False)
        Assert.That(panel.pnlScrollDetallado.Controls.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub CadaGrupoMuestraSeisTarjetasNuevas()
        ' Unchecking the whole week leaves only the group combo enabled. It shows step images 2
        ' and 3 and hides image 1.
        panel.chkEntera.Checked = False
        Assert.That({panel.comboGrupo.Enabled, panel.comboDia.Enabled, panel.comboTurno.Enabled}, [Is].EqualTo({True, False, False}))
        Assert.That({panel.imgNo1.Visible, panel.imgNo2.Visible, panel.imgNo3.Visible}, [Is].EqualTo({False, True, True}))
        Assert.That(panel.lblComoUsar.Text, Does.EndWith("escoja un grupo"))

        panel.comboGrupo.SelectedIndex = 0
        Dim primeras = Tarjetas()
        Assert.That(primeras.Select(Function(t) t.lblDia.Text), [Is].EqualTo({"Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado"}))
        Assert.That(panel.btnTest.Visible)

        panel.comboGrupo.SelectedIndex = 1
        Assert.That(Tarjetas().Count, [Is].EqualTo(6))
        ' Picking another group builds six new card instances, and none of the earlier cards is
        ' kept.
        Assert.That(Tarjetas().Intersect(primeras), [Is].Empty)
    End Sub

    <Test>
    Public Sub AgregarMateriaLlenaDeLunesAJueves()
        panel.chkEntera.Checked = False
        panel.comboGrupo.SelectedIndex = 0
        ' Two clicks give two lines on each of the first four cards and none on the last two. Each
        ' line is hour then subject, as agregarMateria writes it, so the first line holds 13:00
        ' and Materia.
        panel.btnTest.PerformClick()
        panel.btnTest.PerformClick()
        Dim lineas = Tarjetas().Select(Function(t) t.lstMaterias.Items.Count)
        Assert.That(lineas, [Is].EqualTo({2, 2, 2, 2, 0, 0}))
        Assert.That(Tarjetas()(0).lstMaterias.Items(0).ToString(), Does.Contain("13:00").And.Contain("Materia"))
    End Sub

    <Test>
    Public Sub VolverASemanaEnteraQuitaTarjetasYTabla()
        panel.comboDia.SelectedItem = "Lunes"
        panel.comboTurno.SelectedItem = "Vespertino"
        panel.chkEntera.Checked = False
        panel.comboGrupo.SelectedIndex = 2
        ' Day, shift and group were all set before this. Checking the whole week again must clear
        ' the cards and the rows, hide pnlDias and btnTest, and ask again for a day and a shift.
        panel.chkEntera.Checked = True
        Assert.That(Tarjetas(), [Is].Empty)
        Assert.That(panel.pnlScrollDetallado.Controls.Count, [Is].EqualTo(0))
        Assert.That(panel.pnlDias.Visible Or panel.btnTest.Visible, [Is].False)
        Assert.That(panel.lblComoUsar.Text, Does.EndWith("escoja un día y un turno"))
    End Sub

End Class

''' <summary>
''' Day card of the group view: the day's name over the list of its subjects, one line each.
''' </summary>
Public Class frmDia

    Public Sub New(dia As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        lblDia.Text = dia
    End Sub

    Public Sub agregarMateria(materia As String, hora As String)
        lstMaterias.Items.Add(hora & "  " & materia)
    End Sub

End Class

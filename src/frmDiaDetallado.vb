Imports System.Windows.Forms
''' <summary>
''' Fixed pixel layout: AutoScaleMode is None, so cells never rescale.
''' </summary>
Public Class frmDiaDetallado


	Public Sub New(Materia As String, horaInicio As String, horaFin As String)

		' Llamada necesaria para el diseñador.
		InitializeComponent()

		' materia1 is the 13:00 column and materia7 the 19:00 one; a cell shows the subject when its hour
		' falls within the class.
		nombreMateria = Materia
		Dim celdas = {materia1, materia2, materia3, materia4, materia5, materia6, materia7}
		Dim inicio = TimeSpan.Parse(horaInicio), fin = TimeSpan.Parse(horaFin)
		For i = 0 To 6
			Dim hora = TimeSpan.FromHours(13 + i)
			celdas(i).Text = If(hora >= inicio AndAlso hora < fin, nombreMateria, "")
		Next
	End Sub

	Dim colapsado As Boolean = False

	Dim nombreMateria As String

	End Class

Imports System.Windows.Forms
''' <summary>
''' Fixed pixel layout: AutoScaleMode is None, so cells never rescale.
''' </summary>
Public Class frmDiaDetallado


	Public Sub New(Materia As String, horaInicio As String, horaFin As String)

		' Llamada necesaria para el diseñador.
		InitializeComponent()

	End Sub

	Dim colapsado As Boolean = False

	Dim nombreMateria As String

	End Class

''' <summary>
''' Shows credits with the version read from Minerva's default instance; clicking them opens
''' frmAcerca modally, owned by the parent form, then disposes it.
''' </summary>
Public Class pnlAccionTemplate

    Private Sub pnlAccionTemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblCreditos.Text = "Minerva v" & My.Forms.Minerva.version & " by RENLEZA Software"
    End Sub

#Region "Eventos click botones cabecera"


    '<<<<<<EVENTOS LÓGICOS>>>>>>

    Private Sub lblCreditos_Click(sender As Object, e As EventArgs) Handles lblCreditos.Click
        Dim frmCreditos As New frmAcerca()

        frmCreditos.ShowDialog(Me.ParentForm)
        frmCreditos.Dispose()
    End Sub
#End Region

End Class

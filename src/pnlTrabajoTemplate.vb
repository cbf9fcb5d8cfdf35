''' <summary>
''' Declares the class pnlTrabajoTemplate with no members of its own.
''' </summary>
Public Class pnlTrabajoTemplate

End Class

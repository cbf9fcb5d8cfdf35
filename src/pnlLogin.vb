''' <summary>
''' Side panel of the main window: the logo, the title and the credits of pnlAccionTemplate.
''' </summary>
Public Class pnlLogin
    Inherits pnlAccionTemplate

End Class

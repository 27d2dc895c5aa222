''' <summary>
''' The settings window that F_Principal's unwired Button8_Click opens; it holds nothing yet.
''' </summary>
Public Class Config
    Inherits System.Windows.Forms.Form
End Class

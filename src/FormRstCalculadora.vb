''' <summary>
''' Form-derived window class; this declaration contributes no code beyond inheritance.
''' </summary>
Public Class FormRstCalculadora
    Inherits System.Windows.Forms.Form
End Class

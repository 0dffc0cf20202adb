''' <summary>
''' Declares a Form-derived window; no fields or methods appear here.
''' </summary>
Public Class FormRst1X64Comunications
    Inherits System.Windows.Forms.Form
End Class

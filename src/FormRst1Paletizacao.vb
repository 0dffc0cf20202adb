''' <summary>
''' Derives a window from Form and declares no members in this declaration.
''' </summary>
Public Class FormRst1Paletizacao
    Inherits System.Windows.Forms.Form
End Class

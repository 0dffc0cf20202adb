''' <summary>
''' Windows Forms window class with an empty declaration in this file.
''' </summary>
Public Class FormRst1Planeamento
    Inherits System.Windows.Forms.Form
End Class

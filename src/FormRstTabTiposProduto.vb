''' <summary>
''' Declares a window class on Form, adding no members in this file.
''' </summary>
Public Class FormRstTabTiposProduto
    Inherits System.Windows.Forms.Form
End Class

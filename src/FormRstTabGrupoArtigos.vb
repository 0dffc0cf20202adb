''' <summary>
''' Declares a window inheriting from Form, with an empty body here.
''' </summary>
Public Class FormRstTabGrupoArtigos
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' Subclasses Windows Forms' Form with nothing added in this declaration.
''' </summary>
Public Class FormRst2Utilitarios
    Inherits System.Windows.Forms.Form
End Class

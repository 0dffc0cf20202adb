''' <summary>
''' Subclass of Windows Forms' Form; nothing is declared inside it here.
''' </summary>
Public Class FormRstTabParametros
    Inherits System.Windows.Forms.Form
End Class

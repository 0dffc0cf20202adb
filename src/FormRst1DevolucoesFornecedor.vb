''' <summary>
''' Declares a window deriving from Windows Forms' Form, adding no members here.
''' </summary>
Public Class FormRst1DevolucoesFornecedor
    Inherits System.Windows.Forms.Form
End Class

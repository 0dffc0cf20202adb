''' <summary>
''' A window deriving from Form, with no code in this declaration.
''' </summary>
Public Class FormRstxTree
    Inherits System.Windows.Forms.Form
End Class

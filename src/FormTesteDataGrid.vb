''' <summary>
''' Declares a Form subclass whose body here is empty of members.
''' </summary>
Public Class FormTesteDataGrid
    Inherits System.Windows.Forms.Form
End Class

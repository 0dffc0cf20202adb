''' <summary>
''' A Form subclass; its declaration here adds nothing to the base window.
''' </summary>
Public Class FormRst1MudaPassword
    Inherits System.Windows.Forms.Form
End Class

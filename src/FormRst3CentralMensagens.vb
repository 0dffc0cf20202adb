''' <summary>
''' A window type inheriting Form, declared here without any members.
''' </summary>
Public Class FormRst3CentralMensagens
    Inherits System.Windows.Forms.Form
End Class

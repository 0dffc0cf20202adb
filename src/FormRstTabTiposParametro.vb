''' <summary>
''' A Form-derived window whose declaration here holds no members at all.
''' </summary>
Public Class FormRstTabTiposParametro
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' Windows Forms window type; only the inheritance from Form is declared here.
''' </summary>
Public Class FormRstxTesteClasse
    Inherits System.Windows.Forms.Form
End Class

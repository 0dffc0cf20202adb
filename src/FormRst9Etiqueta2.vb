' Form class whose only code is an empty handler for GroupBox4's Enter event.
Imports Eticadata.Platinum.Diversos.Cls_Var_Globais
Public Class FormRst9Etiqueta2

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter
    End Sub
End Class

''' <summary>Receipt headers: one per supplier document received.</summary>
Public Class Obj_RstMovFornecedorCab

    Public Sub NovoBDMovCab(ByRef IdCab As String, ByVal IdTipoDocumento As String, ByRef NumEntrada As String, ByVal TipoDocumento As String,
                            ByVal NumDocumento As String, ByVal NumFornecedor As String, ByVal DataDocumento As String, ByVal Utilizador As String,
                            ByVal Matricula As String, ByVal IdDepartamento As String, ByVal DataRegisto As String)
        Throw New NotImplementedException("Receipt")
    End Sub

End Class

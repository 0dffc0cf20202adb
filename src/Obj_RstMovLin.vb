''' <summary>Receipt lines: one per pallet received.</summary>
Public Class Obj_RstMovLin

    Public Sub GravaBDMovLin(ByVal IdTipoLinha As Integer, ByVal IdCab As Integer, ByVal NumLinha As String, ByVal IdLinEncomenda As Integer,
                             ByVal NumEncomenda As Integer, ByVal SSCC As String, ByVal LoteFornecedor As String, ByVal LoteInterno As String,
                             ByVal IdLote As Integer, ByVal Quantidade As Double, ByVal Anulado As Boolean, ByVal Utilizador As String,
                             ByVal DataRegisto As String, ByVal CodArtigo As String, ByVal CodArmazem As String)
        Throw New NotImplementedException("Receipt")
    End Sub

End Class

''' <summary>Receipt lines: one per pallet received.</summary>
Public Class Obj_RstMovLin

    ''' <summary>
    ''' Writes one receipt line per call and returns nothing. IdCab should be the header id that
    ''' Obj_RstMovFornecedorCab.NovoBDMovCab gives back, and NumLinha is stored as given, with no
    ''' check against earlier lines.
    ''' </summary>
    Public Sub GravaBDMovLin(ByVal IdTipoLinha As Integer, ByVal IdCab As Integer, ByVal NumLinha As String, ByVal IdLinEncomenda As Integer,
                             ByVal NumEncomenda As Integer, ByVal SSCC As String, ByVal LoteFornecedor As String, ByVal LoteInterno As String,
                             ByVal IdLote As Integer, ByVal Quantidade As Double, ByVal Anulado As Boolean, ByVal Utilizador As String,
                             ByVal DataRegisto As String, ByVal CodArtigo As String, ByVal CodArmazem As String)
        ' Values bind by position: the fifteen arguments fill @p0 to @p14 in the order of the
        ' column list. Adding or moving a column means changing the argument list in step.
        Class_RstGlobais.ExecutaNaEmpresa("insert into USR_Galranex_M2002_EntradasLin (intM2002IdTipoLinha, intM2001IdCab, strM2002NumLinha, intM2002IdLinEncomenda, intM2002NumEncomenda, strM2002SSCC, " &
                                          "strM2002LoteFornecedor, strM2002LoteInterno, intM2005IdLote, fltM2002Quantidade, bitM2002Anulado, strM2002Utilizador, dtmM2002DataRegisto, strM2002CodArtigo, strM2002CodArmazem) " &
                                          "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14)",
                                          IdTipoLinha, IdCab, NumLinha, IdLinEncomenda, NumEncomenda, SSCC, LoteFornecedor, LoteInterno, IdLote, Quantidade, Anulado, Utilizador, DataRegisto, CodArtigo, CodArmazem)
    End Sub

End Class

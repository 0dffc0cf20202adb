''' <summary>
''' Pallets (SSCC): the header of each pallet and, for production, the component lines taken
''' from other pallets.
''' </summary>
Public Class obj_RstMovSSCC

    Public Sub NovoSSCC(ByVal ArtigoCodigo As String, ByVal ArtigoDescricao As String, ByVal ArtigoId As String, ByVal DataRegisto As String,
                        ByRef IA00SSCC As String, ByVal IA01GTIN As String, ByVal IA02EAN As String, ByVal IA03 As String, ByVal IA04 As String,
                        ByVal IA10Lote As String, ByVal IA11DataProducao As String, ByVal IA13DataEmbalagem As String, ByVal IA14 As String,
                        ByVal IA15DataMinValidade As String, ByVal IA16 As String, ByVal IA17DataMaxValidade As String, ByVal IA18 As String,
                        ByVal IA19 As String, ByVal IA20VarianteProduto As String, ByVal IA21NumeroSerie As String, ByVal IA22HIBCC As String,
                        ByVal IA30Quantidade As String, ByVal IA31 As String, ByVal IA32 As String, ByVal IA33 As String, ByVal IA34 As String,
                        ByVal IA35 As String, ByVal IA36 As String, ByVal IA37 As String, ByVal IA41 As String, ByVal IA400NumRequisicao As String,
                        ByVal IA401NumConsignacao As String, ByVal IA402NumEncomenda As String, ByVal IA403CodRota As String,
                        ByVal IA422PaisOrigem As String, ByVal Modulo As String, ByVal QtdInicial As Double, ByVal QtdReservada As Double,
                        ByVal QtdActual As Double, ByVal QtdSaida As Double, ByVal QtdDevolvida As Double, ByVal CodLocalArm As Integer,
                        ByVal CodTipoMovimento As Integer, ByVal Anulado As Integer, ByVal DataAlteracao As String, ByVal Utilizador As String,
                        ByVal Producao As Boolean, ByVal LinhaProducao As String, ByVal TipoSSCC As String, ByVal EstadoSSCC As String,
                        ByVal Natureza As String, ByVal SSCCMisto As Boolean, ByVal CodArmazem As String, ByVal Localizacao As String)
        Throw New NotImplementedException("Receipt")
    End Sub

    Public Sub NovoSSCCLin(ByRef IdLin As Integer, ByRef IdCab As Integer, ByVal SSCCCab As String, ByVal Linha As Integer,
                           ByVal SSCCOrigem As String, ByVal CodArtigo As String, ByVal ArtigoId As Integer, ByVal Lote As String,
                           ByVal Quantidade As Double, ByVal DataRegisto As String, ByVal Utilizador As String, ByVal Anulado As Integer)
        Throw New NotImplementedException("Receipt")
    End Sub

    Public Sub eleminaSSCC(ByVal SSCC As String, ByVal MostraErro As Boolean)
        Throw New NotImplementedException("Receipt")
    End Sub

    Public Sub eliminaLinhasSSCC(ByVal SSCC As String, ByVal MostraErro As Boolean)
        Throw New NotImplementedException("Receipt")
    End Sub

End Class

''' <summary>
''' Pallets (SSCC): the header of each pallet and, for production, the component lines taken
''' from other pallets.
''' </summary>
Public Class obj_RstMovSSCC

    ''' <summary>
    ''' Makes a new 18-digit SSCC (extension digit, company prefix, serial, GS1 check digit) into
    ''' IA00SSCC and stores the pallet under it.
    ''' </summary>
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
        ' The prefix is a leading 0 (the extension digit), then CodPaisEAN and CodRegCodipor from
        ' the registry. The serial fills the rest of 17 digits, and the check digit makes 18.
        Dim prefixo As String = "0" & Class_RstGlobais.CodPaisEAN & Class_RstGlobais.CodRegCodipor
        ' Only SSCCs carrying this prefix are searched, so a new prefix starts its serials again
        ' at 1. A text max serves as a numeric one because the serials are zero-padded to a single
        ' width.
        Dim ultimo = Class_RstGlobais.ExecutaNaEmpresa("select max(strM2003IA_00_SSCC) from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC like @p0", prefixo & "%")
        ' With no SSCC yet, max gives NULL and the serial starts at 1. Otherwise the serial is cut
        ' from just after the prefix up to the digit before the check digit. Example: with an
        ' 8-character prefix, Mid takes characters 9 to 17, so 000000041 becomes 42.
        Dim serie As Long = If(IsDBNull(ultimo), 0, CLng(Mid(ultimo, prefixo.Length + 1, 17 - prefixo.Length))) + 1
        ' Pads the serial with zeros to the width that brings the code to 17 digits; for example,
        ' 42 in a 9-digit field gives 000000042.
        Dim sscc As String = prefixo & serie.ToString(New String("0"c, 17 - prefixo.Length))
        IA00SSCC = sscc & DigitoControlo(sscc)
        ' ArtigoId is text passed through Val, so text not starting with a number stores 0. The
        ' stored values fill @p0 to @p19 in column order.
        Class_RstGlobais.ExecutaNaEmpresa("insert into USR_Galranex_M2003_SSCC_Cab (strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003ArtigoDescricao, intM2003ArtigoId, dtmM2003DataRegisto, " &
                                          "strM2003IA_01_GTIN, strM2003IA_10_Lote, strM2003IA_11_DataProducao, strM2003IA_15_DataMinValidade, strM2003IA_17_DataMaxValidade, strM2003Modulo, " &
                                          "fltM2003QtdInicial, fltM2003QtdActual, intM2003CodTipoMovimento, bitM2003Producao, strM2003LinhaProducao, strCodArmazem, StrM2003Localizacao, " &
                                          "dtmM2003DataAlteracao, strM2003UserAlteracao) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19)",
                                          IA00SSCC, ArtigoCodigo, ArtigoDescricao, Val(ArtigoId), DataRegisto, IA01GTIN, IA10Lote, IA11DataProducao, IA15DataMinValidade,
                                          IA17DataMaxValidade, Modulo, QtdInicial, QtdActual, CodTipoMovimento, Producao, LinhaProducao, CodArmazem, Localizacao, DataAlteracao, Utilizador)
    End Sub

    ''' <summary>The GS1 mod-10 check digit: weights 3 and 1 from the rightmost digit.</summary>
    Private Shared Function DigitoControlo(ByVal digitos As String) As Integer
        Dim soma = 0
        For i = 0 To digitos.Length - 1
            ' Counting from the rightmost digit, it and every second digit leftwards weigh 3, the
            ' rest weigh 1. For 0123: 3·3 + 2·1 + 1·3 + 0·1 = 14.
            soma += Val(digitos(digitos.Length - 1 - i)) * If(i Mod 2 = 0, 3, 1)
        Next
        ' The outer Mod 10 turns a sum already ending in 0 into 0 rather than 10. For the sum 14
        ' the digit is (10 − 4) Mod 10 = 6.
        Return (10 - soma Mod 10) Mod 10
    End Function

    ''' <summary>A component line of the produced pallet SSCCCab; IdCab and IdLin get their ids.</summary>
    Public Sub NovoSSCCLin(ByRef IdLin As Integer, ByRef IdCab As Integer, ByVal SSCCCab As String, ByVal Linha As Integer,
                           ByVal SSCCOrigem As String, ByVal CodArtigo As String, ByVal ArtigoId As Integer, ByVal Lote As String,
                           ByVal Quantidade As Double, ByVal DataRegisto As String, ByVal Utilizador As String, ByVal Anulado As Integer)
        ' The header id is found by the SSCC text, so NovoSSCC must have stored the produced
        ' pallet first. An unknown SSCC gives Nothing, which becomes 0 in this Integer.
        IdCab = Class_RstGlobais.ExecutaNaEmpresa("select intM2003IdCab from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = @p0", SSCCCab)
        ' The id the insert returns goes into IdLin. Each line stores both the header id and the
        ' header SSCC, and eliminaLinhasSSCC matches on the SSCC.
        IdLin = Class_RstGlobais.ExecutaNaEmpresa("insert into USR_Galranex_M2004_SSCC_Lin (intM2003IdCab, StrM2003SSCCCab, intM2004LineNum, strM2004SSCCOrigem, strM2004CodArtigo, intM2004ArtigoId, " &
                                                  "strM2004Lote, fltM2004Qtd, dtmM2004DataRegisto, strM2004Utilizador) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9) returning intM2004IdLin",
                                                  IdCab, SSCCCab, Linha, SSCCOrigem, CodArtigo, ArtigoId, Lote, Quantidade, DataRegisto, Utilizador)
    End Sub

    ''' <summary>
    ''' Deletes only the pallet header; its component lines need a separate call to
    ''' eliminaLinhasSSCC.
    ''' </summary>
    Public Sub eleminaSSCC(ByVal SSCC As String, ByVal MostraErro As Boolean)
        Elimina("delete from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = @p0", SSCC, MostraErro)
    End Sub

    Public Sub eliminaLinhasSSCC(ByVal SSCC As String, ByVal MostraErro As Boolean)
        Elimina("delete from USR_Galranex_M2004_SSCC_Lin where StrM2003SSCCCab = @p0", SSCC, MostraErro)
    End Sub

    ''' <summary>
    ''' Any failure is swallowed and shown only when MostraErro is set, so the caller gets no sign
    ''' of it. Deleting an SSCC that isn't there is not an error either.
    ''' </summary>
    Private Shared Sub Elimina(ByVal sql As String, ByVal SSCC As String, ByVal MostraErro As Boolean)
        Try
            Class_RstGlobais.ExecutaNaEmpresa(sql, SSCC)
        Catch ex As Exception
            If MostraErro Then MsgBox("Erro: " & ex.Message)
        End Try
    End Sub

End Class

''' <summary>Receipt headers: one per entry of goods from a supplier.</summary>
Public Class Obj_RstMovFornecedorCab

    ''' <summary>
    ''' A new entry (NumEntrada 0) is stored under the next entry number, which comes back in
    ''' NumEntrada with its id in IdCab; later pallets of the same entry keep both.
    ''' </summary>
    Public Sub NovoBDMovCab(ByRef IdCab As String, ByVal IdTipoDocumento As String, ByRef NumEntrada As String, ByVal TipoDocumento As String,
                            ByVal NumDocumento As String, ByVal NumFornecedor As String, ByVal DataDocumento As String, ByVal Utilizador As String,
                            ByVal Matricula As String, ByVal IdDepartamento As String, ByVal DataRegisto As String)
        If Val(NumEntrada) <> 0 Then Exit Sub
        NumEntrada = Class_RstGlobais.ExecutaNaEmpresa("select coalesce(max(intM2001NumEntrada), 0) + 1 from USR_Galranex_M2001_EntradasCab")
        IdCab = Class_RstGlobais.ExecutaNaEmpresa("insert into USR_Galranex_M2001_EntradasCab (intM2001IdTipoDocumento, intM2001NumEntrada, strM2001TipoDocumento, strM2001NumDocumento, strM2001NumFornecedor, " &
                                                  "dtmM2001DataDocumento, strM2001Utilizador, strM2001Matricula, intM2001IdDepartamento, dtmM2001DataRegisto) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9) returning intM2001IdCab",
                                                  IdTipoDocumento, NumEntrada, TipoDocumento, NumDocumento, NumFornecedor, DataDocumento, Utilizador, Matricula, IdDepartamento, DataRegisto)
    End Sub

End Class

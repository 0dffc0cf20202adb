Imports System.Globalization

''' <summary>Lots: each item's lots with their expiry.</summary>
Public Class obj_RstMovLotes

    ''' <summary>Dates come as yyMMdd (receipt) or MM-dd-yyyy HH:mm:ss (production).</summary>
    Private Shared Function Data(ByVal texto As String) As Date
        Return Date.ParseExact(texto, {"yyMMdd", "MM-dd-yyyy HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
    End Function

    ''' <summary>Finds the item's lot, or stores it, and gives its id in IdLote.</summary>
    Public Sub GravaLote(ByRef IdLote As Object, ByVal Lote As String, ByVal CodArtigo As String, ByVal DataMinValidade As String, ByVal DataMaxValidade As String)
        IdLote = Class_RstGlobais.ExecutaNaEmpresa("update USR_Galranex_M2005_Lotes set dtmM2005DataMinValidade = @p2, dtmM2005DataMaxValidade = @p3 where strM2005Lote = @p0 and strM2005CodArtigo = @p1 returning intM2005IdLote",
                                                   Lote, CodArtigo, Data(DataMinValidade), Data(DataMaxValidade))
        If IdLote Is Nothing Then
            IdLote = Class_RstGlobais.ExecutaNaEmpresa("insert into USR_Galranex_M2005_Lotes (strM2005Lote, strM2005CodArtigo, dtmM2005DataMinValidade, dtmM2005DataMaxValidade) values (@p0, @p1, @p2, @p3) returning intM2005IdLote",
                                                       Lote, CodArtigo, Data(DataMinValidade), Data(DataMaxValidade))
        End If
    End Sub

    ''' <summary>The expiry stored with the item's lot (yyyy-MM-dd), or "" when there is none.</summary>
    Public Sub ProcuraValidade(ByVal CodArtigo As String, ByVal Lote As String, ByRef Validade As String)
        Dim data = Class_RstGlobais.ExecutaNaEmpresa("select dtmM2005DataMaxValidade from USR_Galranex_M2005_Lotes where strM2005CodArtigo = @p0 and strM2005Lote = @p1", CodArtigo, Lote)
        Validade = If(data Is Nothing OrElse IsDBNull(data), "", Format(data, "yyyy-MM-dd"))
    End Sub

End Class

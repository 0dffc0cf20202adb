''' <summary>Lots: each item's lots with their expiry.</summary>
Public Class obj_RstMovLotes

    Public Sub GravaLote(ByRef IdLote As Object, ByVal Lote As String, ByVal CodArtigo As String, ByVal DataMinValidade As String, ByVal DataMaxValidade As String)
        Throw New NotImplementedException("Receipt")
    End Sub

    Public Sub ProcuraValidade(ByVal CodArtigo As String, ByVal Lote As String, ByRef Validade As String)
        Throw New NotImplementedException("Receipt")
    End Sub

End Class

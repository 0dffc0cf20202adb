Imports System.Data.SqlClient

''' <summary>A profile, in USR_GALRANEX_T1003Perfis of the system database.</summary>
Public Class Class_RstPerfil
    ''' <summary>
    ''' IdPerfil is the key that Alterar and Remove match on; Novo leaves it out of the insert, so
    ''' after Novo this field still holds whatever it held before, not the new row's id.
    ''' </summary>
    Public IdPerfil As Integer
    Public NomePerfil As String
    Public Activo As Boolean

    ''' <summary>
    ''' Each call opens its own connection on conecçaolog, which needs LerRegistry or
    ''' actualizaConecao to have run first. All three fields are bound every time, and a NomePerfil
    ''' of Nothing goes as an empty string.
    ''' </summary>
    Private Sub Grava(ByVal sql As String)
        Using ligacao As New SqlConnection(Class_RstGlobais.conecçaolog)
            ligacao.Open()
            Dim cmd As New SqlCommand(sql, ligacao)
            cmd.Parameters.AddWithValue("@IdPerfil", IdPerfil)
            cmd.Parameters.AddWithValue("@NomePerfil", If(NomePerfil, ""))
            cmd.Parameters.AddWithValue("@Activo", Activo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Novo()
        Grava("insert into USR_GALRANEX_T1003Perfis (StrT1003NomePerfil, BitT1003Activo) values (@NomePerfil, @Activo)")
    End Sub

    Public Sub Alterar()
        Grava("update USR_GALRANEX_T1003Perfis set StrT1003NomePerfil = @NomePerfil, BitT1003Activo = @Activo where IntT1003IdPerfil = @IdPerfil")
    End Sub

    Public Sub Remove()
        Grava("delete from USR_GALRANEX_T1003Perfis where IntT1003IdPerfil = @IdPerfil")
    End Sub
End Class

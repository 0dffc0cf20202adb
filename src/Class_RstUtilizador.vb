Imports System.Data.SqlClient

''' <summary>A user of the program, in USR_GALRANEX_T1001Utilizadores of the system database.</summary>
Public Class Class_RstUtilizador
    Public IdUtilizador As Integer
    Public Login As String
    Public Utilizador As String
    Public IdPerfil As Integer
    Public IdEticadata As Integer
    Public Lingua As String
    Public Password As String
    Public Email As String
    Public Telefone As String
    Public Telemovel As String
    Public VoipUser As String
    Public VoipPassword As String
    Public SuperUtilizador As Boolean

    ''' <summary>
    ''' Every field is bound on every call, whichever statement runs, on a fresh conecçaolog
    ''' connection. String fields left as Nothing are sent as empty strings, so a half-filled object
    ''' writes '' rather than NULL.
    ''' </summary>
    Private Sub Grava(ByVal sql As String)
        Using ligacao As New SqlConnection(Class_RstGlobais.conecçaolog)
            ligacao.Open()
            Dim cmd As New SqlCommand(sql, ligacao)
            cmd.Parameters.AddWithValue("@IdUtilizador", IdUtilizador)
            cmd.Parameters.AddWithValue("@Login", If(Login, ""))
            cmd.Parameters.AddWithValue("@Utilizador", If(Utilizador, ""))
            cmd.Parameters.AddWithValue("@IdPerfil", IdPerfil)
            cmd.Parameters.AddWithValue("@IdEticadata", IdEticadata)
            cmd.Parameters.AddWithValue("@Lingua", If(Lingua, ""))
            cmd.Parameters.AddWithValue("@Password", If(Password, ""))
            cmd.Parameters.AddWithValue("@Email", If(Email, ""))
            cmd.Parameters.AddWithValue("@Telefone", If(Telefone, ""))
            cmd.Parameters.AddWithValue("@Telemovel", If(Telemovel, ""))
            cmd.Parameters.AddWithValue("@VoipUser", If(VoipUser, ""))
            cmd.Parameters.AddWithValue("@VoipPassword", If(VoipPassword, ""))
            cmd.Parameters.AddWithValue("@SuperUtilizador", SuperUtilizador)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' IdUtilizador is left out of the insert and is not filled in afterwards, so calling Altera or
    ''' Remove on the same object needs the id loaded separately.
    ''' </summary>
    Public Sub Novo()
        Grava("insert into USR_GALRANEX_T1001Utilizadores (StrT1001Login, StrT1001Utilizador, IntT1001IdPerfil, IntT1001IdEticadata, Str1001Lingua, StrT1001Password, Str1001Email, Str1001Telefone, Str1001Telemovel, Str1001VoipUser, Str1001VoipPassword, Bln1001SuperUtilizador) " &
              "values (@Login, @Utilizador, @IdPerfil, @IdEticadata, @Lingua, @Password, @Email, @Telefone, @Telemovel, @VoipUser, @VoipPassword, @SuperUtilizador)")
    End Sub

    ''' <summary>
    ''' Rewrites every column of the row whose id is IdUtilizador, Password and the VoIP fields
    ''' included. Any field left empty on this object overwrites the stored value with ''.
    ''' </summary>
    Public Sub Altera()
        Grava("update USR_GALRANEX_T1001Utilizadores set StrT1001Login = @Login, StrT1001Utilizador = @Utilizador, IntT1001IdPerfil = @IdPerfil, IntT1001IdEticadata = @IdEticadata, Str1001Lingua = @Lingua, " &
              "StrT1001Password = @Password, Str1001Email = @Email, Str1001Telefone = @Telefone, Str1001Telemovel = @Telemovel, Str1001VoipUser = @VoipUser, Str1001VoipPassword = @VoipPassword, " &
              "Bln1001SuperUtilizador = @SuperUtilizador where IntT1001IdUtilizador = @IdUtilizador")
    End Sub

    ''' <summary>
    ''' Only IdUtilizador matters to this statement; the other bound values are ignored.
    ''' </summary>
    Public Sub Remove()
        Grava("delete from USR_GALRANEX_T1001Utilizadores where IntT1001IdUtilizador = @IdUtilizador")
    End Sub

    ''' <summary>Shows the user in the users' screen.</summary>
    Public Sub editar()
        ' Passes no data from this object; it only calls EditarUtilizador on the form's default
        ' instance.
        FormRst1Utilizadores.EditarUtilizador()
    End Sub
End Class

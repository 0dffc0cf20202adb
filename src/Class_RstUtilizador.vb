''' <summary>A user of the program, in USR_GALRANEX_T1001Utilizadores.</summary>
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

    Public Sub Novo()
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Altera()
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Remove()
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub editar()
        Throw New NotImplementedException("Users and profiles")
    End Sub
End Class

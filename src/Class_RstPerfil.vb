''' <summary>A profile, in USR_GALRANEX_T1003Perfis.</summary>
Public Class Class_RstPerfil
    Public IdPerfil As Integer
    Public NomePerfil As String
    Public Activo As Boolean

    Public Sub Novo()
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Alterar()
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Remove()
        Throw New NotImplementedException("Users and profiles")
    End Sub
End Class

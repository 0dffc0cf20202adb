''' <summary>A profile's menu rows, in USR_GALRANEX_T1002AcessosMenus.</summary>
Public Class Class_RstMenus
    Public IdPerfil As Integer
    Public Nomemenu As String
    Public Activo As Boolean

    Public Sub Alterar()
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Cria(ByVal IdPerfil As Integer)
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Remove(ByVal IdPerfil As Integer)
        Throw New NotImplementedException("Users and profiles")
    End Sub

    Public Sub Navega2()
        Throw New NotImplementedException("Users and profiles")
    End Sub
End Class

Imports System.Data.SqlClient

''' <summary>A profile's menu rows, in USR_GALRANEX_T1002AcessosMenus of the system database.</summary>
Public Class Class_RstMenus
    Public IdPerfil As Integer
    Public Nomemenu As String
    Public Activo As Boolean

    Private Sub Grava(ByVal sql As String, ByVal perfil As Integer, ByVal menu As String, ByVal menuActivo As Boolean)
        Using ligacao As New SqlConnection(Class_RstGlobais.conecçaolog)
            ligacao.Open()
            Dim cmd As New SqlCommand(sql, ligacao)
            cmd.Parameters.AddWithValue("@IdPerfil", perfil)
            cmd.Parameters.AddWithValue("@NomeMenu", If(menu, ""))
            cmd.Parameters.AddWithValue("@Activo", menuActivo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Writes whether menu Nomemenu is active for profile IdPerfil.</summary>
    Public Sub Alterar()
        Grava("update USR_GALRANEX_T1002AcessosMenus set BitT1002Activo = @Activo where IntT1002IdPerfil = @IdPerfil and StrT1002NomeMenu = @NomeMenu", IdPerfil, Nomemenu, Activo)
    End Sub

    ''' <summary>An active row for each menu item that the main window matches by name.</summary>
    Public Sub Cria(ByVal IdPerfil As Integer)
        For Each menu In Navega2()
            Grava("insert into USR_GALRANEX_T1002AcessosMenus (IntT1002IdPerfil, StrT1002NomeMenu, BitT1002Activo) values (@IdPerfil, @NomeMenu, @Activo)", IdPerfil, menu, True)
        Next
    End Sub

    Public Sub Remove(ByVal IdPerfil As Integer)
        Grava("delete from USR_GALRANEX_T1002AcessosMenus where IntT1002IdPerfil = @IdPerfil", IdPerfil, Nothing, False)
    End Sub

    ''' <summary>
    ''' The names of the main window's menu items that FormRst0Principal.PercorreMenus matches: the
    ''' drop-down items of each top menu.
    ''' </summary>
    Public Function Navega2() As List(Of String)
        Dim nomes As New List(Of String)
        For Each topo As ToolStripMenuItem In FormRst0Principal.MenuStrip1.Items
            For Each item As ToolStripItem In topo.DropDownItems
                nomes.Add(item.Name)
            Next
        Next
        Return nomes
    End Function
End Class

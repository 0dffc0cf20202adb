Imports System.Data.SqlClient
Imports System.Management

''' <summary>
''' The program's globals: the settings read from the registry, the logged-in user, and the two
''' connection strings built from them (company database and system database).
''' </summary>
Module Class_RstGlobais

    Public Server As String = ""
    Public BDados As String = ""
    Public BdRst As String = ""
    Public secçao As String = ""
    Public Sistema As String = ""
    Public usersql As String = ""
    Public Pass As String = ""
    Public CodRegCodipor As String = ""
    Public CodPaisEAN As String = ""
    Public BDLog As String = ""
    Public Impressora As String = ""
    Public TipoSQL As String = ""
    Public Teclado As Boolean
    Public NomeEmpresa As String = ""
    Public Empresa As String = ""
    Public GlobalUtilizador As String = ""
    Public GlobalIDUtilizador As Integer
    Public GlobalIdPerfil As Integer
    Public GlobalSuperUtilizador As Boolean
    Public GlobalUtilizadoreticadata As String = ""
    Public GlobalPassEticadata As String = ""
    Public conecçao As String = ""
    Public conecçaolog As String = ""

    ''' <summary>Reads back into the globals each value that Obj_RstRegistry.NovaBase writes.</summary>
    Public Sub LerRegistry()
        Dim registo As New Obj_RstRegistry
        registo.Consulta("ServidorSQL", Server)
        registo.Consulta("EtiBdados", BDados)
        registo.Consulta("BdRst", BdRst)
        registo.Consulta("EtiAnoSerie", secçao)
        registo.Consulta("EtiSistema", Sistema)
        registo.Consulta("SqlUser", usersql)
        registo.Consulta("SqlPass", Pass)
        registo.Consulta("CodigoRegistoCodipor", CodRegCodipor)
        registo.Consulta("CodigoPaisEAN", CodPaisEAN)
        registo.Consulta("CybeZoSistema", BDLog)
        registo.Consulta("EtiUser", GlobalUtilizadoreticadata)
        registo.Consulta("EtiPass", GlobalPassEticadata)
        registo.Consulta("Empresa", Empresa)
        registo.Consulta("PrintDefault", Impressora)
        actualizaConecao()
    End Sub

    ''' <summary>Builds conecçao (catalog BDados) and conecçaolog (catalog BDLog) on Server.</summary>
    Public Sub actualizaConecao()
        Dim ligacao As New SqlConnectionStringBuilder
        ligacao.DataSource = Server
        ligacao.UserID = usersql
        ligacao.Password = Pass
        ligacao.InitialCatalog = BDados
        conecçao = ligacao.ConnectionString
        ligacao.InitialCatalog = BDLog
        conecçaolog = ligacao.ConnectionString
    End Sub

    ''' <summary>
    ''' Writes a row to the log of the system database: entry or exit, the user, the time, the
    ''' server, the database, the machine and the text. Returns the rows written (0 on failure,
    ''' which MostraErro shows).
    ''' </summary>
    Public Function InsereNoLog(ByVal Entrada As Boolean, ByVal Texto As String, ByVal MostraErro As Boolean) As Integer
        Try
            Using con As New SqlConnection(conecçaolog)
                con.Open()
                Dim cmd As New SqlCommand("insert into USR_GALRANEX_T000_Logs (BitT1000In, IntT1000IdUtilizador, StrT1000Login, DtmT1000DataHora, StrT1000Servidor, StrT1000BD, StrT1000NomePC, StrT1000Username, StrT1000Texto) values (@In, @IdUtilizador, @Login, @DataHora, @Servidor, @BD, @NomePC, @Username, @Texto)", con)
                cmd.Parameters.AddWithValue("@In", Entrada)
                cmd.Parameters.AddWithValue("@IdUtilizador", GlobalIDUtilizador)
                cmd.Parameters.AddWithValue("@Login", GlobalUtilizador)
                cmd.Parameters.AddWithValue("@DataHora", Now)
                cmd.Parameters.AddWithValue("@Servidor", Server)
                cmd.Parameters.AddWithValue("@BD", BDados)
                cmd.Parameters.AddWithValue("@NomePC", Environment.MachineName)
                cmd.Parameters.AddWithValue("@Username", Environment.UserName)
                cmd.Parameters.AddWithValue("@Texto", Texto)
                Return cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            If MostraErro Then MsgBox("Erro: " & ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Runs a command on the company database (conecçao) with its values as @p0, @p1, ...; gives
    ''' the first column of the first row it returns (a new id), or Nothing.
    ''' </summary>
    Public Function ExecutaNaEmpresa(ByVal sql As String, ByVal ParamArray valores As Object()) As Object
        Using con As New SqlConnection(conecçao)
            con.Open()
            Dim cmd As New SqlCommand(sql, con)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Makes the named printer the default, as the printer selection screen does.</summary>
    Public Sub SetDefaultPrinter(ByVal Nome As String)
        Dim myScope As New ManagementObjectSearcher("Select * from Win32_Printer")
        For Each Impressora As ManagementObject In myScope.Get
            If Impressora.Item("name").ToString = Nome Then
                Impressora.InvokeMethod("SetDefaultPrinter", Nothing)
                Exit For
            End If
        Next
    End Sub

End Module

''' <summary>
''' Looks up the default document type and department for a module code in a SQL Server view and
''' returns them through ByRef arguments. Only the first row is read, and each column is copied
''' inside its own Try. A missing row or a NULL column therefore leaves that argument with the value
''' the caller passed in. A connection or query error is swallowed after the connection is closed,
''' which also leaves every argument unchanged.
''' </summary>
Public Class obj_ValoresFormulario


    Public Sub ProcuraValoresDefeiroNoModulo(ByVal CodModulo As String, ByRef IdTipoDocumentoDefeito As Integer,
                                             ByRef IdDepartamento As Integer, ByRef AbrevDocumento As String,
                                             ByRef descDepartamento As String)

        Dim SqlConn2 As New SqlClient.SqlConnection(Class_RstGlobais.conecçao)
        Try
            'PROCURAR 'TIPO DOCUMENTO DEFEITO' POR DEFEITO

            SqlConn2.Open()
            Dim cmd As New SqlClient.SqlCommand("select strT2010Codigo, intT2007IdDocumento, strT2007Abreviatura, intT2006IdDepartamento, strT2006Descricao FROM USR_LorraVia_view_ValoresPorDefeitoNoModulo WHERE strT2010Codigo = @CodModulo", SqlConn2)
            cmd.Parameters.AddWithValue("@CodModulo", CodModulo)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader 'EXECUTA O COMANDO


            reader.Read()
            Try
                ' CodModulo is passed ByVal, so this assignment does not reach the caller.
                CodModulo = reader("strT2010Codigo")
            Catch ex As Exception
            End Try
            Try
                IdTipoDocumentoDefeito = reader("intT2007IdDocumento")

            Catch ex As Exception
            End Try
            Try
                IdDepartamento = reader("intT2006IdDepartamento")
            Catch ex As Exception
            End Try
            Try
                AbrevDocumento = reader("strT2007Abreviatura")
            Catch ex As Exception
            End Try
            Try
                descDepartamento = reader("strT2006Descricao")
            Catch ex As Exception
            End Try
            reader.Close()
            SqlConn2.Close()
        Catch ex As Exception
            SqlConn2.Close()
        End Try


    End Sub
End Class

' Stand-in for the ERP's DI API (SAPbobsCOM), a COM library that can't be had: the members the
' program calls, doing their work on the company database through System.Data.SqlClient.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient

Namespace SAPbobsCOM

    Public Enum BoObjectTypes
        oItems = 4
        oInvoices = 13
        oDeliveryNotes = 15
        oOrders = 17
        oPurchaseOrders = 22
        oInventoryGenEntry = 59
        oInventoryGenExit = 60
        oStockTransfer = 67
        oProductionOrders = 202
        BoRecordset = 300
    End Enum

    Public Enum BoDataServerTypes
        dst_MSSQL2005 = 4
        dst_MSSQL2008 = 6
    End Enum

    Public Enum BoSuppLangs
        ln_Portuguese = 18
    End Enum

    Public Enum BoWfTransOpt
        wf_RollBack = 0
        wf_Commit = 1
    End Enum

    Public Enum BoYesNoEnum
        tNO = 0
        tYES = 1
    End Enum

    Public Enum BoStatus
        bost_Open = 0
        bost_Close = 1
    End Enum

    Public Enum BoProductionOrderStatusEnum
        boposPlanned = 0
        boposReleased = 1
        boposClosed = 2
    End Enum

    Public Enum BoProductionOrderTypeEnum
        bopotStandard = 0
    End Enum

    ''' <summary>
    ''' The ERP company: its database, opened by Connect through System.Data.SqlClient (so through
    ''' the SQL Server stand-in), the business objects over it, its transaction and last error.
    ''' </summary>
    Public Class Company
        Public Property Server As String
        Public Property DbServerType As BoDataServerTypes
        Public Property DbUserName As String
        Public Property DbPassword As String
        Public Property UserName As String
        Public Property Password As String
        Public Property CompanyDB As String
        Public Property language As BoSuppLangs

        Private Ligacao As SqlConnection
        Private UltimoErro As Integer
        Private UltimaDescricao As String = ""
        Private EmTransaccao As Boolean
        Private UltimaChave As String = ""

        Private Sub DefineErro(ByVal codigo As Integer, ByVal descricao As String)
            UltimoErro = codigo
            UltimaDescricao = descricao
        End Sub

        ''' <summary>0 on success, else the error's number, its text kept for GetLastError.</summary>
        Public Function Connect() As Integer
            Try
                ' UserName, Password, DbServerType and language are never read: only the SQL login
                ' to CompanyDB is made, whereas the real DI API Connect also signs the company
                ' user in to the ERP and reports a failure of that login.
                Dim cadeia As New SqlConnectionStringBuilder With {.DataSource = Server, .InitialCatalog = CompanyDB, .UserID = DbUserName, .Password = DbPassword}
                Ligacao = New SqlConnection(cadeia.ConnectionString)
                Ligacao.Open()
                DefineErro(0, "")
                Return 0
            Catch ex As Exception
                Ligacao = Nothing
                DefineErro(If(TypeOf ex Is SqlException, CType(ex, SqlException).Number, -1), ex.Message)
                Return UltimoErro
            End Try
        End Function

        Public Sub Disconnect()
            If Ligacao IsNot Nothing Then Ligacao.Close()
            Ligacao = Nothing
        End Sub

        Public Sub GetLastError(ByRef errCode As Integer, ByRef errMsg As String)
            errCode = UltimoErro
            errMsg = UltimaDescricao
        End Sub

        Public Function GetLastErrorDescription() As String
            Return UltimaDescricao
        End Function

        Public Function GetBusinessObject(ByVal Object_Type As BoObjectTypes) As Object
            Select Case Object_Type
                Case BoObjectTypes.BoRecordset
                    Return New Recordset With {.Empresa = Me}
                Case BoObjectTypes.oItems
                    Return New Items With {.Empresa = Me}
                Case BoObjectTypes.oProductionOrders
                    Return New ProductionOrders With {.Empresa = Me}
                Case BoObjectTypes.oStockTransfer
                    Return New StockTransfer With {.Empresa = Me, .Tipo = Object_Type}
                Case Else
                    Return New Documents With {.Empresa = Me, .Tipo = Object_Type}
            End Select
        End Function

        ''' <summary>One database transaction over all that is added until EndTransaction.</summary>
        Public Sub StartTransaction()
            Executa("BEGIN TRANSACTION")
            EmTransaccao = True
        End Sub

        Public ReadOnly Property InTransaction As Boolean
            Get
                Return EmTransaccao
            End Get
        End Property

        Public Sub EndTransaction(ByVal endType As BoWfTransOpt)
            Executa(If(endType = BoWfTransOpt.wf_Commit, "COMMIT", "ROLLBACK"))
            EmTransaccao = False
        End Sub

        ''' <summary>The key of the last object added ("" when the last Add failed).</summary>
        Public Sub GetNewObjectCode(ByRef objectKey As String)
            objectKey = UltimaChave
        End Sub

        Friend Function Consulta(ByVal sql As String, ByVal ParamArray valores As Object()) As DataTable
            Dim tabela As New DataTable
            Call New SqlDataAdapter(Comando(sql, valores)).Fill(tabela)
            Return tabela
        End Function

        Friend Function Executa(ByVal sql As String, ByVal ParamArray valores As Object()) As Integer
            Return Comando(sql, valores).ExecuteNonQuery()
        End Function

        Private Function Comando(ByVal sql As String, ByVal valores As Object()) As SqlCommand
            Dim cmd As New SqlCommand(sql, Ligacao)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Runs an Add or Update as one unit, inside the caller's transaction or in its own, and
        ''' keeps the key it gives. Returns 0, or the code of the refusal with its text kept.
        ''' </summary>
        Friend Function Grava(ByVal trabalho As Func(Of String)) As Integer
            UltimaChave = ""
            Dim propria = Not EmTransaccao
            Try
                If propria Then Executa("BEGIN TRANSACTION")
                Dim chave = trabalho()
                If propria Then Executa("COMMIT")
                UltimaChave = chave
                DefineErro(0, "")
                Return 0
            Catch ex As ErroErp
                If propria Then Executa("ROLLBACK")
                DefineErro(ex.Codigo, ex.Message)
            Catch ex As SqlException
                If propria Then Executa("ROLLBACK")
                DefineErro(-1, ex.Message)
            End Try
            Return UltimoErro
        End Function
    End Class

    Public Class CompanyClass
        Inherits Company
    End Class

    ''' <summary>A refusal of the ERP, with its code.</summary>
    Friend Class ErroErp
        Inherits Exception
        Public ReadOnly Codigo As Integer

        Public Sub New(ByVal codigo As Integer, ByVal mensagem As String)
            MyBase.New(mensagem)
            Me.Codigo = codigo
        End Sub
    End Class

    Public Class Field
        Public Property Value As Object
    End Class

    ''' <summary>The current row's fields, by name (case aside) or position.</summary>
    Public Class Fields
        Friend ReadOnly Valores As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Ordem As New List(Of Field)

        Public Function Item(ByVal index As Object) As Field
            If TypeOf index Is String Then
                ' A name that is no column of the row gets a new empty Field, whose Value is
                ' Nothing, in this stub, where the real DI API raises an error for an unknown
                ' field name.
                If Not Valores.ContainsKey(CStr(index)) Then Valores(CStr(index)) = New Field
                Return Valores(CStr(index))
            End If
            Return Ordem(CInt(index))
        End Function
    End Class

    Public Class UserFields
        Public ReadOnly Property Fields As New Fields
    End Class

    ''' <summary>A query's rows on the company database; with no row, each field is Nothing.</summary>
    Public Class Recordset
        Friend Empresa As Company
        Private Linhas As DataTable
        Private Posicao As Integer

        Public ReadOnly Property Fields As New Fields

        Public ReadOnly Property RecordCount As Integer
            Get
                Return If(Linhas Is Nothing, 0, Linhas.Rows.Count)
            End Get
        End Property

        Public ReadOnly Property EoF As Boolean
            Get
                Return Posicao >= RecordCount
            End Get
        End Property

        Public Sub DoQuery(ByVal QueryStr As String)
            Linhas = Empresa.Consulta(QueryStr)
            Posicao = 0
            Mostra()
        End Sub

        Public Sub MoveNext()
            Posicao += 1
            Mostra()
        End Sub

        Private Sub Mostra()
            Fields.Valores.Clear()
            Fields.Ordem.Clear()
            For Each coluna As DataColumn In Linhas.Columns
                Dim campo As New Field
                If Not EoF AndAlso Not IsDBNull(Linhas.Rows(Posicao)(coluna)) Then campo.Value = Linhas.Rows(Posicao)(coluna)
                Fields.Valores(coluna.ColumnName) = campo
                Fields.Ordem.Add(campo)
            Next
        End Sub
    End Class

End Namespace

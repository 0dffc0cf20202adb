' Stand-in for the ERP's DI API (SAPbobsCOM), a COM library that can't be had: the members the
' program calls.
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Reflection

Namespace SAPbobsCOM

    Public Enum BoObjectTypes
        oItems = 4
        oInvoices = 13
        oDeliveryNotes = 15
        oOrders = 17
        oPurchaseOrders = 22
        oInventoryGenEntry = 59
        oInventoryGenExit = 60
        oWarehouses = 64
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
    ''' the SQL Server stand-in), and the last error.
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

        Friend Ligacao As SqlConnection
        Private UltimoErro As Integer
        Private UltimaDescricao As String = ""

        Friend Sub DefineErro(ByVal codigo As Integer, ByVal descricao As String)
            UltimoErro = codigo
            UltimaDescricao = descricao
        End Sub

        ''' <summary>0 on success, else the error's number, its text kept for GetLastError.</summary>
        Public Function Connect() As Integer
            Try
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
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function

        Public Function GetBusinessObject(ByVal Object_Type As BoObjectTypes) As Object
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function

        Public Sub StartTransaction()
            Throw New NotImplementedException("ERP DI API stand-in")
        End Sub

        Public ReadOnly Property InTransaction As Boolean
            Get
                Throw New NotImplementedException("ERP DI API stand-in")
            End Get
        End Property

        Public Sub EndTransaction(ByVal endType As BoWfTransOpt)
            Throw New NotImplementedException("ERP DI API stand-in")
        End Sub

        Public Sub GetNewObjectCode(ByRef objectKey As String)
            Throw New NotImplementedException("ERP DI API stand-in")
        End Sub
    End Class

    Public Class CompanyClass
        Inherits Company
    End Class

    Public Class Field
        Public Property Value As Object
    End Class

    Public Class Fields
        Public Function Item(ByVal index As Object) As Field
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function
    End Class

    Public Class UserFields
        Public ReadOnly Property Fields As New Fields
    End Class

    Public Class Recordset
        Public ReadOnly Property Fields As New Fields
        Public ReadOnly Property RecordCount As Integer
        Public ReadOnly Property EoF As Boolean

        Public Sub DoQuery(ByVal QueryStr As String)
            Throw New NotImplementedException("ERP DI API stand-in")
        End Sub

        Public Sub MoveNext()
            Throw New NotImplementedException("ERP DI API stand-in")
        End Sub
    End Class

    ''' <summary>
    ''' A collection of lines edited through one current line, as the DI API's are: the derived
    ''' class's own fields are the current line, and SetCurrentLine or Add keeps a copy of them.
    ''' </summary>
    Public MustInherit Class Linhas
        Private ReadOnly Guardadas As New List(Of Linhas) From {Nothing}
        Private Indice As Integer

        Public ReadOnly Property Count As Integer
            Get
                Return Guardadas.Count
            End Get
        End Property

        Public Sub SetCurrentLine(ByVal LineNum As Integer)
            Guarda()
            Indice = LineNum
            Carrega(Guardadas(Indice))
        End Sub

        Public Sub Add()
            Guarda()
            Guardadas.Add(Nova())
            Indice = Guardadas.Count - 1
            Carrega(Guardadas(Indice))
        End Sub

        ''' <summary>Every line, the current one included.</summary>
        Public Function Todas() As List(Of Linhas)
            Guarda()
            Return New List(Of Linhas)(Guardadas)
        End Function

        Protected MustOverride Function Nova() As Linhas

        Private Sub Guarda()
            Guardadas(Indice) = CType(MemberwiseClone(), Linhas)
        End Sub

        Private Sub Carrega(ByVal origem As Linhas)
            For Each campo In [GetType]().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                campo.SetValue(Me, campo.GetValue(origem))
            Next
        End Sub
    End Class

    Public Class BatchNumbers
        Inherits Linhas
        Public Property BatchNumber As String
        Public Property Quantity As Double
        Public Property ExpiryDate As Date

        Protected Overrides Function Nova() As Linhas
            Return New BatchNumbers
        End Function
    End Class

    Public Class Document_Lines
        Inherits Linhas
        Public Property LineNum As Integer
        Public Property ItemCode As String
        Public Property ItemDescription As String
        Public Property Quantity As Double
        Public Property Price As Double
        Public Property WarehouseCode As String
        Public Property BaseType As Integer
        Public Property BaseEntry As Integer
        Public Property BaseLine As Integer
        Public Property RemainingOpenQuantity As Double
        Public Property LineStatus As BoStatus
        Public Property SalesPersonCode As Integer
        Public Property BarCode As String
        Public Property BatchNumbers As New BatchNumbers

        Protected Overrides Function Nova() As Linhas
            Return New Document_Lines
        End Function
    End Class

    Public Class Documents
        Public Property DocEntry As Integer
        Public Property DocNum As Integer
        Public Property Series As Integer
        Public Property DocDate As Date
        Public Property CardCode As String
        Public Property CardName As String
        Public Property Address As String
        Public Property Comments As String
        Public Property ShipToCode As String
        Public Property SalesPersonCode As Integer
        Public Property DocumentStatus As BoStatus
        Public ReadOnly Property UserFields As New UserFields
        Public ReadOnly Property Lines As New Document_Lines

        Public Function GetByKey(ByVal DocEntry As Integer) As Boolean
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function

        Public Function Add() As Integer
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function
    End Class

    Public Class ProductionOrders_Lines
        Inherits Linhas
        Public Property LineNumber As Integer
        Public Property ItemNo As String
        Public Property Warehouse As String
        Public Property BaseQuantity As Double

        Protected Overrides Function Nova() As Linhas
            Return New ProductionOrders_Lines
        End Function
    End Class

    Public Class ProductionOrders
        Public Property AbsoluteEntry As Integer
        Public Property Series As Integer
        Public Property DueDate As Date
        Public Property ProductionOrderType As BoProductionOrderTypeEnum
        Public Property ProductionOrderStatus As BoProductionOrderStatusEnum
        Public Property ItemNo As String
        Public Property Warehouse As String
        Public Property PlannedQuantity As Double
        Public ReadOnly Property Lines As New ProductionOrders_Lines

        Public Function GetByKey(ByVal AbsoluteEntry As Integer) As Boolean
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function

        Public Function Add() As Integer
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function

        Public Function Update() As Integer
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function
    End Class

    Public Class StockTransfer_Lines
        Inherits Linhas
        Public Property ItemCode As String
        Public Property Quantity As Double
        Public Property Price As Double
        Public Property WarehouseCode As String
        Public Property BatchNumbers As New BatchNumbers

        Protected Overrides Function Nova() As Linhas
            Return New StockTransfer_Lines
        End Function
    End Class

    Public Class StockTransfer
        Public Property Series As Integer
        Public Property FromWarehouse As String
        Public ReadOnly Property Lines As New StockTransfer_Lines

        Public Function Add() As Integer
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function
    End Class

    Public Class Items
        Public Property ManageBatchNumbers As BoYesNoEnum
        Public Property AvgStdPrice As Double

        Public Function GetByKey(ByVal ItemCode As String) As Boolean
            Throw New NotImplementedException("ERP DI API stand-in")
        End Function
    End Class

    Public Class Warehouses
    End Class

End Namespace

Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Reflection

Namespace SAPbobsCOM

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

        ''' <summary>Replaces every line (a document read back), the first one current.</summary>
        Friend Sub Define(ByVal lista As IEnumerable(Of Linhas))
            Guardadas.Clear()
            Guardadas.AddRange(lista)
            If Guardadas.Count = 0 Then Guardadas.Add(Nova())
            Indice = 0
            Carrega(Guardadas(0))
        End Sub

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
        Public Property FromWarehouseCode As String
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

    ''' <summary>
    ''' The ERP's tables: each document type's header and lines, with how its lines move stock
    ''' (+1 in, -1 out, 0 none).
    ''' </summary>
    Friend Module Tabelas
        Friend Function Tabela(ByVal tipo As Integer) As String()
            Select Case tipo
                Case BoObjectTypes.oInvoices : Return {"OINV", "INV1"}
                Case BoObjectTypes.oDeliveryNotes : Return {"ODLN", "DLN1"}
                Case BoObjectTypes.oOrders : Return {"ORDR", "RDR1"}
                Case BoObjectTypes.oPurchaseOrders : Return {"OPOR", "POR1"}
                Case BoObjectTypes.oInventoryGenEntry : Return {"OIGN", "IGN1"}
                Case BoObjectTypes.oInventoryGenExit : Return {"OIGE", "IGE1"}
                Case BoObjectTypes.oStockTransfer : Return {"OWTR", "WTR1"}
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' Here only goods receipts add stock, and only delivery notes and goods issues remove it;
        ''' invoices move none. In SAP Business One, an A/R invoice not based on a delivery also
        ''' issues stock.
        ''' </summary>
        Friend Function Sinal(ByVal tipo As Integer) As Integer
            Return If(tipo = BoObjectTypes.oInventoryGenEntry, 1, If(tipo = BoObjectTypes.oDeliveryNotes OrElse tipo = BoObjectTypes.oInventoryGenExit, -1, 0))
        End Function

        Friend Function Valor(ByVal linha As DataRow, ByVal coluna As String) As Object
            Return If(IsDBNull(linha(coluna)), Nothing, linha(coluna))
        End Function

        Friend Function Proximo(ByVal empresa As Company, ByVal tabela As String, ByVal coluna As String) As Integer
            Return CInt(empresa.Consulta("select coalesce(max(" & coluna & "), 0) + 1 from " & tabela).Rows(0)(0))
        End Function

        Friend Sub VerificaArtigo(ByVal empresa As Company, ByVal artigo As String)
            If empresa.Consulta("select 1 from OITM where ItemCode = @p0", If(artigo, "")).Rows.Count = 0 Then
                Throw New ErroErp(-10, "Invalid item code '" & artigo & "'")
            End If
        End Sub

        Friend Sub VerificaArmazem(ByVal empresa As Company, ByVal armazem As String)
            If empresa.Consulta("select 1 from OWHS where WhsCode = @p0", If(armazem, "")).Rows.Count = 0 Then
                Throw New ErroErp(-10, "Invalid warehouse '" & armazem & "'")
            End If
        End Sub

        ''' <summary>Moves an item's stock in a warehouse, and that of its batches.</summary>
        Friend Sub MoveStock(ByVal empresa As Company, ByVal artigo As String, ByVal armazem As String, ByVal quantidade As Double, ByVal lotes As IEnumerable(Of BatchNumbers))
            ' Only warehouse (OITW) and batch (OIBT) quantities change here; SAP Business One also
            ' updates the item's total on hand in OITM.
            If empresa.Executa("update OITW set OnHand = OnHand + @p2 where ItemCode = @p0 and WhsCode = @p1", artigo, armazem, quantidade) = 0 Then
                empresa.Executa("insert into OITW (ItemCode, WhsCode, OnHand) values (@p0, @p1, @p2)", artigo, armazem, quantidade)
            End If
            For Each lote In lotes
                Dim validade As Object = If(lote.ExpiryDate = Nothing, Nothing, CObj(lote.ExpiryDate))
                Dim q = Math.Sign(quantidade) * lote.Quantity
                If empresa.Executa("update OIBT set Quantity = Quantity + @p3, ExpDate = coalesce(@p4, ExpDate) where ItemCode = @p0 and BatchNum = @p1 and WhsCode = @p2", artigo, lote.BatchNumber, armazem, q, validade) = 0 Then
                    empresa.Executa("insert into OIBT (ItemCode, BatchNum, WhsCode, Quantity, ExpDate) values (@p0, @p1, @p2, @p3, @p4)", artigo, lote.BatchNumber, armazem, q, validade)
                End If
            Next
        End Sub
    End Module

    ''' <summary>
    ''' A document (purchase or sales order, invoice, delivery note, goods receipt or issue, stock
    ''' transfer) kept in its header and line tables, with its batches in IBT1.
    ''' </summary>
    Public Class Documents
        Friend Empresa As Company
        Friend Tipo As Integer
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

        Protected Overridable ReadOnly Property Origem As String
            Get
                Return Nothing
            End Get
        End Property

        Public Function GetByKey(ByVal DocEntry As Integer) As Boolean
            Dim t = Tabela(Tipo)
            Dim cabecalho = Empresa.Consulta("select * from " & t(0) & " where DocEntry = @p0", DocEntry)
            If cabecalho.Rows.Count = 0 Then Return False
            Dim c = cabecalho.Rows(0)
            Me.DocEntry = DocEntry
            DocNum = Valor(c, "DocNum")
            Series = Valor(c, "Series")
            DocDate = Valor(c, "DocDate")
            CardCode = Valor(c, "CardCode")
            CardName = Valor(c, "CardName")
            Address = Valor(c, "Address")
            Comments = Valor(c, "Comments")
            ShipToCode = Valor(c, "ShipToCode")
            SalesPersonCode = Valor(c, "SlpCode")
            DocumentStatus = If(CStr(Valor(c, "DocStatus")) = "C", BoStatus.bost_Close, BoStatus.bost_Open)
            ' Only the user field U_XX_MTR is read back here, while the DI API fills every user
            ' field of the document.
            UserFields.Fields.Item("U_XX_MTR").Value = Valor(c, "U_XX_MTR")
            Dim lotes = Empresa.Consulta("select * from IBT1 where BaseType = @p0 and BaseEntry = @p1", Tipo, DocEntry)
            Lines.Define(From l In Empresa.Consulta("select * from " & t(1) & " where DocEntry = @p0 order by LineNum", DocEntry).Rows.Cast(Of DataRow)()
                         Select New Document_Lines With {
                             .LineNum = Valor(l, "LineNum"), .ItemCode = Valor(l, "ItemCode"), .ItemDescription = Valor(l, "Dscription"),
                             .Quantity = Valor(l, "Quantity"), .RemainingOpenQuantity = Valor(l, "OpenQty"), .Price = Valor(l, "Price"),
                             .WarehouseCode = Valor(l, "WhsCode"), .BaseType = Valor(l, "BaseType"), .BaseEntry = Valor(l, "BaseEntry"),
                             .BaseLine = Valor(l, "BaseLine"), .SalesPersonCode = Valor(l, "SlpCode"), .BarCode = Valor(l, "CodeBars"),
                             .LineStatus = If(CStr(Valor(l, "LineStatus")) = "C", BoStatus.bost_Close, BoStatus.bost_Open),
                             .BatchNumbers = LotesDaLinha(lotes, CInt(l("LineNum")))})
            Return True
        End Function

        Private Shared Function LotesDaLinha(ByVal lotes As DataTable, ByVal linha As Integer) As BatchNumbers
            Dim resultado As New BatchNumbers
            resultado.Define(From b In lotes.Rows.Cast(Of DataRow)() Where CInt(b("BaseLinNum")) = linha
                             Select New BatchNumbers With {.BatchNumber = Valor(b, "BatchNum"), .Quantity = Valor(b, "Quantity"), .ExpiryDate = Valor(b, "ExpDate")})
            Return resultado
        End Function

        ''' <summary>0 when stored under the next DocEntry and DocNum; else the refusal's code.</summary>
        Public Function Add() As Integer
            Return Empresa.Grava(AddressOf Insere)
        End Function

        Private Function Insere() As String
            Dim t = Tabela(Tipo)
            Dim linhas = Lines.Todas().Cast(Of Document_Lines)().ToList()
            For Each l In linhas
                CompletaDaBase(l)
                VerificaArtigo(Empresa, l.ItemCode)
                ' With no warehouse, a line takes its item's default one.
                If String.IsNullOrEmpty(l.WarehouseCode) Then l.WarehouseCode = Valor(Empresa.Consulta("select DfltWH from OITM where ItemCode = @p0", l.ItemCode).Rows(0), "DfltWH")
                If Not String.IsNullOrEmpty(l.WarehouseCode) Then VerificaArmazem(Empresa, l.WarehouseCode)
            Next
            If Origem IsNot Nothing Then VerificaArmazem(Empresa, Origem)
            ' DocEntry and DocNum are each the table's highest value plus one. Series is stored
            ' but numbers nothing here, whereas the DI API takes DocNum from the chosen series'
            ' next number.
            Dim entrada = Proximo(Empresa, t(0), "DocEntry")
            Empresa.Executa("insert into " & t(0) & " (DocEntry, DocNum, Series, DocDate, CardCode, CardName, Address, Comments, ShipToCode, SlpCode, DocStatus, U_XX_MTR, Filler) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, 'O', @p10, @p11)",
                            entrada, Proximo(Empresa, t(0), "DocNum"), Series, If(DocDate = Nothing, Date.Today, DocDate), CardCode, CardName, Address, Comments, ShipToCode, SalesPersonCode, UserFields.Fields.Item("U_XX_MTR").Value, Origem)
            For i = 0 To linhas.Count - 1
                Dim l = linhas(i)
                Dim lotes = l.BatchNumbers.Todas().Cast(Of BatchNumbers)().Where(Function(b) Not String.IsNullOrEmpty(b.BatchNumber)).ToList()
                Empresa.Executa("insert into " & t(1) & " (DocEntry, LineNum, ItemCode, Dscription, Quantity, OpenQty, Price, WhsCode, LineStatus, BaseType, BaseEntry, BaseLine, SlpCode, CodeBars) values (@p0, @p1, @p2, @p3, @p4, @p4, @p5, @p6, 'O', @p7, @p8, @p9, @p10, @p11)",
                                entrada, i, l.ItemCode, l.ItemDescription, l.Quantity, l.Price, l.WarehouseCode, l.BaseType, l.BaseEntry, l.BaseLine, l.SalesPersonCode, l.BarCode)
                For Each lote In lotes
                    Empresa.Executa("insert into IBT1 (BaseType, BaseEntry, BaseLinNum, ItemCode, BatchNum, WhsCode, Quantity, ExpDate) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                                    Tipo, entrada, i, l.ItemCode, lote.BatchNumber, l.WarehouseCode, lote.Quantity, If(lote.ExpiryDate = Nothing, Nothing, CObj(lote.ExpiryDate)))
                Next
                If Origem IsNot Nothing Then
                    MoveStock(Empresa, l.ItemCode, If(l.FromWarehouseCode, Origem), -l.Quantity, lotes)
                    MoveStock(Empresa, l.ItemCode, l.WarehouseCode, l.Quantity, lotes)
                ElseIf Sinal(Tipo) <> 0 Then
                    MoveStock(Empresa, l.ItemCode, l.WarehouseCode, Sinal(Tipo) * l.Quantity, lotes)
                End If
                AbateNaBase(l)
            Next
            Return CStr(entrada)
        End Function

        ''' <summary>A line based on another document's line takes its item, warehouse and price.</summary>
        Private Sub CompletaDaBase(ByVal l As Document_Lines)
            If l.BaseType = 0 OrElse l.BaseEntry = 0 Then Return
            Dim base As DataTable
            If l.BaseType = BoObjectTypes.oProductionOrders AndAlso Tipo = BoObjectTypes.oInventoryGenEntry Then
                base = Empresa.Consulta("select ItemCode, Warehouse as WhsCode, 0 as Price, 'O' as LineStatus from OWOR where DocEntry = @p0", l.BaseEntry)
            ElseIf l.BaseType = BoObjectTypes.oProductionOrders Then
                base = Empresa.Consulta("select ItemCode, wareHouse as WhsCode, 0 as Price, 'O' as LineStatus from WOR1 where DocEntry = @p0 and LineNum = @p1", l.BaseEntry, l.BaseLine)
            Else
                base = Empresa.Consulta("select ItemCode, Dscription, WhsCode, Price, LineStatus from " & Tabela(l.BaseType)(1) & " where DocEntry = @p0 and LineNum = @p1", l.BaseEntry, l.BaseLine)
            End If
            If base.Rows.Count = 0 Then Throw New ErroErp(-2028, "Base document line not found")
            Dim b = base.Rows(0)
            If CStr(b("LineStatus")) = "C" Then Throw New ErroErp(-2028, "Base document line is closed")
            If String.IsNullOrEmpty(l.ItemCode) Then l.ItemCode = Valor(b, "ItemCode")
            If String.IsNullOrEmpty(l.WarehouseCode) Then l.WarehouseCode = Valor(b, "WhsCode")
            If base.Columns.Contains("Dscription") AndAlso String.IsNullOrEmpty(l.ItemDescription) Then l.ItemDescription = Valor(b, "Dscription")
            If l.Price = 0 Then l.Price = Valor(b, "Price")
        End Sub

        ''' <summary>
        ''' Draws the quantity down from the base line, closing it at zero and the base document
        ''' when all its lines are closed; for a production order, counts what is issued or made.
        ''' </summary>
        Private Sub AbateNaBase(ByVal l As Document_Lines)
            If l.BaseType = 0 OrElse l.BaseEntry = 0 Then Return
            If l.BaseType = BoObjectTypes.oProductionOrders Then
                If Tipo = BoObjectTypes.oInventoryGenEntry Then
                    Empresa.Executa("update OWOR set CmpltQty = CmpltQty + @p1 where DocEntry = @p0", l.BaseEntry, l.Quantity)
                Else
                    Empresa.Executa("update WOR1 set IssuedQty = IssuedQty + @p2 where DocEntry = @p0 and LineNum = @p1", l.BaseEntry, l.BaseLine, l.Quantity)
                End If
                Return
            End If
            Dim t = Tabela(l.BaseType)
            Empresa.Executa("update " & t(1) & " set OpenQty = OpenQty - @p2, LineStatus = case when OpenQty - @p2 <= 0 then 'C' else 'O' end where DocEntry = @p0 and LineNum = @p1", l.BaseEntry, l.BaseLine, l.Quantity)
            Empresa.Executa("update " & t(0) & " set DocStatus = 'C' where DocEntry = @p0 and not exists (select 1 from " & t(1) & " where DocEntry = @p0 and LineStatus = 'O')", l.BaseEntry)
        End Sub
    End Class

    ''' <summary>
    ''' A stock transfer: its lines go from their FromWarehouseCode, else from FromWarehouse, to
    ''' their own warehouse.
    ''' </summary>
    Public Class StockTransfer
        Inherits Documents
        Public Property FromWarehouse As String

        Protected Overrides ReadOnly Property Origem As String
            Get
                Return FromWarehouse
            End Get
        End Property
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

    ''' <summary>A production order, in OWOR and its components in WOR1.</summary>
    Public Class ProductionOrders
        Friend Empresa As Company
        Private Shared ReadOnly Estados As String = "PRL"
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
            Dim ordem = Empresa.Consulta("select * from OWOR where DocEntry = @p0", AbsoluteEntry)
            If ordem.Rows.Count = 0 Then Return False
            Dim o = ordem.Rows(0)
            Me.AbsoluteEntry = AbsoluteEntry
            Series = Valor(o, "Series")
            DueDate = Valor(o, "DueDate")
            ProductionOrderStatus = CType(Estados.IndexOf(CStr(o("Status"))), BoProductionOrderStatusEnum)
            ItemNo = Valor(o, "ItemCode")
            Warehouse = Valor(o, "Warehouse")
            PlannedQuantity = Valor(o, "PlannedQty")
            Lines.Define(From l In Empresa.Consulta("select * from WOR1 where DocEntry = @p0 order by LineNum", AbsoluteEntry).Rows.Cast(Of DataRow)()
                         Select New ProductionOrders_Lines With {.LineNumber = Valor(l, "LineNum"), .ItemNo = Valor(l, "ItemCode"), .Warehouse = Valor(l, "wareHouse"), .BaseQuantity = Valor(l, "BaseQty")})
            Return True
        End Function

        Public Function Add() As Integer
            Return Empresa.Grava(
                Function()
                    Dim linhas = Lines.Todas().Cast(Of ProductionOrders_Lines)().ToList()
                    VerificaArtigo(Empresa, ItemNo)
                    VerificaArmazem(Empresa, Warehouse)
                    For Each l In linhas
                        VerificaArtigo(Empresa, l.ItemNo)
                        VerificaArmazem(Empresa, l.Warehouse)
                    Next
                    Dim entrada = Proximo(Empresa, "OWOR", "DocEntry")
                    ' Every order is stored with Type 'S' whatever ProductionOrderType holds,
                    ' while the DI API stores the type that was set.
                    Empresa.Executa("insert into OWOR (DocEntry, DocNum, Series, ItemCode, Warehouse, PlannedQty, DueDate, Status, Type, CmpltQty) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 'S', 0)",
                                    entrada, Proximo(Empresa, "OWOR", "DocNum"), Series, ItemNo, Warehouse, PlannedQuantity, If(DueDate = Nothing, Date.Today, DueDate), Estados(ProductionOrderStatus).ToString())
                    For i = 0 To linhas.Count - 1
                        Empresa.Executa("insert into WOR1 (DocEntry, LineNum, ItemCode, wareHouse, BaseQty, PlannedQty, IssuedQty) values (@p0, @p1, @p2, @p3, @p4, @p5, 0)",
                                        entrada, i, linhas(i).ItemNo, linhas(i).Warehouse, linhas(i).BaseQuantity, linhas(i).BaseQuantity * PlannedQuantity)
                    Next
                    Return CStr(entrada)
                End Function)
        End Function

        ''' <summary>Writes the order's status and dates; a closed order is refused.</summary>
        Public Function Update() As Integer
            Return Empresa.Grava(
                Function()
                    Dim ordem = Empresa.Consulta("select Status from OWOR where DocEntry = @p0", AbsoluteEntry)
                    If ordem.Rows.Count = 0 Then Throw New ErroErp(-2028, "No matching records found")
                    If CStr(ordem.Rows(0)(0)) = "L" Then Throw New ErroErp(-5002, "Production order " & AbsoluteEntry & " is already closed")
                    ' Writes only the status, due date and planned quantity; changed lines, item
                    ' or warehouse are not saved. The DI API's Update saves every changed property
                    ' and line.
                    Empresa.Executa("update OWOR set Status = @p1, DueDate = @p2, PlannedQty = @p3 where DocEntry = @p0",
                                    AbsoluteEntry, Estados(ProductionOrderStatus).ToString(), If(DueDate = Nothing, Date.Today, DueDate), PlannedQuantity)
                    Return CStr(AbsoluteEntry)
                End Function)
        End Function
    End Class

    Public Class Items
        Friend Empresa As Company
        Public Property ManageBatchNumbers As BoYesNoEnum
        Public Property AvgStdPrice As Double

        ''' <summary>
        ''' Loads only ManageBatchNumbers and AvgStdPrice, whereas the DI API's Items.GetByKey fills
        ''' every property of the item.
        ''' </summary>
        Public Function GetByKey(ByVal ItemCode As String) As Boolean
            Dim artigo = Empresa.Consulta("select ManBtchNum, AvgPrice from OITM where ItemCode = @p0", If(ItemCode, ""))
            If artigo.Rows.Count = 0 Then Return False
            ManageBatchNumbers = If(CStr(Valor(artigo.Rows(0), "ManBtchNum")) = "Y", BoYesNoEnum.tYES, BoYesNoEnum.tNO)
            AvgStdPrice = Valor(artigo.Rows(0), "AvgPrice")
            Return True
        End Function
    End Class

End Namespace

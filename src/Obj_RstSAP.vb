' Posts inventory documents and closes production orders through the shared SAPbobsCOM company
' declared in Module2. ProcuraSerie finds a numbering series from an object type and a name built
' as year part, dash and series part. EliminaSSCCProd_SAP uses ProcuraSerie for both documents it
' posts. It reads pallet and component rows from SQL Server through Class_RstGlobais.conecçao,
' records each query text with InsereNoLog, and returns failures through erro and strErro while
' also showing message boxes. FechaOrdemProducao maps an order number to its internal key and sets
' that order to closed.
Imports Eticadata.Platinum
Public Class Obj_RstSAP


    ''' <summary>
    ''' Looks up the series for object type DocNum whose name is ano, a dash, then serie; with ano
    ''' "X" and serie "ACERT" the name searched is "X-ACERT". Single quotes are doubled before they
    ''' go into the query text. A query exception is swallowed, and the field read below still runs.
    ''' </summary>
    Public Sub ProcuraSerie(ByVal ano As String, ByVal serie As String, ByVal DocNum As Integer, ByRef NumSerie As Integer)
        Dim oRecordSet As SAPbobsCOM.Recordset
        oRecordSet = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        Try
            oRecordSet.DoQuery("select series from nnm1 where objectcode=" & DocNum & " AND SeriesName = '" & Replace(ano, "'", "''") & "-" & Replace(serie, "'", "''") & "'")
        Catch ex As Exception

        End Try
        ' Takes the series from the recordset's current row, which after DoQuery is the first
        ' matching row.
        NumSerie = oRecordSet.Fields.Item("series").Value
    End Sub

    ''' <summary>
    ''' Reverses a production pallet in two postings. First a goods issue removes the pallet
    ''' quantity and its batch. Then a goods receipt returns the consumed components with their
    ''' batches. If the pallet or its components cannot be read, or the issue fails, nothing more
    ''' is posted. If the receipt fails, the issue stays posted.
    ''' </summary>
    Public Sub EliminaSSCCProd_SAP(ByVal sscc As String, ByRef erro As Boolean, ByRef strErro As String)
        Dim lote As String = String.Empty
        Dim Artigo As String = String.Empty
        Dim CodArmazem As String = String.Empty
        Dim quantidade As Double
        Dim QtdProduzida As Double
        'variaveis uteis
        Dim cmd1 As SqlClient.SqlCommand
        Dim reader1 As SqlClient.SqlDataReader
        Dim rowFound As Integer
        Dim rowFoundLog As Integer
        Dim rowFoundLog2 As Integer

        Dim cmd2_Lotes As SqlClient.SqlCommand
        Dim reader2_Lotes As SqlClient.SqlDataReader
        Dim rowFound2_Lotes As Integer

        Dim sqlConn1 As SqlClient.SqlConnection
        ' Each SQL read in this method opens its own connection from Class_RstGlobais.conecçao and
        ' closes it on both the success path and the error path.
        sqlConn1 = New SqlClient.SqlConnection(Class_RstGlobais.conecçao)
        sqlConn1.Open()
        Try
            ' Only the first matching row is read. When the SSCC has no row, the field reads throw,
            ' erro is set and nothing is posted.
            cmd1 = New SqlClient.SqlCommand("select strM2003IA_00_SSCC,strM2003ArtigoCodigo,strM2003IA_10_Lote,fltM2003QtdActual,strCodArmazem from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = @sscc ", sqlConn1)
            cmd1.Parameters.AddWithValue("@sscc", sscc)
            reader1 = cmd1.ExecuteReader
            reader1.Read()
            QtdProduzida = reader1("fltM2003QtdActual")
            Artigo = reader1("strM2003ArtigoCodigo")
            lote = reader1("strM2003IA_10_Lote")
            CodArmazem = reader1("strCodArmazem")

            ' The query text is logged only after all four fields were read, so a failed read
            ' leaves no log entry.
            rowFoundLog = Class_RstGlobais.InsereNoLog(True, cmd1.CommandText, False)
            reader1.Close()
        Catch ex As Exception
            erro = True
            strErro = "Erro: " & ex.Message & ControlChars.Lf & "Fonte:" & ex.Source & ControlChars.Lf & "Detalhe:" & ex.StackTrace
            sqlConn1.Close()
            Exit Sub
        End Try
        sqlConn1.Close()

        ' The batch number is upper-cased before it is posted; for example, "l12a" becomes "L12A".
        lote = UCase(lote)

        Dim oDraft As SAPbobsCOM.Documents
        Dim oItems As SAPbobsCOM.Items
        ' This goods issue has a single line for the whole current pallet quantity of the item in
        ' the pallet's warehouse.
        oDraft = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenExit)
        oDraft.DocDate = Date.Today
        oDraft.Lines.Quantity = QtdProduzida
        oDraft.Lines.ItemCode = Artigo
        oDraft.Lines.WarehouseCode = CodArmazem
        oDraft.Comments = "Documento Gerado por Eliminaçao de SSCC de Produçao (" & sscc & ") -| " & Class_RstGlobais.GlobalUtilizador & " |"
        Dim SerieEntrada As Integer
        Dim ObjCom As New Obj_RstSAP

        'SERIE ENTRADA
        ObjCom.ProcuraSerie(Class_RstGlobais.secçao, "ACERT", SAPbobsCOM.BoObjectTypes.oInventoryGenExit, SerieEntrada)
        ' The series comes from the current section in Class_RstGlobais.secçao plus the fixed part
        ' "ACERT", matched against the goods-issue object type.
        oDraft.Series = SerieEntrada

        'LOTE ENTRADA
        oItems = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oItems)
        ' A missing item only shows a message. Execution continues, and the result of Add below
        ' decides whether the posting succeeds.
        If oItems.GetByKey(Artigo) = False Then
            MsgBox("Artigo não existe")
        End If
        ' A batch-managed item gets one batch row with the pallet's batch and the full quantity,
        ' so the line quantity and the batch quantity are equal.
        If oItems.ManageBatchNumbers = SAPbobsCOM.BoYesNoEnum.tYES Then
            oDraft.Lines.BatchNumbers.BatchNumber = lote
            oDraft.Lines.BatchNumbers.Quantity = QtdProduzida
        End If
        Dim retCode As Integer
        Dim errMsg As String

        ' Add returns 0 on success. Any other code is expanded through GetLastError into strErro,
        ' and the goods receipt is never built.
        retCode = oDraft.Add
        If retCode <> 0 Then
            oCompany.GetLastError(retCode, errMsg)
            MsgBox("erro - " & retCode & " - " & errMsg)
            erro = True
            erro = True
            strErro = "erro - " & retCode & " - " & errMsg
            Exit Sub
        Else
            ' This is the only place erro is cleared; after a successful receipt it stays False.
            erro = False
        End If

        '//SAIDAS//
        Dim strArtigoConsumo As String = String.Empty
        Dim strCodArmazem As String = String.Empty

        'SERIE SAIDA
        oDraft = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenEntry)
        ' The receipt uses the same section and "ACERT" naming, but for the goods-receipt object
        ' type; the SerieEntrada variable is reused for the result.
        ObjCom.ProcuraSerie(Class_RstGlobais.secçao, "ACERT", SAPbobsCOM.BoObjectTypes.oInventoryGenEntry, SerieEntrada)
        oDraft.Series = SerieEntrada

        'DATA DO DOCUMENTO
        oDraft.DocDate = Date.Today
        'Comentários
        oDraft.Comments = "Documento Gerado por Eliminaçao de SSCC de Produçao (" & sscc & ") -| " & Class_RstGlobais.GlobalUtilizador & " |"
        sqlConn1 = New SqlClient.SqlConnection(Class_RstGlobais.conecçao)
        sqlConn1.Open()
        Try
            ' Each row of this view becomes one line of the receipt.
            cmd1 = New SqlClient.SqlCommand("select strM2003SSCCCab,strM2004CodArtigo,Qtd,strCodArmazem from USR_LorraVia_View_ConsultaLinhasSSCCEliminar where strM2003SSCCCab = @sscc ", sqlConn1)
            cmd1.Parameters.AddWithValue("@sscc", sscc)
            reader1 = cmd1.ExecuteReader

            rowFound = 0
            While reader1.Read = True
                ' A new document already holds one empty line, so Lines.Add runs only from the
                ' second row on; the batch loop below follows the same pattern.
                If rowFound <> 0 Then
                    oDraft.Lines.Add()
                End If
                quantidade = reader1("Qtd")
                strArtigoConsumo = reader1("strM2004CodArtigo")
                strCodArmazem = reader1("strCodArmazem")
                oDraft.Lines.ItemCode = strArtigoConsumo
                oDraft.Lines.WarehouseCode = strCodArmazem
                oItems = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oItems)
                If oItems.GetByKey(strArtigoConsumo) = False Then
                    MsgBox("Artigo não existe")
                End If
                ' The line price is taken from the item master's AvgStdPrice.
                oDraft.Lines.Price = oItems.AvgStdPrice

                ' A second connection is needed because reader1 is still open on sqlConn1 while
                ' the batch rows are read.
                Dim sqlConn2 As New SqlClient.SqlConnection(Class_RstGlobais.conecçao)
                sqlConn2.Open()
                Try

                    ' For a batch-managed item, the line quantity is the sum of its batch rows,
                    ' each rounded to 5 decimals, and the outer row's Qtd is not used. For
                    ' example, batches of 1.234567 and 2 give 1.23457 + 2 = 3.23457.
                    If oItems.ManageBatchNumbers = SAPbobsCOM.BoYesNoEnum.tYES Then
                        cmd2_Lotes = New SqlClient.SqlCommand("select strM2003SSCCCab,strM2004CodArtigo,Qtd,strM2003IA_10_Lote from USR_LorraVia_View_ConsultaLinhasSSCCEliminarLotes where strM2003SSCCCab = @sscc and strM2004CodArtigo = @artigo ", sqlConn2)
                        cmd2_Lotes.Parameters.AddWithValue("@sscc", sscc)
                        cmd2_Lotes.Parameters.AddWithValue("@artigo", strArtigoConsumo)
                        reader2_Lotes = cmd2_Lotes.ExecuteReader

                        rowFound2_Lotes = 0
                        While reader2_Lotes.Read = True
                            If rowFound2_Lotes <> 0 Then
                                oDraft.Lines.BatchNumbers.Add()
                            End If
                            oDraft.Lines.BatchNumbers.BatchNumber = reader2_Lotes("strM2003IA_10_Lote")
                            oDraft.Lines.BatchNumbers.Quantity = Math.Round(reader2_Lotes("Qtd"), 5)
                            oDraft.Lines.Quantity += Math.Round(reader2_Lotes("Qtd"), 5)

                            rowFound2_Lotes += 1
                        End While

                        '#################################################################################################################
                        'Guardar SQL
                        '#################################################################################################################
                        rowFoundLog2 = Class_RstGlobais.InsereNoLog(True, cmd2_Lotes.CommandText, False)
                        reader2_Lotes.Close()
                    Else
                        ' An item without batches takes its quantity straight from the component
                        ' row.
                        oDraft.Lines.Quantity = quantidade
                    End If
                Catch x As Exception
                    sqlConn2.Close()
                    ' The inner connection is closed and the exception rethrown, so the outer
                    ' Catch sets erro and strErro and no receipt is added.
                    Throw
                End Try
                sqlConn2.Close()


                rowFound += 1
            End While
            '#################################################################################################################
            'Guardar SQL
            '#################################################################################################################
            rowFoundLog = Class_RstGlobais.InsereNoLog(True, cmd1.CommandText, False)
            reader1.Close()

        Catch ex As Exception
            erro = True
            strErro = "Erro: " & ex.Message & ControlChars.Lf & "Fonte:" & ex.Source & ControlChars.Lf & "Detalhe:" & ex.StackTrace
            sqlConn1.Close()
            Exit Sub
        End Try
        sqlConn1.Close()
        ' On failure this sets erro and strErro; on success the method ends with erro still False
        ' from the goods-issue step.
        retCode = oDraft.Add
        If retCode <> 0 Then
            oCompany.GetLastError(retCode, errMsg)
            MsgBox("erro - " & retCode & " - " & errMsg)
            erro = True
            strErro = "erro - " & retCode & " - " & errMsg
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Closes the production order whose document number is NumOrdProd. A non-numeric number, or a
    ''' lookup that does not return exactly one order, ends the method without touching StrErro.
    ''' Only a failed Update fills StrErro, using the company's last error description.
    ''' </summary>
    Public Sub FechaOrdemProducao(ByVal NumOrdProd As String, ByRef StrErro As String)

        Dim DocEntry As Integer
        Dim erro As Long
        Dim NumOrdProdSAP As Integer
        Dim ObjOrdProd As SAPbobsCOM.ProductionOrders

        '//PROCURAR O DOCENTRY PELO NUMERO
        Dim oRecordSet As SAPbobsCOM.Recordset
        oRecordSet = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        ' Parsing to Integer first means only a number is ever placed in the query text.
        If Not Integer.TryParse(NumOrdProd, NumOrdProdSAP) Then
            Exit Sub
        End If
        oRecordSet.DoQuery("select docentry from owor where docnum = " & NumOrdProdSAP & "")

        If oRecordSet.RecordCount = 1 Then
        Else
            Exit Sub
        End If
        ' GetByKey takes DocEntry, not the document number, which is why the lookup above is
        ' needed.
        DocEntry = oRecordSet.Fields.Item("docEntry").Value

        ObjOrdProd = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oProductionOrders)
        If ObjOrdProd.GetByKey(DocEntry) Then
        End If
        ObjOrdProd.ProductionOrderStatus = SAPbobsCOM.BoProductionOrderStatusEnum.boposClosed
        ' Update returns 0 on success; any other value is treated as failure below.
        erro = ObjOrdProd.Update()

        If erro <> 0 Then
            StrErro = oCompany.GetLastErrorDescription
            Exit Sub
        End If
    End Sub

End Class

' Records a finished pallet for a production order and posts its stock movements. The grid holds
' one row per component line of the order, with the pallet (SSCC) it draws from and the quantity
' used. The print button checks the entry and creates the new SSCC header, lot and lines in SQL.
' Inside a DI API transaction it then adds a goods issue for the components and a goods receipt
' for the product, both linked to the order and carrying the SSCC in Comments. Any failure rolls
' back and deletes the SSCC rows. Success subtracts the used quantities from the source pallets,
' stores the document numbers, commits and prints a label on a timer tick.
Imports System.Data.SqlClient
Imports Eticadata.Platinum
Imports Eticadata.Platinum.Diversos
Imports Eticadata.Platinum.modUserFieldTable
Imports System.Data.Sql
Imports System.Management

Partial Public Class FormRst1Producao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the whole posting sequence in a fixed order: checks, SSCC and lot in SQL, SSCC lines,
    ''' goods issue, goods receipt, pallet stock updates, commit, label. Every failure after the
    ''' SSCC exists rolls back the DI transaction and deletes that SSCC's header and lines before
    ''' leaving.
    ''' </summary>
    Private Sub ButtonRstPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstPrint.Click

        Dim i As Integer

        ' The timer starts before any check, so it is running even when a check below exits the
        ' click.
        TimerPause.Start()

        ' The loop stops one short of Rows.Count, leaving the grid's last row out; the same bound
        ' is used by every later grid loop here.
        For i = 0 To DataGridView1.Rows.Count - 2
            ' NumOrdLote is the count of pallets able to supply the component, and
            ' actualizaformSscc writes 0 when none can, so a single such row blocks the whole
            ' posting.
            If DataGridView1.Rows(i).Cells("NumOrdLote").Value = 0 Then
                MsgBox("Falta Stock em alguns itens")
                Exit Sub
            End If
        Next

        If (TextBoxRst2Lote.Text = "") Then


            MsgBox("Insira o Lote")

        ElseIf (ComboBox1.Text = "") Then


            MsgBox(" Falta inserir a Localização ")

        ElseIf (Format(DateTimePickerRst2Validade.Value, "dd-MM-yyyy") = Format(Now, "dd-MM-yyyy")) Then


            MsgBox(" Falta inserir a Data de Validade ")

        ElseIf (TextBoxRst2Qtd.Text = "") Then
            MsgBox("Insira a Quantidade")

        ElseIf (TextBoxRstLinha.Text = "") Then

            MsgBox("Escolha a Linha de Produçao")

        ElseIf (TextBoxRstNumOrdemProducao.Text = "") Then

            MsgBox("Não selecionou nenhuma Ordem de Produçao")

            'PASSA APENAS SE O TEXTO DA ENCOMENDA NÃO ESTA VAZIO
        Else

            Dim t As Integer
            Dim rs As Integer
            Dim SerieSaida As Integer
            Dim SerieEntrada As Integer
            Dim iRef1 As Integer
            Dim iRef2 As Integer
            Dim iLine As Integer


            'Actualiza o formulario caso tenha trocado as ordens de produçao
            actualizaformSscc()


            ' PROCEDIMENTO PASSO NUMERO 1 COM FUNÇÃO PARA A CONFIRMAÇÃO DE QUANTIDADE PARA PRODUZIR NA PRODUÇÂO


            'copia os valores que estão na datagrid para a tabela de sscc medi hora e data
            Dim oMovSscc As New obj_RstMovSSCC
            ' Both helper objects write to the SQL side only; nothing here is inside the DI API
            ' transaction started later.
            Dim oMovLote As New obj_RstMovLotes
            ' GravaLote below reads the item code from this label, so it is filled from the
            ' produced item first.
            LabelRstGeralCodigoArtigo.Text = LabelRst2CodigoArtigoProduzido.Text
            ' The SSCC label is emptied before NovoSSCC and tested for empty right after, so the
            ' SSCC used for every later step is whatever the call leaves in this label.
            LabelRstGeral00SSCC.Text = ""
            ' Dates go in as MM-dd-yyyy HH:mm:ss text, and CDbl and CInt convert label texts that
            ' actualizaformSscc has set to numbers (current quantity, location 0).
            oMovSscc.NovoSSCC(LabelRst2CodigoArtigoProduzido.Text, _
                              LabelRst2DescArtProd.Text, _
                              0, _
                              Format(DateTimePicker1.Value, "MM-dd-yyyy HH:mm:ss"), _
                              LabelRstGeral00SSCC.Text, _
                              LabelRstGeral01GTIN.Text, _
                              LabelRstGeral02EAN.Text, _
                              LabelRstGeral03.Text, _
                              LabelRstGeral04.Text, _
                              LabelRstGeral10Lote.Text, _
                              LabelRstGeral11DataProducao.Text, _
                              LabelRstGeral13DataEmbalagem.Text, _
                              LabelRstGeral14.Text, _
                              LabelRstGeral15DataMinValidade.Text, _
                              LabelRstGeral16.Text, _
                              LabelRstGeral17DataMaxValidade.Text, _
                              LabelRstGeral18.Text, _
                              LabelRstGeral19.Text, _
                              LabelRstGeral20VarianteProduto.Text, _
                              LabelRstGeral21NumeroSerie.Text, _
                              LabelRstGeral22HIBCC.Text, _
                              LabelRstGeral30Quantidade.Text, _
                              LabelRstGeral31.Text, _
                              LabelRstGeral32.Text, _
                              LabelRstGeral33.Text, _
                              LabelRstGeral34.Text, _
                              LabelRstGeral35.Text, _
                              LabelRstGeral36.Text, _
                              0, _
                              LabelRstGeral41.Text, _
                              LabelRstGeral400NumRequesicao.Text, _
                              LabelRstGeral401NumConsignacao.Text, _
                              LabelRstGeral402NumEncomenda.Text, _
                              LabelRstGeral403CodRota.Text, _
                              LabelRstGeral422PaisOrigem.Text, _
                              LabelRstGeralModulo.Text, _
                              LabelRstGeralQuantidadeInicial.Text, _
                              0, _
                              CDbl(LabelRstGeralQuantidadeActual.Text), _
                              0, _
                              0, _
                              CInt(LabelRstGeralCodLocalArm.Text), _
                              LabelRstGeralCodTipoMovimento.Text, _
                              0, _
                              Format(Now, "MM-dd-yyyy HH:mm:ss"), _
                              Class_RstGlobais.GlobalUtilizador, _
                              True, _
                              LabelRstGeralLinhaProducao.Text, _
                              LabelRstGeralTipoSSCC.Text, _
                              LabelRstGeralEstadoSSCC.Text, _
                              LabelRstGeralNatureza.Text, _
                              LabelRstGeralSSCCMisto.Text, _
                              TextBoxRst2CodArmazem.Text, _
                              ComboBox1.Text)


            ' The lot is saved upper-cased, matching the lot text on the labels and on the receipt
            ' batch, with the validity date given for both date arguments.
            oMovLote.GravaLote(LabelRstGeral10Lote.Tag, _
                               UCase(LabelRstGeral10Lote.Text), _
                               LabelRstGeralCodigoArtigo.Text, _
                               Format(DateTimePickerRst2Validade.Value, "MM-dd-yyyy HH:mm:ss"), _
                               Format(DateTimePickerRst2Validade.Value, "MM-dd-yyyy HH:mm:ss"))

            ' With an SSCC in place, each grid row is saved as one of its lines, keyed by IdLin,
            ' with the source pallet, item, lot and QtdUtilizada rounded to five decimals; iRef1
            ' and iRef2 are passed as they stand.
            If LabelRstGeral00SSCC.Text = "" Then
                Exit Sub
            End If

            'For do numero de registos que estão na datagrid 
            For i = 0 To DataGridView1.Rows.Count - 2
                'Calcula o numero de linha
                iLine = CInt(DataGridView1.Rows(i).Cells("IdLin").Value)
                'grava na tabela linhas de sscc medida Hora e data
                oMovSscc.NovoSSCCLin(iRef1, _
                                  iRef2, _
                                  LabelRstGeral00SSCC.Text, _
                                  iLine, _
                                  CStr(DataGridView1.Rows(i).Cells("SSCC").Value), _
                                  CStr(DataGridView1.Rows(i).Cells("codigo").Value), _
                                  CInt(LabelRstGeralArtigoId.Text), _
                                  CStr(DataGridView1.Rows(i).Cells("Lote").Value), _
                                  Math.Round(DataGridView1.Rows(i).Cells("QtdUtilizada").Value, 5), _
                                  Format(Now(), "MM-dd-yyyy HH:mm:ss"), _
                                  Class_RstGlobais.GlobalUtilizador, _
                                  0)
                'Actualiza o id da linha no datagrid...
                DataGridView1.Rows(i).Cells("IdLin").Value = iLine
            Next i

            ' The transaction covers only the DI API documents. The SSCC rows written in SQL above
            ' are outside it, which is why each failure branch below deletes them explicitly after
            ' rolling back.
            oCompany.StartTransaction()

            'INICIA SAÍDA DE COMPONENTES
            Dim oStockDoc As SAPbobsCOM.Documents

            oStockDoc = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenExit)

            'VERIFICA SE EXISTE A PRODUÇÂO......

            Dim oProduction As SAPbobsCOM.ProductionOrders
            oProduction = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oProductionOrders)
            ' The key is the order's DocEntry, which actualizaformSscc stores in the Tag, not the
            ' DocNum typed in the box; a missing order only shows a message.
            If oProduction.GetByKey(TextBoxRstNumOrdemProducao.Tag) = False Then
                MsgBox("Ordem de produção não existe")
            End If

            'Lê a data do sistema 
            oStockDoc.DocDate = Date.Today

            Dim oMovSAP As New Obj_RstSAP
            ' The goods issue series found for this section is returned in SerieSaida.
            oMovSAP.ProcuraSerie(Class_RstGlobais.secçao, "PROD", SAPbobsCOM.BoObjectTypes.oInventoryGenExit, SerieSaida)
            oStockDoc.Series = SerieSaida
            ' The SSCC in Comments is what the check after Add reads back to prove the returned
            ' DocEntry belongs to this pallet.
            oStockDoc.Comments = LabelRstGeral00SSCC.Text

            ' LER A QUANTIDADE DE COMPONENTES ARMAZENADOS NA TABELA TEMPORÁRIA CABEÇALHO SSCC
            '###############################################################################
            'abre ligação a tabela temporária dos sscc cabeçalho
            Dim StockVerCon As SqlConnection
            StockVerCon = New SqlConnection(Class_RstGlobais.conecçao)



            ' define a variável consulta como um sqlcomand
            Dim StockVerCmd As SqlCommand

            StockVerCon.Open()

            FormRst0Principal.ToolStripProgressBar1.Value = 20

            ' Each row the view returns for this SSCC becomes one issue line, and its Qtd is used
            ' for items without batches.
            StockVerCmd = New SqlCommand("select StrM2003SSCCCab,intM2004LineNum, strM2004CodArtigo, Qtd from USR_LorraVia_View_ConsultaSSCCLinAgrupado " & _
                                     " where StrM2003SSCCCab = @sscc", StockVerCon)
            StockVerCmd.Parameters.AddWithValue("@sscc", LabelRstGeral00SSCC.Text)


            Dim StockVerReader As SqlDataReader = StockVerCmd.ExecuteReader()

            FormRst0Principal.ToolStripProgressBar1.Value = 30

            ' t counts reader rows and is also the index of the production order line the row is
            ' paired with.
            t = 0

            Dim ArtigoSSCC As String
            ArtigoSSCC = String.Empty

            While StockVerReader.Read() = True

                ' A new document already holds one empty line, so Lines.Add is only called from
                ' the second row on; batch numbers below follow the same pattern.
                If t <> 0 Then
                    oStockDoc.Lines.Add()
                End If

                ' The pairing is by position, not by item code. For example, the third reader row
                ' (t = 2) fills the third issue line from order line index 2, taking its item,
                ' base line and warehouse link.
                oProduction.Lines.SetCurrentLine(t)

                ' The batch query below filters on the item from the order line, not on the item
                ' code the view returned.
                ArtigoSSCC = oProduction.Lines.ItemNo

                oStockDoc.Lines.BaseEntry = oProduction.AbsoluteEntry
                ' Each issue line is tied to the production order line given in BaseLine.
                oStockDoc.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oProductionOrders
                oStockDoc.Lines.BaseLine = oProduction.Lines.LineNumber


                'LER SE O ARTIGO TEM LOTE
                Dim oitem As SAPbobsCOM.Items
                ' The item master is loaded only to learn whether the component is batch-managed.
                oitem = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oItems)
                If oitem.GetByKey(oProduction.Lines.ItemNo) = False Then
                    MsgBox("Artigo não existe")
                End If

                'SE TIVER LOTE PEDE PARA SELECIONAR-MOS O LOTE DIRECTAMENTE
                If oitem.ManageBatchNumbers = SAPbobsCOM.BoYesNoEnum.tYES Then

                    Dim iLote As Integer = 0

                    'abre ligação ao model
                    Dim StockVerCon_Lin_Lotes As SqlConnection
                    StockVerCon_Lin_Lotes = New SqlConnection(Class_RstGlobais.conecçao)
                    ' define a variável consulta como um sqlcomand
                    Dim StockVerCom_Lin_Lotes As SqlCommand
                    StockVerCon_Lin_Lotes.Open()

                    FormRst0Principal.ToolStripProgressBar1.Value = 20

                    Dim comand As String
                    ' Lists the lots of this component inside the new SSCC with their quantities;
                    ' each becomes one batch entry on the current issue line.
                    comand = "select  strM2004Lote,Qtd from USR_LorraVia_View_ConsultaSSCCLinAgrupado_Lotes " & _
                    " where StrM2003SSCCCab = @sscc and strM2004CodArtigo = @artigo"

                    StockVerCom_Lin_Lotes = New SqlCommand(comand, StockVerCon_Lin_Lotes)
                    StockVerCom_Lin_Lotes.Parameters.AddWithValue("@sscc", LabelRstGeral00SSCC.Text)
                    ' If() sends an empty string when the item is Nothing, so the parameter always
                    ' carries a value.
                    StockVerCom_Lin_Lotes.Parameters.AddWithValue("@artigo", If(ArtigoSSCC, String.Empty))
                    Dim Rs__Lin_Lotes As SqlDataReader = StockVerCom_Lin_Lotes.ExecuteReader()

                    While Rs__Lin_Lotes.Read = True
                        If iLote <> 0 Then
                            oStockDoc.Lines.BatchNumbers.Add()
                        End If
                        ' Upper-cased to match lots that were saved with UCase.
                        oStockDoc.Lines.BatchNumbers.BatchNumber = UCase(Rs__Lin_Lotes("strM2004Lote"))
                        oStockDoc.Lines.BatchNumbers.Quantity = Math.Round(Rs__Lin_Lotes("Qtd"), 5)

                        ' The line quantity is built up as the sum of its batches. Starting from
                        ' 0, lots of 12.5 and 7.25 give a line quantity of 19.75.
                        oStockDoc.Lines.Quantity = oStockDoc.Lines.Quantity + Math.Round(Rs__Lin_Lotes("Qtd"), 5)

                        iLote = iLote + 1

                    End While

                    ' The inner reader and its connection are closed once per component, before
                    ' the outer reader moves to the next row.
                    Rs__Lin_Lotes.Close()
                    StockVerCom_Lin_Lotes.Dispose()
                    StockVerCon_Lin_Lotes.Close()

                Else
                    ' Without batches the line takes the quantity the pallet used of it.
                    oStockDoc.Lines.Quantity = Math.Round(StockVerReader("Qtd"), 5)
                End If

                t = t + 1
            End While

            StockVerReader.Close()
            StockVerCmd.Dispose()
            StockVerCon.Close()

            Dim ref_Sscc As String = String.Empty

            'Adiciona o documento de saida de componentes e regista o seu numero interno do SAP
            Dim lRetCode As Long
            ' Add returns 0 on success; any other value takes the rollback and delete path.
            lRetCode = oStockDoc.Add()


            If lRetCode <> 0 Then
                Dim _ErrMsg As String
                _ErrMsg = oCompany.GetLastErrorDescription()


                MsgBox("ERRO A DAR SAÍDA DOS COMPONENTES " & " - POR FAVOR VERIFIQUE " & " - > " & vbNewLine & _ErrMsg)

                'Fecha a Transação 
                If oCompany.InTransaction Then
                    oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                End If

                'Elimina o sscc e as suas linhas
                'Chama a classe, caso tenha dado erro no sap 
                Dim OElimSSCCmanual As New obj_RstMovSSCC

                'Elimina o ssc e as suas linhas
                OElimSSCCmanual.eleminaSSCC(LabelRstGeral00SSCC.Text, False)
                ' The SSCC lines are deleted along with the header, so no SQL trace of the failed
                ' pallet is left.
                OElimSSCCmanual.eliminaLinhasSSCC(LabelRstGeral00SSCC.Text, False)

                Exit Sub
            Else

                ' Gives the DocEntry of the document just added, as text.
                oCompany.GetNewObjectCode(ref_Sscc)

                'Verifica se o numero da serie que recebeu é coincidente com o codigo de barras da etiqueta
                Dim _Record_Sscc As String = ""
                Dim oTests_Sscc As SAPbobsCOM.Recordset
                oTests_Sscc = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)

                ' Reads the stored comment of that issue document; apostrophes in the key are
                ' doubled before it goes into the query text.
                oTests_Sscc.DoQuery("select Comments, DocEntry from oige where docentry = '" & Replace(ref_Sscc, "'", "''") & "' ")
                _Record_Sscc = oTests_Sscc.Fields.Item("comments").Value
                ' An empty key means no document number came back; GetLastError fills rs and
                ' _ErrMsg for the message.
                If (ref_Sscc = "") Then
                    Dim _ErrMsg As String
                    oCompany.GetLastError(rs, _ErrMsg)

                    MsgBox("ERRO A DAR SAÍDA DOS COMPONENTES " & " - POR FAVOR VERIFIQUE " & " - > " & vbNewLine & _ErrMsg)

                    'Fecha a Transação 
                    If oCompany.InTransaction Then
                        oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                    End If


                    'Chama a classe, caso tenha dado erro no sap 
                    Dim OElimSSCCmanual As New obj_RstMovSSCC

                    'Elimina o ssc e as suas linhas
                    OElimSSCCmanual.eleminaSSCC(LabelRstGeral00SSCC.Text, False)
                    OElimSSCCmanual.eliminaLinhasSSCC(LabelRstGeral00SSCC.Text, False)

                    Exit Sub

                ElseIf _Record_Sscc <> LabelRstGeral00SSCC.Text Then

                    Dim _ErrMsg As String
                    oCompany.GetLastError(rs, _ErrMsg)

                    MsgBox("ERRO A DAR SAÍDA DOS COMPONENTES " & " - POR FAVOR VERIFIQUE " & " - > " & vbNewLine & _ErrMsg)

                    'Fecha a Transação 
                    If oCompany.InTransaction Then
                        oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                    End If


                    'Chama a classe, caso tenha dado erro no sap 
                    Dim OElimSSCCmanual As New obj_RstMovSSCC

                    'Elimina o ssc e as suas linhas
                    OElimSSCCmanual.eleminaSSCC(LabelRstGeral00SSCC.Text, False)
                    OElimSSCCmanual.eliminaLinhasSSCC(LabelRstGeral00SSCC.Text, False)
                    Exit Sub
                End If


                ' Actualização do campo na tabela do SQL para identificação do documento no sap
                Dim Actualiza_Doc As New SqlConnection(Class_RstGlobais.conecçao)

                ' Stamps every line of the new SSCC with the issue's DocEntry. This runs on its
                ' own connection, outside the DI transaction.
                Dim command_Doc As New SqlCommand("update dbo.USR_Galranex_M2004_SSCC_Lin set strM2004DocumentoSAP = @doc" & _
                                              " where  StrM2003SSCCCab = @sscc", Actualiza_Doc)
                command_Doc.Parameters.AddWithValue("@doc", ref_Sscc)
                command_Doc.Parameters.AddWithValue("@sscc", LabelRstGeral00SSCC.Text)
                Actualiza_Doc.Open()
                command_Doc.Connection = Actualiza_Doc
                command_Doc.ExecuteNonQuery()
                Actualiza_Doc.Close()

            End If

            Dim docEntrada As SAPbobsCOM.Documents
            docEntrada = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenEntry)
            ' A fresh order object is loaded for the receipt, rather than reusing the one whose
            ' current line was moved by the issue loop.
            oProduction = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oProductionOrders)

            If oProduction.GetByKey(TextBoxRstNumOrdemProducao.Tag) = False Then
                MsgBox("Ordem de produção não existe")
            End If
            docEntrada.Comments = LabelRstGeral00SSCC.Text

            docEntrada.DocDate = Date.Today
            ' The finished product goes into the warehouse set on the production order.
            docEntrada.Lines.WarehouseCode = oProduction.Warehouse

            'ENTRADA NO ARMAZÉM.............

            Dim oprodAcab As New Obj_RstSAP
            ' The goods receipt takes its own series for the same section.
            oprodAcab.ProcuraSerie(Class_RstGlobais.secçao, "PROD", SAPbobsCOM.BoObjectTypes.oInventoryGenEntry, SerieEntrada)
            docEntrada.Series = SerieEntrada

            ' The receipt has a single line with a single batch, both taking the typed quantity,
            ' so the line total and the batch total match.
            docEntrada.Lines.Quantity = TextBoxRst2Qtd.Text
            docEntrada.Lines.BaseEntry = oProduction.AbsoluteEntry
            docEntrada.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oProductionOrders


            ' The batch is upper-cased like the lot saved earlier, and its expiry comes from the
            ' validity picker that was checked at the start.
            docEntrada.Lines.BatchNumbers.BatchNumber = UCase(TextBoxRst2Lote.Text)
            docEntrada.Lines.BatchNumbers.ExpiryDate = DateTimePickerRst2Validade.Value
            docEntrada.Lines.BatchNumbers.Quantity = TextBoxRst2Qtd.Text

            ' Unlike the issue, the new key and its comment are read before the return code is
            ' tested; the tests that follow use them in the same order as for the issue.
            lRetCode = docEntrada.Add()

            Dim ref_doc_entrada As String = String.Empty

            oCompany.GetNewObjectCode(ref_doc_entrada)

            'Verifica se o numero da serie que recebeu é coincidente com o codigo de barras da etiqueta
            Dim _Record As String = ""

            Dim oTests As SAPbobsCOM.Recordset
            oTests = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)

            ' Same check as for the issue, here against the goods receipt table.
            oTests.DoQuery("select Comments, DocEntry from oign where docentry = '" & Replace(ref_doc_entrada, "'", "''") & "' ")
            _Record = oTests.Fields.Item("comments").Value

            ' A failed receipt rolls back the issue as well, because both are inside the one
            ' transaction, and then removes the SSCC rows.
            If lRetCode <> 0 Then
                Dim _ErrMsg As String
                _ErrMsg = oCompany.GetLastErrorDescription()

                MsgBox("ERRO A DAR ENTRADA DE PROD.ACABAD " & " - POR FAVOR VERIFIQUE " & " - > " & vbNewLine & _ErrMsg)

                'Fecha a Transação 
                If oCompany.InTransaction Then
                    oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                End If

                'Chama a classe, caso tenha dado erro no sap 
                Dim OElimSSCCmanual As New obj_RstMovSSCC

                'Elimina o sscc e as suas linhas
                OElimSSCCmanual.eleminaSSCC(LabelRstGeral00SSCC.Text, False)
                OElimSSCCmanual.eliminaLinhasSSCC(LabelRstGeral00SSCC.Text, False)

                Exit Sub
            Else
                If ref_doc_entrada = "" Then
                    Dim _ErrMsg As String
                    _ErrMsg = oCompany.GetLastErrorDescription()

                    MsgBox("ERRO A DAR ENTRADA DE PROD.ACABAD " & " - POR FAVOR VERIFIQUE " & " - > " & vbNewLine & _ErrMsg)

                    'Fecha a Transação 
                    If oCompany.InTransaction Then
                        oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                    End If

                    'Chama a classe, caso tenha dado erro no sap 
                    Dim OElimSSCCmanual As New obj_RstMovSSCC

                    'Elimina o sscc e as suas linhas
                    OElimSSCCmanual.eleminaSSCC(LabelRstGeral00SSCC.Text, False)
                    OElimSSCCmanual.eliminaLinhasSSCC(LabelRstGeral00SSCC.Text, False)

                    Exit Sub


                ElseIf _Record <> LabelRstGeral00SSCC.Text Then

                    Dim _ErrMsg As String

                    _ErrMsg = oCompany.GetLastErrorDescription()

                    MsgBox("ERRO A DAR ENTRADA DE PROD.ACABAD " & " - POR FAVOR VERIFIQUE " & " - > " & vbNewLine & _ErrMsg)

                    'Fecha a Transação 
                    If oCompany.InTransaction Then
                        oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                    End If

                    'Chama a classe, caso tenha dado erro no sap 
                    Dim OElimSSCCmanual As New obj_RstMovSSCC

                    'Elimina o sscc e as suas linhas
                    OElimSSCCmanual.eleminaSSCC(LabelRstGeral00SSCC.Text, False)
                    OElimSSCCmanual.eliminaLinhasSSCC(LabelRstGeral00SSCC.Text, False)

                    Exit Sub

                End If
            End If


            Dim OficialQty As Double

            Dim Actualiza_Stock As SqlConnection
            Actualiza_Stock = New SqlConnection(Class_RstGlobais.conecçao)

            ' For each grid row, subtracts the quantity used from its source pallet's current
            ' quantity. For example, a pallet at 100 with 12.5 used is left at 87.5.
            For i = 0 To DataGridView1.Rows.Count - 2
            ' DoubleToQuery turns this value into the number text inserted into the update
            ' statement.
            OficialQty = DataGridView1.Rows(i).Cells("QtdUtilizada").Value

            Dim command As New SqlCommand("update dbo.USR_Galranex_M2003_SSCC_Cab" & _
                " set fltM2003QtdActual = fltM2003QtdActual - " & Eticadata.Platinum.modGeralII.DoubleToQuery(OficialQty) & _
                " where strM2003IA_00_SSCC = @sscc", Actualiza_Stock)
            ' Concatenating "" turns an empty cell into an empty string for the parameter.
            command.Parameters.AddWithValue("@sscc", DataGridView1.Rows(i).Cells("SSCC").Value & "")

            ' One connection object is reused, opened and closed once per row.
            Actualiza_Stock.Open()
            command.Connection = Actualiza_Stock
            command.ExecuteNonQuery()
            Actualiza_Stock.Close()
            Next i

            ' Actualização do campo na tabela do SQL para identificação do documento no sap
            Dim Actualiza_Doc_Das_Ordens As New SqlConnection(Class_RstGlobais.conecçao)

            ' The new SSCC header records the goods receipt's DocEntry, as its lines record the
            ' issue's.
            Dim updateSap As New SqlCommand("update dbo.USR_Galranex_M2003_SSCC_Cab set StrM2003DocumentoSAP = @doc" & _
                                          " where  strM2003IA_00_SSCC = @sscc", Actualiza_Doc_Das_Ordens)
            updateSap.Parameters.AddWithValue("@doc", ref_doc_entrada)
            updateSap.Parameters.AddWithValue("@sscc", LabelRstGeral00SSCC.Text)
            Actualiza_Doc_Das_Ordens.Open()
            updateSap.Connection = Actualiza_Doc_Das_Ordens
            updateSap.ExecuteNonQuery()
            Actualiza_Doc_Das_Ordens.Close()

            '******Configuração do form para a impressão*****
            FormRst9Etiqueta1.LabelRstCodArtigo.Text = ""
            ' The label fields are cleared before being filled, so no value from a previous pallet
            ' stays on a label that this pallet does not fill.
            FormRst9Etiqueta1.LabelRstDataValidade.Text = ""
            FormRst9Etiqueta1.LabelRstDescritivo.Text = ""
            FormRst9Etiqueta1.AxBarCodeGTIN.DataToEncode = ""
            FormRst9Etiqueta1.LabelRstLote.Text = ""
            FormRst9Etiqueta1.LabelRstQtd.Text = ""
            FormRst9Etiqueta2.LabelRstCodBarSSCC.Text = ""

            ' Commits only after both documents are added and all SQL updates have run.
            If oCompany.InTransaction Then
                oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_Commit)
            End If

            ' The small label carries only the SSCC; the large one also shows the item, validity,
            ' lot, quantity and the GTIN barcode.
            If CheckBoxEtiquetaPequena.Checked = True Then

                FormRst9Etiqueta2.LabelRstCodBarSSCC.Text = LabelRstGeral00SSCC.Text

                FormRst9Etiqueta2.Show() 'ABRE PARA IMPRIMIR

                ' Printing happens on the timer's tick, after the label form has been shown.
                Timeretiquetapequena.Enabled = True

            Else
                FormRst9Etiqueta1.LabelRstCodArtigo.Text = LabelRstGeralCodigoArtigo.Text       '--Código de artigo
                FormRst9Etiqueta1.LabelRstDataValidade.Text = LabelRstGeral15DataMinValidade.Text        '--Data de validade
                FormRst9Etiqueta1.LabelRstDescritivo.Text = LabelRst2DescArtProd.Text
                FormRst9Etiqueta1.AxBarCodeGTIN.DataToEncode = LabelRstGeral01GTIN.Text        '--Código de barra (GTIN)
                FormRst9Etiqueta1.LabelRstLote.Text = UCase(LabelRstGeral10Lote.Text)                    '--Lote de produção
                FormRst9Etiqueta1.LabelRstQtd.Text = LabelRstGeral30Quantidade.Text   '--quantidade actuala(peso líquido)
                ' The readable text carries the (00) prefix, while the barcode encodes the bare
                ' SSCC.
                FormRst9Etiqueta1.LabelRstCodBarSSCC.Text = "(00)" & LabelRstGeral00SSCC.Text
                FormRst9Etiqueta1.AxBarCodeSSCC.DataToEncode = LabelRstGeral00SSCC.Text
                FormRst9Etiqueta1.LabelRstDataSSCC.Text = LabelRstGeralDataRegisto.Text        '--Data de produção

                FormRst9Etiqueta1.Show() 'ABRE PARA IMPRIMIR
                TimerPrint.Enabled = True

            End If
            ' Emptying the order number fires TextChanged, and actualizaformSscc rebuilds the
            ' columns and leaves because the text is no longer a number.
            TextBoxRstNumOrdemProducao.Text = ""
            DataGridView1.Rows.Clear()

        End If

    End Sub


    ''' <summary>
    ''' Shared by the order number box and the quantity box, because the used quantities in the grid
    ''' depend on both.
    ''' </summary>
    Private Sub TextBoxRstNumOrdemProducao_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRstNumOrdemProducao.TextChanged, TextBoxRst2Qtd.TextChanged
        actualizaformSscc()
    End Sub

    ' Fills the form from the production order whose number is in TextBoxRstNumOrdemProducao: its
    ' DocEntry in the Tag, the produced item, the pallet's values from what is entered, and a grid
    ' row per component line with the pallet it is taken from, the first whose stock covers the
    ' quantity used (NumOrdLote 0 when none does).
    Private Sub actualizaformSscc()
        ' Rebuilding the columns also drops all rows; the names must match the Cells lookups in
        ' the print handler.
        DataGridView1.Columns.Clear()
        For Each coluna In {"IdLin", "codigo", "SSCC", "Lote", "QtdUtilizada", "NumOrdLote"}
            DataGridView1.Columns.Add(coluna, coluna)
        Next
        Dim numero As Integer
        ' An empty or non-numeric order number leaves the grid with columns only and the labels as
        ' they were.
        If Not Integer.TryParse(TextBoxRstNumOrdemProducao.Text, numero) Then Exit Sub
        Dim ligacao As New SqlConnection(Class_RstGlobais.conecçao)
        ligacao.Open()
        ' Finds the order by its DocNum and joins the item master for the product's name and
        ' barcode.
        Dim ordem As New SqlCommand("select w.DocEntry, w.ItemCode, w.Warehouse, i.ItemName, i.CodeBars from OWOR w inner join OITM i on i.ItemCode = w.ItemCode where w.DocNum = @numero", ligacao)
        ordem.Parameters.AddWithValue("@numero", numero)
        Dim leitor As SqlDataReader = ordem.ExecuteReader
        ' If no order has that number, the grid stays empty and the earlier label values are kept.
        If Not leitor.Read Then
            leitor.Close()
            ligacao.Close()
            Exit Sub
        End If
        ' The DocEntry is kept in the Tag because the DI API lookups and the component query key
        ' on it.
        TextBoxRstNumOrdemProducao.Tag = leitor("DocEntry")
        LabelRst2CodigoArtigoProduzido.Text = leitor("ItemCode")
        LabelRstGeralCodigoArtigo.Text = leitor("ItemCode")
        LabelRst2DescArtProd.Text = leitor("ItemName") & ""
        LabelRstGeral01GTIN.Text = leitor("CodeBars") & ""
        TextBoxRst2CodArmazem.Text = leitor("Warehouse") & ""
        leitor.Close()

        ' A quantity that is not numeric counts as 0, which makes every used quantity in the grid
        ' 0 as well.
        Dim quantidade As Double = If(IsNumeric(TextBoxRst2Qtd.Text), CDbl(TextBoxRst2Qtd.Text), 0)
        LabelRstGeral10Lote.Text = UCase(TextBoxRst2Lote.Text)
        ' The production and validity dates go on the labels as six-digit year-month-day text.
        LabelRstGeral11DataProducao.Text = Format(DateTimePicker1.Value, "yyMMdd")
        LabelRstGeral15DataMinValidade.Text = Format(DateTimePickerRst2Validade.Value, "yyMMdd")
        LabelRstGeral17DataMaxValidade.Text = Format(DateTimePickerRst2Validade.Value, "yyMMdd")
        LabelRstGeral30Quantidade.Text = TextBoxRst2Qtd.Text
        LabelRstGeralQuantidadeInicial.Text = quantidade
        LabelRstGeralQuantidadeActual.Text = quantidade
        LabelRstGeralDataRegisto.Text = Format(DateTimePicker1.Value, "dd-MM-yyyy")
        LabelRstGeralLinhaProducao.Text = TextBoxRstLinha.Text
        ' Fixed values passed to NovoSSCC: location 0, article id 0, movement type 2 and not
        ' mixed.
        LabelRstGeralCodLocalArm.Text = 0
        LabelRstGeralArtigoId.Text = 0
        LabelRstGeralCodTipoMovimento.Text = 2
        LabelRstGeralSSCCMisto.Text = False

        ' Components come in LineNum order, and their IdLin in the grid comes from that LineNum.
        Dim componentes As New SqlCommand("select LineNum, ItemCode, wareHouse, BaseQty from WOR1 where DocEntry = @entrada order by LineNum", ligacao)
        componentes.Parameters.AddWithValue("@entrada", TextBoxRstNumOrdemProducao.Tag)
        Dim linhas As New DataTable
        linhas.Load(componentes.ExecuteReader)
        For Each linha As DataRow In linhas.Rows
            ' Used quantity is the component's base quantity times the pallet quantity. For
            ' example, 0.25 × 40 gives 10.
            Dim usada As Double = Math.Round(linha("BaseQty") * quantidade, 5)
            ' Takes the oldest pallet by intM2003IdCab holding this item in the line's warehouse
            ' with at least the used quantity. count(*) over () gives the number of pallets that
            ' qualify, stored as NumOrdLote; for example, 3 pallets able to supply 10 store 3.
            Dim palete As New SqlCommand("select strM2003IA_00_SSCC, strM2003IA_10_Lote, count(*) over () as Paletes from USR_Galranex_M2003_SSCC_Cab " &
                                         "where strM2003ArtigoCodigo = @artigo and strCodArmazem = @armazem and fltM2003QtdActual > 0 and fltM2003QtdActual >= @quantidade order by intM2003IdCab", ligacao)
            palete.Parameters.AddWithValue("@artigo", linha("ItemCode"))
            palete.Parameters.AddWithValue("@quantidade", usada)
            palete.Parameters.AddWithValue("@armazem", linha("wareHouse"))
            leitor = palete.ExecuteReader
            If leitor.Read Then
                DataGridView1.Rows.Add(linha("LineNum"), linha("ItemCode"), leitor("strM2003IA_00_SSCC"), leitor("strM2003IA_10_Lote"), usada, leitor("Paletes"))
            Else
                ' No pallet can supply the component, so the row has no SSCC or lot and its
                ' NumOrdLote of 0 blocks printing.
                DataGridView1.Rows.Add(linha("LineNum"), linha("ItemCode"), "", "", usada, 0)
            End If
            leitor.Close()
        Next
        ligacao.Close()
    End Sub

    ''' <summary>
    ''' The timer is disabled first so the label prints once; the form is then closed.
    ''' </summary>
    Private Sub TimerPrint_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPrint.Tick
        TimerPrint.Enabled = False
        FormRst9Etiqueta1.PrintForm1.Print()
        FormRst9Etiqueta1.Close()
    End Sub

    ''' <summary>
    ''' Same sequence for the small SSCC-only label.
    ''' </summary>
    Private Sub Timeretiquetapequena_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timeretiquetapequena.Tick
        Timeretiquetapequena.Enabled = False
        FormRst9Etiqueta2.PrintForm1.Print()
        FormRst9Etiqueta2.Close()
    End Sub

End Class

' Drives the shipping step for one sales order. A typed order number is looked up in ORDR, its
' DocEntry is kept in the number box's Tag, and three panels of buttons then list the order's
' lines, the in-stock pallets of its items and the pallets already shipped. Opening the save panel
' fills the series list; the save handler reads the order (or reserve invoice) through the DI
' objects on oCompany, builds one delivery note from the shipping views, reclassifies bonus stock
' with a goods issue and receipt pair, marks the shipped rows as integrated and resets the form.
' The SAP tables are keyed by the DocEntry in the Tag, while the shipping views and table are
' keyed by the number typed in the box, so the two must stay in step.
Imports System.Data.SqlClient

Partial Public Class FormRst1ArmExpedicao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text holds the order number the user typed, which keys the shipping views and table; Tag
    ''' holds the DocEntry found for it by CarregaEncomenda, which keys RDR1 and the DI GetByKey
    ''' calls.
    ''' </summary>
    Friend WithEvents TextBoxRstNumEncomenda As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanelRstLinEnc As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanelRstSCCStock As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelRstNumExpedicao As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanelSSCC As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelRstSSCCCab As System.Windows.Forms.Label
    Friend WithEvents LabelRstSSCCActivo As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanelRstSSCCExpedidos As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxMatricula As System.Windows.Forms.TextBox
    Friend WithEvents PanelGoogleMaps As System.Windows.Forms.Panel
    Friend WithEvents PanelEliminaLinSSCC As System.Windows.Forms.Panel
    Friend WithEvents LabelRstEliminaDescricao As System.Windows.Forms.Label
    Friend WithEvents LabelRstEliminaQTD As System.Windows.Forms.Label
    Friend WithEvents LabelRstEliminaCodigoart As System.Windows.Forms.Label
    Friend WithEvents LabelRstEliminaSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstEliminaqtdunidades As System.Windows.Forms.Label
    Friend WithEvents LabelRstEliminaqtdcx As System.Windows.Forms.Label
    Friend WithEvents LabelRstEliminaIdLinha As System.Windows.Forms.Label
    ''' <summary>
    ''' Quantity of the pallet item, read with CDbl only when CheckBoxRstPaletes is checked, so a
    ''' non-numeric value throws and the save rolls back.
    ''' </summary>
    Friend WithEvents TextBoxRstQtdPalete As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its text is the item code used for the pallet line added to the delivery.
    ''' </summary>
    Friend WithEvents LabelRstPalete As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRstPaletes As System.Windows.Forms.CheckBox
    Friend WithEvents Bonus As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' When checked, the save reads the base document as an invoice instead of an order and links
    ''' the delivery lines to that invoice.
    ''' </summary>
    Friend WithEvents CheckBoxFacturaReserva As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Filled by CarregaListaSeries with entries shaped "NN name".
    ''' </summary>
    Friend WithEvents ComboBoxRst2Serie As ComboBox

    ''' <summary>
    ''' Checks that the base document is open, then builds the delivery note line by line from the
    ''' shipping views, posts bonus reclassifications, adds the optional pallet line, adds the
    ''' delivery, marks the SQL rows and commits. Each failure before the commit shows a message and
    ''' ends the save.
    ''' </summary>
    Private Sub GravaParaSap(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim serie As Integer
        Dim linhaBonus As Boolean
        Dim QuantidadeExpedida As Double
        Dim serieBonus As Integer
        Dim seriefac As Integer
        Dim erro As Integer
        Dim mensagemsap As String


        Dim fatura As Boolean
        ' fatura chooses which DI object reads the base document below.
        If CheckBoxFacturaReserva.CheckState = CheckState.Checked Then
            fatura = True
        Else
            fatura = False
        End If

        Dim documento As SAPbobsCOM.Documents
        If fatura Then
            documento = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInvoices)
        Else
            documento = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oOrders)
        End If

        ' With no order loaded the Tag is Nothing and CInt gives 0, so the lookup is made with key
        ' 0. An invalid or closed document leaves before any transaction is started.
        If Not documento.GetByKey(CInt(TextBoxRstNumEncomenda.Tag)) Then
            MsgBox("Encomenda Inválida ou já Fechada")
            Exit Sub

        Else
            If documento.DocumentStatus = SAPbobsCOM.BoStatus.bost_Open Then
            Else
                MsgBox("Encomenda já integrada no sistema SAP")
                Exit Sub
            End If
        End If


        ' Every DI Add from here on runs in this one transaction. Each failure path rolls it
        ' back before leaving, an error thrown on the way too, and it is committed only near the
        ' end, after the SQL update.
        oCompany.StartTransaction()
        Try
        Dim docf As SAPbobsCOM.Documents
        ' The delivery note being built; nothing reaches SAP for it until its own Add near the
        ' end.
        docf = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oDeliveryNotes)
        Dim SerieGuia As New Obj_RstSAP
        ' The combo text is passed without its first three characters, so "01 ABC" gives
        ' "ABC". Text shorter than three characters makes Right throw, which rolls back.
        SerieGuia.ProcuraSerie(Class_RstGlobais.secçao, Strings.Right(ComboBoxRst2Serie.Text, Len(ComboBoxRst2Serie.Text) - 3), SAPbobsCOM.BoObjectTypes.oDeliveryNotes, serie)
        docf.Series = serie
        ' Customer and ship-to address are taken from the base document so the delivery matches
        ' it.
        docf.CardCode = documento.CardCode
        docf.ShipToCode = documento.ShipToCode
        ' The vehicle plate typed in TextBoxMatricula goes into a user field of the delivery.
        docf.UserFields.Fields.Item("U_XX_MTR").Value = TextBoxMatricula.Text

        Dim ContadorRepeticao As Integer 'este contador é usado para figurar quantas vezes uma encomenda é itirada do sistema devido ao varios lotes de cada encomenda 
        'como é apenas adicionada uma linha por encomenda só pode ser inserida uma linha por codigo de encomenda

        ContadorRepeticao = 0

        Dim conn1Lst As New SqlConnection(Class_RstGlobais.conecçao)
        conn1Lst.Open()
        ' One row per shipped order line from the integration view, filtered by the typed number
        ' rather than the DocEntry. This reader stays open while the nested batch queries run.
        Dim _Comand1Lts As New SqlCommand("select bonus, Qtd_Expedida,intM2011IdEncLin,intM2011NumEncomenda from USR_LorraVia_View_ExpedicaoIntegrar_Lin where intM2011NumEncomenda = " & CInt(TextBoxRstNumEncomenda.Text) & " ", conn1Lst)
        Dim _MyReader1Lst As SqlDataReader = _Comand1Lts.ExecuteReader
        FormRst0Principal.ToolStripProgressBar1.Value = 30

        linhaBonus = False
        Do
            Do While _MyReader1Lst.Read
                Dim ContadorSap As Integer
                ' Moves the cursor of documento.Lines to the line whose LineNum equals the view's
                ' line id, so LineStatus, ItemCode and LineNum below all refer to that line.
                For ContadorSap = 0 To documento.Lines.Count - 1
                    documento.Lines.SetCurrentLine(ContadorSap)
                    If documento.Lines.LineNum = _MyReader1Lst.Item("intM2011IdEncLin") Then
                        Exit For
                    End If
                Next

                ' Only open base lines are shipped; a row for a closed line adds nothing to the
                ' delivery.
                If documento.Lines.LineStatus = SAPbobsCOM.BoStatus.bost_Open Then
                    ' The view's bonus flag decides whether each batch of this line is
                    ' reclassified before shipping.
                    linhaBonus = _MyReader1Lst.Item("bonus")

                    ' A new DI Documents object already holds one empty line, so the first shipped
                    ' row fills it and every later row adds one: three open rows give one fill and
                    ' two Add calls.
                    If ContadorRepeticao <> 0 Then
                        docf.Lines.Add()
                    End If
                    ' BaseEntry, BaseType and BaseLine tie the delivery line to the source line.
                    docf.Lines.BaseEntry = documento.DocEntry
                    If CheckBoxFacturaReserva.CheckState = CheckState.Checked Then
                        docf.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oInvoices
                    Else
                        docf.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oOrders
                    End If
                    docf.Lines.BaseLine = documento.Lines.LineNum

                    'actualizar lote e quantidade da QuantidadeExpedida para a linha acabada de adicionar
                    Dim ContadorLotes As Integer = 0

                    ' A second connection is needed because conn1Lst still has an open reader.
                    Dim conn2LotesPendentes As New SqlConnection(Class_RstGlobais.conecçao)
                    conn2LotesPendentes.Open()

                    ' The batches shipped for this one line, matched by the typed order number and
                    ' the base LineNum.
                    Dim myCommand As New SqlCommand("select strM2011LoteInterno,Qtd_Expedida,intM2011IdEncLin,intM2011NumEncomenda from USR_LorraVia_View_ExpedicaoIntegrar_Lin_lotes where intM2011NumEncomenda = " & CInt(TextBoxRstNumEncomenda.Text) & " and intM2011IdEncLin = " & documento.Lines.LineNum & "", conn2LotesPendentes)
                    Dim myReader As SqlDataReader = myCommand.ExecuteReader
                    FormRst0Principal.ToolStripProgressBar1.Value = 30

                    Do
                        Do While myReader.Read
                            ' If the column is DBNull the assignment throws, the error is
                            ' swallowed and LoteInterno stays empty.
                            Dim LoteInterno As String = String.Empty
                            Try
                                LoteInterno = myReader.Item("strM2011LoteInterno")
                            Catch ex As Exception

                            End Try

                            Try
                                QuantidadeExpedida = myReader.Item("Qtd_Expedida")
                            Catch ex As Exception

                            End Try

                            If linhaBonus Then

                                ' The bonus stock sits under the sold code with its last character
                                ' replaced by "0", e.g. ABC1 gives ABC0. An empty ItemCode makes
                                ' Left throw, which the outer Catch rolls back.
                                Dim reclass1 As String = Strings.Left(documento.Lines.ItemCode, Len(documento.Lines.ItemCode) - 1) & "0"

                                Dim documento1 As SAPbobsCOM.Documents
                                ' A bonus batch is first taken out of the "0" item as a goods
                                ' issue. It is then received into the sold item below, so the
                                ' delivery can draw it from there.
                                documento1 = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenExit)

                                Dim SerieReclass As New Obj_RstSAP
                                SerieReclass.ProcuraSerie(Class_RstGlobais.secçao, "BONUS", SAPbobsCOM.BoObjectTypes.oInventoryGenExit, serieBonus)
                                documento1.Series = serieBonus
                                documento1.DocDate = Today
                                ' Each goods issue carries a single line: this batch's quantity of
                                ' the bonus item.
                                documento1.Lines.Quantity = QuantidadeExpedida

                                documento1.Lines.ItemCode = reclass1
                                Dim item As SAPbobsCOM.Items = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oItems)
                                ' Each early exit in this block closes both SQL connections
                                ' itself, since Exit Sub skips the Close calls further down.
                                If Not item.GetByKey(reclass1) Then
                                    MsgBox("Artigo de Bonus que Pretende adicionar não existe")
                                    If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                                    conn2LotesPendentes.Close()
                                    conn1Lst.Close()
                                    Exit Sub
                                End If
                                ' Batch data is set only for batch-managed items. The lot is
                                ' upper-cased the same way on the issue, the receipt and the
                                ' delivery, so all three name one batch.
                                If item.ManageBatchNumbers = SAPbobsCOM.BoYesNoEnum.tYES Then
                                    documento1.Lines.BatchNumbers.BatchNumber = UCase(LoteInterno)
                                    documento1.Lines.BatchNumbers.Quantity = QuantidadeExpedida
                                End If

                                ' Add returns 0 on success; otherwise GetLastError fills the code
                                ' and text shown to the user.
                                If documento1.Add() <> 0 Then
                                    oCompany.GetLastError(erro, mensagemsap)
                                    MsgBox("erro - " & CStr(erro) & " - " & mensagemsap)
                                    If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                                    conn2LotesPendentes.Close()
                                    conn1Lst.Close()
                                    Exit Sub
                                Else
                                End If

                                Dim docReclass As SAPbobsCOM.Documents
                                Dim reclass As String
                                reclass = documento.Lines.ItemCode

                                ' This is the goods receipt that puts the same quantity and
                                ' batch into the sold item.
                                docReclass = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenEntry)
                                Dim SerieReclass1 As New Obj_RstSAP

                                SerieReclass1.ProcuraSerie(Class_RstGlobais.secçao, "BONUS", SAPbobsCOM.BoObjectTypes.oInventoryGenEntry, seriefac)
                                docReclass.Series = seriefac
                                docReclass.DocDate = Today
                                docReclass.Lines.Quantity = QuantidadeExpedida

                                docReclass.Lines.ItemCode = reclass
                                Dim itemReclass As SAPbobsCOM.Items = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oItems)
                                If Not itemReclass.GetByKey(reclass) Then
                                    MsgBox("Artigo de Bonus que pretende adicionar, não existe!")
                                    If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                                    conn2LotesPendentes.Close()
                                    conn1Lst.Close()
                                    Exit Sub
                                End If
                                ' The receipt is valued at the sold item's AvgStdPrice.
                                docReclass.Lines.Price = itemReclass.AvgStdPrice

                                If itemReclass.ManageBatchNumbers = SAPbobsCOM.BoYesNoEnum.tYES Then
                                    docReclass.Lines.BatchNumbers.BatchNumber = UCase(LoteInterno)
                                    docReclass.Lines.BatchNumbers.Quantity = QuantidadeExpedida
                                    'actualizar a data de caducidade
                                    Dim record1 As SAPbobsCOM.Recordset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
                                    ' Reads the expiry date of the same batch under the "0" item,
                                    ' so the batch received into the sold item keeps that date.
                                    ' Quotes are doubled to keep the literals intact.
                                    record1.DoQuery("select expdate from oibt where itemcode ='" & Replace(reclass1, "'", "''") & "' and batchnum='" & Replace(LoteInterno, "'", "''") & "'")

                                    docReclass.Lines.BatchNumbers.ExpiryDate = record1.Fields.Item("expdate").Value

                                End If

                                If docReclass.Add() <> 0 Then
                                    oCompany.GetLastError(erro, mensagemsap)
                                    MsgBox("erro - " & CStr(erro) & " - " & mensagemsap)
                                    If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                                    conn2LotesPendentes.Close()
                                    conn1Lst.Close()

                                    Exit Sub
                                Else
                                End If

                                'fim nova reclassificaçao

                            End If
                            ' The first batch fills the line's default batch slot; ContadorLotes
                            ' is at least 1 after it, so every later batch adds a slot.
                            If ContadorLotes <> 0 Then docf.Lines.BatchNumbers.Add()
                            docf.Lines.BatchNumbers.BatchNumber = UCase(LoteInterno)

                            docf.Lines.BatchNumbers.Quantity = QuantidadeExpedida
                            ' The line quantity is the running sum of its batch quantities, e.g.
                            ' batches of 4 and 6 add 10 to it.
                            docf.Lines.Quantity = docf.Lines.Quantity + QuantidadeExpedida
                            docf.Lines.SalesPersonCode = documento.SalesPersonCode

                            ContadorLotes = ContadorRepeticao + 1
                        Loop
                    Loop While myReader.NextResult

                    myReader.Close()
                    conn2LotesPendentes.Close()
                    ' The counter rises only for rows whose base line is open, as only those add
                    ' a line.
                    ContadorRepeticao += 1
                End If
            Loop
        Loop While _MyReader1Lst.NextResult


        ' The optional pallet line is added after all order lines and is not linked to a base
        ' line.
        If CheckBoxRstPaletes.Checked Then

            docf.Lines.Add()
            docf.Lines.ItemCode = LabelRstPalete.Text
            Dim NumArmazemPalete As String
            NumArmazemPalete = String.Empty
            Dim recordPalete As SAPbobsCOM.Recordset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
            ' The pallet item's default warehouse from OITM becomes the line's warehouse.
            recordPalete.DoQuery("select itemcode, DfltWH from oitm where itemcode = '" & Replace(LabelRstPalete.Text, "'", "''") & "'")
            NumArmazemPalete = recordPalete.Fields.Item("DfltWH").Value
            docf.Lines.WarehouseCode = NumArmazemPalete

            docf.Lines.Quantity = CDbl(TextBoxRstQtdPalete.Text)
            FormRst0Principal.ToolStripProgressBar1.Value = 100
        End If


        _MyReader1Lst.Close()
        conn1Lst.Close()

        'fim inserir lotes

        Dim tmpcode As String
        tmpcode = String.Empty
        ' A failure here also rolls back the bonus issues and receipts already added in this
        ' transaction.
        If docf.Add <> 0 Then

            oCompany.GetLastError(erro, mensagemsap)
            MsgBox("erro - " & CStr(erro) & " - " & mensagemsap)
            If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)

            Exit Sub
        Else

        End If
        ' GetNewObjectCode gives the key of the delivery just added, its DocEntry; an empty code
        ' rolls everything back.
        oCompany.GetNewObjectCode(tmpcode)
        If tmpcode = "" Then
            oCompany.GetLastError(erro, mensagemsap)
            MsgBox("erro - " & CStr(erro) & " - " & mensagemsap)
            If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)

            Exit Sub
        End If

        ' This update runs on its own SQL connection, outside the DI transaction; an error here
        ' only shows a message, and the save still goes on to commit.
        Try
            Dim conn1 As New SqlConnection(Class_RstGlobais.conecçao)
            Dim comando As New SqlCommand
            conn1.Open()

            ' Marks every shipping row of the typed order number as integrated and stores the
            ' delivery's DocEntry; CLng throws on a non-numeric code.
            comando.CommandText = "update dbo.USR_Galranex_M2011_MovimentosExpedicao_lin set bitM2011Integrado = 1, strM2011DocSAP =" & CLng(tmpcode) & " where intM2011NumEncomenda = " & CInt(TextBoxRstNumEncomenda.Text) & ""
            comando.Connection = conn1
            comando.ExecuteNonQuery()
            ' The executed SQL text is written to the log.
            Class_RstGlobais.InsereNoLog(True, comando.CommandText, False)
            conn1.Close()
            CheckBoxRstPaletes.Checked = False

        Catch r As Exception
            MsgBox("Erro: " & r.Message & vbLf & "Fonte:" & r.Source & vbLf & "Detalhe:" & r.StackTrace)

        End Try
        ' Resets every label, panel and input so the form is ready for the next order.
        limpaValoresDocumento()
        LimpaValoresEncomenda()
        LimpaValoresGeralSSCCMistoCab()
        LimpaValoresGeralSSCCMistoLin()
        LimpaValoresMovCab()

        LabelRstSSCCCab.Text = 0
        LabelRstSSCCActivo.Text = 0
        TextBoxRstQtdPalete.Text = 0
        LabelRstPalete.Text = ""
        FlowLayoutPanelRstLinEnc.Controls.Clear()
        FlowLayoutPanelRstSCCStock.Controls.Clear()
        FlowLayoutPanelRstSSCCExpedidos.Controls.Clear()
        FlowLayoutPanelSSCC.Controls.Clear()
        LabelRstNumExpedicao.Text = 0
        LabelRstNumExpedicao.Tag = 0
        FormRst0Principal.ToolStripProgressBar1.Value = 0
        Panel5.Visible = False
        CheckBoxRstPaletes.Checked = False


        Dim recordbin As SAPbobsCOM.Recordset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        ' The DocEntry is turned into the DocNum from ODLN, so the message shows the number users
        ' see.
        recordbin.DoQuery("select docnum, docentry from odln where docentry = '" & Replace(tmpcode, "'", "''") & "'")
        tmpcode = recordbin.Fields.Item("docnum").Value
        ' The commit happens only here, after the SQL update and the reset of the form.
        If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_Commit)

        documento = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oOrders)
        If documento.GetByKey(CInt(TextBoxRstNumEncomenda.Tag)) Then
        End If

        MsgBox("Documento inserido com sucesso!" & vbCrLf & " Guia Entrega: " & tmpcode)
        ' Reloads the series list for the next save.
        CarregaListaSeries()
        Catch ex As Exception
            ' Any exception raised inside the Try ends here and rolls back the DI transaction if
            ' it is still open.
            If oCompany.InTransaction Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
            MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
        End Try

    End Sub
    ''' <summary>
    ''' Closes the save panel without saving.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' When Class_RstGlobais.Teclado is set, a modal on-screen keyboard edits the plate; its
    ''' keybString carries the text in and out.
    ''' </summary>
    Private Sub TextBoxMatricula_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxMatricula.MouseClick
        If Class_RstGlobais.Teclado Then
            Dim teclado1 As New FormRst2Keyboard
            teclado1.keybString = TextBoxMatricula.Text
            teclado1.ShowDialog()
            TextBoxMatricula.Text = teclado1.keybString
        End If

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs)
    End Sub


    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        PanelGoogleMaps.Visible = False
    End Sub

    Private Sub LabelRstQtdEmFalta_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closes the delete panel and rebuilds the line, stock and shipped panels from the database.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        PanelEliminaLinSSCC.Visible = False
        FlowLayoutPanelSSCC.Controls.Clear()
        FlowLayoutPanelRstSCCStock.Controls.Clear()
        actualizaBotoesLinhaSSCC()
        actualizaSSCCbotons()
        actualizaSSCCExpedidos()
    End Sub

    ''' <summary>
    ''' Resets the delete panel; numeric labels get "0" and text labels an empty string.
    ''' </summary>
    Private Sub LimpaValoresEliminaSSCC()
        LabelRstEliminaCodigoart.Text = ""
        LabelRstEliminaDescricao.Text = ""
        LabelRstEliminaIdLinha.Text = 0
        LabelRstEliminaQTD.Text = 0
        LabelRstEliminaqtdcx.Text = 0
        LabelRstEliminaqtdunidades.Text = 0
        LabelRstEliminaSSCC.Text = ""
    End Sub


    ' Clears the customer's labels.
    Private Sub limpaValoresDocumento()
        LabelRstCodigoPostal.Text = ""
        LabelRstEstado.Text = ""
        LabelRstMoradaLin2.Text = ""
        LabelRstMoradaLin1.Text = ""
        LabelRstNumCliente.Text = 0
        LabelRstNomeCliente.Text = ""
    End Sub

    ' Clears the order line's labels.
    Private Sub LimpaValoresEncomenda()
        LabelRstQtdEmFalta.Text = 0
        LabelRstQtd.Text = 0
        LabelRstQtdBonus.Text = 0
        LabelRstQtdEnc.Text = 0
        LabelRstStockSSCCAberto.Text = 0
        LabelRstStockArm.Text = 0
        LabelRstDescricao.Text = ""
        LabelRstCodArtigo.Text = ""
    End Sub

    ' Clears the mixed pallet's header labels.
    Private Sub LimpaValoresGeralSSCCMistoCab()
        LabelRstGeralIdLinhaEnc.Text = ""
        LabelRstGeralQuantidade.Text = ""
        LabelRstGeralLote.Text = ""
        LabelRstGeralCodArtigo.Text = ""
        LabelRstGeralArtigoId.Text = ""
        LabelRstGeralNumItemMovimento.Text = ""
        LabelRstGeralNumItem.Text = ""
        LabelRstGeralEstadoSSCC.Text = ""
        LabelRstGeralTipoSSCC.Text = ""
        LabelRstGeralCodTipoMovimento.Text = ""
        LabelRstGeralIdCabSSCC.Text = ""
        LabelRstGeralIdLinhaSSCC.Text = ""
        LabelRstGeralUser.Text = ""
        LabelRstGeralDataRegisto.Text = ""
        LabelRstGeralPeso.Text = ""
        LabelRstGeralModulo.Text = ""
        LabelRstGeral422PaisOrigem.Text = ""
        LabelRstGeral403CodRota.Text = ""
        LabelRstGeral402NumEncomenda.Text = ""
        LabelRstGeral400NumRequesicao.Text = ""
        LabelRstGeral00SSCC.Text = ""
    End Sub

    ' Clears the mixed pallet's line labels.
    Private Sub LimpaValoresGeralSSCCMistoLin()
        LabelRstGeralIdLinhaBonus.Text = 0
        LabelRstGeralArmazem.Text = 0
        LabelRstGeralQuantAnulada.Text = 0
        LabelRstGeralQtdSat.Text = 0
        LabelRstGeralQtdPend.Text = 0
        LabelRstGeralIdLinha.Text = 0
        LabelRstGeralIdArtigo.Text = 0
        LabelRstGeralCodIva.Text = 0
        LabelRstGeralDesc3.Text = 0
        LabelRstGeralTipoLinha.Text = 0
        LabelRstGeralPrecoUn.Text = 0
        LabelRstGeralDesc2.Text = 0
        LabelRstGeralTaxaIva.Text = 0
        LabelRstGeralDesc1.Text = 0
    End Sub

    ' Clears the movement header's labels.
    Private Sub LimpaValoresMovCab()
        LabelRstGeralenc.Text = ""
        LabelRstGeralDirecao.Text = 0
        LabelRstGeralEncCliCabIdEnc.Text = 0
        LabelRstIdDepartamento.Text = 0
        LabelRstIdTipoDocumento.Text = 0
        LabelRstIdCab.Text = 0
    End Sub

    ' The section's delivery-note series, as "NN name" (GravaParaSap drops the first three characters).
    Private Sub CarregaListaSeries()
        ComboBoxRst2Serie.Items.Clear()
        Dim ligacao As New SqlConnection(Class_RstGlobais.conecçao)
        ligacao.Open()
        ' Only series of the delivery object type 15 whose name starts with the section code and a
        ' dash. Mid drops that prefix: for section AB, Series 7 and name AB-GUIA the entry is "07
        ' GUIA".
        Dim comando As New SqlCommand("select Series, SeriesName from NNM1 where ObjectCode = 15 and SeriesName like @seccao order by Series", ligacao)
        comando.Parameters.AddWithValue("@seccao", Class_RstGlobais.secçao & "-%")
        Dim leitor As SqlDataReader = comando.ExecuteReader
        While leitor.Read
            ComboBoxRst2Serie.Items.Add(Format(leitor("Series"), "00") & " " & Mid(leitor("SeriesName"), Len(Class_RstGlobais.secçao) + 2))
        End While
        leitor.Close()
        ligacao.Close()
    End Sub

    ''' <summary>
    ''' A fixed 240 by 50 button whose Tag carries the row's key.
    ''' </summary>
    Private Function Botao(ByVal texto As String, ByVal etiqueta As Object) As Button
        Dim b As New Button
        b.Text = texto
        b.Tag = etiqueta
        b.Width = 240
        b.Height = 50
        Return b
    End Function

    ' Each row of a query on the company database as a button in a panel.
    Private Sub Botoes(ByVal painel As FlowLayoutPanel, ByVal sql As String, ByVal valor As Object, ByVal texto As Func(Of SqlDataReader, String), ByVal etiqueta As String)
        ' Each call empties the panel before filling it, so the buttons are replaced, not added.
        ' The SQL must use the single @valor parameter; texto builds the caption from the reader
        ' row and etiqueta names the column copied into the Tag.
        painel.Controls.Clear()
        Dim ligacao As New SqlConnection(Class_RstGlobais.conecçao)
        ligacao.Open()
        Dim comando As New SqlCommand(sql, ligacao)
        comando.Parameters.AddWithValue("@valor", valor)
        Dim leitor As SqlDataReader = comando.ExecuteReader
        While leitor.Read
            painel.Controls.Add(Botao(texto(leitor), leitor(etiqueta)))
        End While
        leitor.Close()
        ligacao.Close()
    End Sub

    ' The order's lines.
    Private Sub actualizaBotoesLinhaSSCC()
        ' Keyed by DocEntry; each caption shows item code, description and open against ordered
        ' quantity, e.g. "4 de 10".
        Botoes(FlowLayoutPanelRstLinEnc, "select LineNum, ItemCode, Dscription, OpenQty, Quantity from RDR1 where DocEntry = @valor order by LineNum", TextBoxRstNumEncomenda.Tag,
               Function(r) r("ItemCode") & Chr(13) & Chr(10) & r("Dscription") & Chr(13) & Chr(10) & r("OpenQty") & " de " & r("Quantity"), "LineNum")
    End Sub

    ' The pallets in stock of the order's items.
    Private Sub actualizaSSCCbotons()
        ' Only pallets with quantity left whose item appears on the order, in order of header id.
        Botoes(FlowLayoutPanelRstSCCStock, "select strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003IA_10_Lote, fltM2003QtdActual from USR_Galranex_M2003_SSCC_Cab " &
               "where fltM2003QtdActual > 0 and strM2003ArtigoCodigo in (select ItemCode from RDR1 where DocEntry = @valor) order by intM2003IdCab", TextBoxRstNumEncomenda.Tag,
               Function(r) r("strM2003IA_00_SSCC") & Chr(13) & Chr(10) & r("strM2003ArtigoCodigo") & " " & r("strM2003IA_10_Lote") & " - " & r("fltM2003QtdActual"), "strM2003IA_00_SSCC")
    End Sub

    ' The pallets already on this order's shipment.
    Private Sub actualizaSSCCExpedidos()
        ' Keyed by the typed order number; Val gives 0 for text that is not a number.
        Botoes(FlowLayoutPanelRstSSCCExpedidos, "select strM2011SSCC, strM2011CodArtigo, fltM2011QtdExpedida from USR_Galranex_M2011_MovimentosExpedicao_lin where intM2011NumEncomenda = @valor order by intM2011IdLin",
               Val(TextBoxRstNumEncomenda.Text), Function(r) r("strM2011SSCC") & Chr(13) & Chr(10) & r("strM2011CodArtigo") & " - " & r("fltM2011QtdExpedida"), "strM2011SSCC")
    End Sub

    ' The order number finds the order: its DocEntry goes in the Tag and the panels are filled.
    Private Sub CarregaEncomenda()
        ' The Tag is cleared first, so a failed lookup leaves no earlier DocEntry for the save to
        ' use.
        limpaValoresDocumento()
        LimpaValoresEncomenda()
        TextBoxRstNumEncomenda.Tag = Nothing
        Dim numero As Integer
        ' Text that is not an integer skips the query, but the panels are still rebuilt.
        If Integer.TryParse(TextBoxRstNumEncomenda.Text, numero) Then
            Dim ligacao As New SqlConnection(Class_RstGlobais.conecçao)
            ligacao.Open()
            Dim comando As New SqlCommand("select DocEntry, CardCode, CardName, Address, Comments from ORDR where DocNum = @numero", ligacao)
            comando.Parameters.AddWithValue("@numero", numero)
            Dim leitor As SqlDataReader = comando.ExecuteReader
            If leitor.Read Then
                ' Appending "" turns DBNull columns into empty text.
                TextBoxRstNumEncomenda.Tag = leitor("DocEntry")
                LabelRstNumCliente.Text = leitor("CardCode") & ""
                LabelRstNomeCliente.Text = leitor("CardName") & ""
                LabelRstMoradaLin1.Text = leitor("Address") & ""
                LabelRstObs.Text = leitor("Comments") & ""
            End If
            leitor.Close()
            ligacao.Close()
        End If
        actualizaBotoesLinhaSSCC()
        actualizaSSCCbotons()
        actualizaSSCCExpedidos()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        CarregaEncomenda()
    End Sub

    ''' <summary>
    ''' Enter in the number box loads the order the same way as Button10.
    ''' </summary>
    Private Sub TextBoxRstNumEncomenda_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRstNumEncomenda.KeyDown
        If e.KeyCode = Keys.Enter Then CarregaEncomenda()
    End Sub

    ' Opens the integration panel with the series.
    Private Sub ButtonRstGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstGravar.Click
        CarregaListaSeries()
        Panel5.Visible = True
    End Sub

End Class

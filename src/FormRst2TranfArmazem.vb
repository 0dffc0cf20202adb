' Moves pallets between warehouses. A scanned SSCC is looked up in the pallet table through
' SqlClient, and the item's other warehouses, read through the SAP DI API (SAPbobsCOM), become
' buttons. A click on one queues the pallet as a grid row, with its destination and average price.
' Button2 turns the whole queue into one SAP stock transfer inside a company transaction. Only
' after that document is added does it rewrite each pallet's warehouse in the SQL table and
' commit. The labels are the shared state: CarregaSSCC fills them, carregaArmazens and
' insereNaGrelha read them, and Limpavalores empties them between pallets.
Imports System.Data.SqlClient
Imports System.Data.Sql


Imports System.Windows.Forms
Public Class FormRst2TranfArmazem

    ''' <summary>
    ''' Only Enter submits the scanned code; other keys just edit the box.
    ''' </summary>
    Private Sub TextBoxSSCC_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxSSCC.KeyDown
        If e.KeyCode = Keys.Enter Then
            CarregaSSCC(TextBoxSSCC.Text)
        End If
    End Sub
    ''' <summary>
    ''' Fills the pallet labels from the SSCC table by a parameterized lookup, then rebuilds the
    ''' warehouse buttons from the item code just loaded.
    ''' </summary>
    Private Sub CarregaSSCC(ByVal SSCC As String)
        Dim conexao As New SqlConnection(Class_RstGlobais.conecçao)
        Try
            Dim consulta As SqlCommand
            ' The previous pallet's values go first, so a code that matches no pallet shows none.
            Limpavalores()

            conexao.Open()
            consulta = New SqlCommand("select strM2003IA_00_SSCC,strM2003ArtigoDescricao, strM2003ArtigoCodigo, fltM2003QtdActual,strM2003IA_10_Lote,strCodArmazem " & _
                                      " from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = @SSCC", conexao)
            consulta.Parameters.AddWithValue("@SSCC", SSCC)
            Dim leitor As SqlDataReader
            leitor = consulta.ExecuteReader

            ' Each field below is read in its own Try. A missing or null column leaves only that
            ' label empty. When no row matches, every read fails and the labels stay empty.
            leitor.Read()

            Try
                LabelRstLote.Text = leitor("strM2003IA_10_Lote")
            Catch ex As Exception

            End Try

            Try
                LabelDescArtigo.Text = leitor("strM2003ArtigoDescricao")
            Catch ex As Exception

            End Try

            Try
                ' The numeric quantity is kept as label text. insereNaGrelha copies that text into
                ' the grid, and Button2 hands it back to SAP as both the line and the batch
                ' quantity.
                LabelRstQuantidade.Text = leitor("fltM2003QtdActual")
            Catch ex As Exception

            End Try

            Try
                LabelRstArmazemOrigem.Text = leitor("strCodArmazem")
            Catch ex As Exception

            End Try

            Try
                LabelRstCodArtigo.Text = leitor("strM2003ArtigoCodigo")
            Catch ex As Exception

            End Try
            conexao.Close()
            leitor.Close()
            ' Runs after the labels are filled, because carregaArmazens reads the item code and
            ' origin warehouse from them.
            carregaArmazens()
        Catch ex As Exception
            MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
            conexao.Close()

        End Try
    End Sub
    ''' <summary>
    ''' The cell order must match the columns built in LimpaGrelha. custo starts at 0 and keeps that
    ''' value if no average price can be read.
    ''' </summary>
    Private Sub insereNaGrelha()
        Dim custo As Double
        CarregaArtigoSap(LabelRstCodArtigo.Text, custo)
        Me.DataGridViewSSCCTransferir.Rows.Add(TextBoxSSCC.Text, LabelRstArmazemOrigem.Text, LabelRstArmazemDestino.Text, LabelRstCodArtigo.Text, LabelDescArtigo.Text, LabelRstLote.Text, LabelRstQuantidade.Text, custo)
    End Sub

    ''' <summary>
    ''' Each setup step has its own Try, so a failure in the grid setup does not stop the warehouse
    ''' buttons from loading.
    ''' </summary>
    Private Sub FormRst2TranfArmazem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Try
            LimpaGrelha()
        Catch ex As Exception

        End Try
        Try
            carregaArmazens()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Column names here are the keys Button2 reads with Cells(...), so renaming one breaks the
    ''' transfer. Clearing the columns also empties the queued rows, which is how Button2 and
    ''' Button3 reset the queue.
    ''' </summary>
    Private Sub LimpaGrelha()
        Me.DataGridViewSSCCTransferir.Columns.Clear()
        Me.DataGridViewSSCCTransferir.Columns.Add("SSCC", "sscc")
        Me.DataGridViewSSCCTransferir.Columns.Add("ArmOrigem", "Arm Origem")
        Me.DataGridViewSSCCTransferir.Columns.Add("ArmDestino", "Arm Destino")
        Me.DataGridViewSSCCTransferir.Columns.Add("CodArtigo", "Codigo Artigo")
        Me.DataGridViewSSCCTransferir.Columns.Add("Desc", "Descrição Artigo")
        Me.DataGridViewSSCCTransferir.Columns.Add("Lote", "Lote")
        Me.DataGridViewSSCCTransferir.Columns.Add("Qtd", "Qtd")
        Me.DataGridViewSSCCTransferir.Columns.Add("Custo", "PCM")
        Me.DataGridViewSSCCTransferir.Columns("Lote").Width = 130
        Me.DataGridViewSSCCTransferir.Columns("SSCC").Width = 130
        Me.DataGridViewSSCCTransferir.Columns("ArmOrigem").Width = 70
        Me.DataGridViewSSCCTransferir.Columns("ArmDestino").Width = 70
        Me.DataGridViewSSCCTransferir.Columns("CodArtigo").Width = 70

        Me.DataGridViewSSCCTransferir.Columns("Desc").Width = 200


        Me.DataGridViewSSCCTransferir.Columns("Qtd").Width = 70
        ' The PCM column is only 10 pixels wide, yet its value is still sent as each line's price.
        Me.DataGridViewSSCCTransferir.Columns("Custo").Width = 10

        TextBoxSSCC.Text = ""
    End Sub

    ''' <summary>
    ''' Reads avgprice from OITM for the item code label, with apostrophes doubled inside the quoted
    ''' value, and passes it back through custo.
    ''' </summary>
    Private Sub CarregaArtigoSap(ByVal codArtigo As String, ByRef custo As Double)
        Dim rset As SAPbobsCOM.Recordset
        rset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        rset.DoQuery("select itemcode,  avgprice from oitm where itemcode = '" + Replace(LabelRstCodArtigo.Text, "'", "''") + "'")
        If (rset.RecordCount = 1) Then
        Else
        End If
        Try
            ' If this read throws, custo keeps the value it came in with.
            custo = rset.Fields.Item("avgprice").Value
        Catch ex As Exception

        End Try

        carregaArmazens()

    End Sub
    ''' <summary>
    ''' Builds one button for each OITW row of the labelled item, skipping the origin warehouse so a
    ''' pallet cannot be sent where it already is. The panel is cleared first, so the previous
    ''' pallet's buttons go.
    ''' </summary>
    Private Sub carregaArmazens()
        Dim codigoArmazem As String = String.Empty
        Dim descricaoArmazem As String = String.Empty
        FlowLayoutPanelArmazens.Controls.Clear()
        Dim rset As SAPbobsCOM.Recordset
        rset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)

        rset.DoQuery("select ItemCode, OITW.WhsCode, OWHS.WHSNAME from OITW INNER JOIN OWHS ON OITW.WHSCODE = OWHS.WHSCODE WHERE ITEMCODE = '" + Replace(LabelRstCodArtigo.Text, "'", "''") + "'")

        Try

            ' An exception while reading rows is swallowed, leaving the buttons already added.
            Do Until rset.EoF
                Dim criabotaoArmazens As New Button
                descricaoArmazem = rset.Fields.Item("whsname").Value
                codigoArmazem = rset.Fields.Item("whscode").Value
                If (codigoArmazem = LabelRstArmazemOrigem.Text) Then
                Else

                    criabotaoArmazens.Text = codigoArmazem + " - " + descricaoArmazem
                    ' Tag carries the bare code that respondebotoesArmazem copies to the
                    ' destination label; Text adds the name only for display.
                    criabotaoArmazens.Tag = codigoArmazem
                    criabotaoArmazens.Width = 140
                    criabotaoArmazens.Height = 50
                    criabotaoArmazens.FlatAppearance.BorderSize = 0

                    criabotaoArmazens.FlatStyle = FlatStyle.Popup
                    criabotaoArmazens.BackColor = Color.LightGray

                    Me.FlowLayoutPanelArmazens.Controls.Add(criabotaoArmazens)
                    AddHandler criabotaoArmazens.Click, AddressOf respondebotoesArmazem
                End If
                rset.MoveNext()
            Loop
        Catch ex As Exception

        End Try
        FormRst0Principal.ToolStripProgressBar1.Value = 100

        FormRst0Principal.ToolStripProgressBar1.Value = 0

    End Sub
    ''' <summary>
    ''' Choosing a destination queues the current pallet at once; there is no separate add step.
    ''' </summary>
    Private Sub respondebotoesArmazem(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim UmBotao As Button = DirectCast(sender, Button)
        LabelRstArmazemDestino.Text = UmBotao.Tag

        insereNaGrelha()
        TextBoxSSCC.Text = ""
        ' The queued pallet's values and warehouse buttons go, so it cannot be queued twice.
        Limpavalores()
        TextBoxSSCC.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The empty-queue check runs whatever the SSCC box holds.
        If (DataGridViewSSCCTransferir.Rows.Count = 1) Then
            MsgBox("Não contem itens de Transferencia")
            Exit Sub
        End If

        ' Commit happens only after every pallet row has been updated. A failed update shows a
        ' message and rolls the stock transfer back; the queue stays, to be transferred again.
        oCompany.StartTransaction()
        Dim oStockTransfer As SAPbobsCOM.StockTransfer
        oStockTransfer = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oStockTransfer)
        Dim ObjSerie As Obj_RstSAP
        ObjSerie = New Obj_RstSAP
        Dim nserie As Integer
        ' nserie starts at 0 and is used as the document series once ProcuraSerie has been called
        ' for this section and object type.
        ObjSerie.ProcuraSerie(Class_RstGlobais.secçao, "PRIMA", SAPbobsCOM.BoObjectTypes.oStockTransfer, nserie)
        oStockTransfer.Series = nserie

        ' With three queued pallets Rows.Count is 4, so index runs from 0 to 2. The document
        ' starts on its first line, and Lines.Add is called for index 1 and 2, giving three lines.
        For index = 0 To DataGridViewSSCCTransferir.Rows.Count - 2

            If (index <> 0) Then
                oStockTransfer.Lines.Add()
            End If
            Dim strSSCC As String = DataGridViewSSCCTransferir.Rows(index).Cells("SSCC").Value
            ' FromWarehouse is a document header field, so each row overwrites it; each line also
            ' takes its own row's origin, as pallets may come from different warehouses.
            oStockTransfer.FromWarehouse = DataGridViewSSCCTransferir.Rows(index).Cells("ArmOrigem").Value
            oStockTransfer.Lines.FromWarehouseCode = DataGridViewSSCCTransferir.Rows(index).Cells("ArmOrigem").Value
            oStockTransfer.Lines.ItemCode = DataGridViewSSCCTransferir.Rows(index).Cells("CodArtigo").Value
            oStockTransfer.Lines.Quantity = DataGridViewSSCCTransferir.Rows(index).Cells("Qtd").Value

            oStockTransfer.Lines.WarehouseCode = DataGridViewSSCCTransferir.Rows(index).Cells("ArmDestino").Value
            ' The lot and quantity go into the batch of the current line, so each pallet moves
            ' exactly its own batch.
            oStockTransfer.Lines.BatchNumbers.BatchNumber = DataGridViewSSCCTransferir.Rows(index).Cells("Lote").Value
            oStockTransfer.Lines.BatchNumbers.Quantity = DataGridViewSSCCTransferir.Rows(index).Cells("Qtd").Value
            Dim validade As New obj_RstMovLotes
            Dim validadestr As String = String.Empty
            ' The expiry is whatever validadestr holds after ProcuraValidade has been given this
            ' row's item code and lot.
            validade.ProcuraValidade(DataGridViewSSCCTransferir.Rows(index).Cells("CodArtigo").Value, DataGridViewSSCCTransferir.Rows(index).Cells("Lote").Value, validadestr)
            oStockTransfer.Lines.BatchNumbers.ExpiryDate = validadestr

            oStockTransfer.Lines.Price = DataGridViewSSCCTransferir.Rows(index).Cells("Custo").Value

        Next
        ' A non-zero return from Add means SAP rejected the document; the reason comes from
        ' GetLastErrorDescription.
        Dim retCode As Long = oStockTransfer.Add()

        If (retCode <> 0) Then

            ' Error occured when adding the document
            Dim erro As String = oCompany.GetLastErrorDescription()
            MsgBox("ERROR A ADICIONAR" + erro)
            MsgBox("Nao foi possivel Transferir Stock")
            If (oCompany.InTransaction()) Then
                oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
            End If
        Else

            ' Covers the same rows as the document lines above.
            For index = 0 To DataGridViewSSCCTransferir.Rows.Count - 2
                Dim strSSCC As String = DataGridViewSSCCTransferir.Rows(index).Cells("SSCC").Value
                ' Each pallet has its own connection, outside the SAP transaction, so a rollback
                ' after a later failure leaves the updates already run for earlier rows in place.
                Dim conexao As New SqlConnection(Class_RstGlobais.conecçao)
                Try

                    conexao.Open()
                    Dim consulta As New SqlCommand
                    consulta.Connection = conexao

                    Dim scriptUpdate As String
                    ' Values are spliced into the SQL with apostrophes doubled, and the change
                    ' time is written month first. InsereNoLog records this exact statement text.
                    scriptUpdate = "UPDATE dbo.USR_Galranex_M2003_SSCC_Cab " & _
                                    "SET strCodArmazem = '" & Replace(CStr(DataGridViewSSCCTransferir.Rows(index).Cells("ArmDestino").Value), "'", "''") & "'," & _
                                    "dtmM2003DataAlteracao = '" & Format(Now, "MM-dd-yyyy HH:mm:ss") & "', " & _
                                    "strM2003UserAlteracao = '" & Replace(Class_RstGlobais.GlobalUtilizador, "'", "''") & _
                                    "' WHERE strM2003IA_00_SSCC = '" & Replace(strSSCC, "'", "''") & "'"


                    consulta.CommandText = scriptUpdate
                    consulta.ExecuteNonQuery()
                    Dim resposta As Integer
                    resposta = Class_RstGlobais.InsereNoLog(True, consulta.CommandText, False)

                    conexao.Close()
                Catch ex As Exception
                    MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
                    conexao.Close()
                    If (oCompany.InTransaction()) Then oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
                    Exit Sub
                End Try
            Next
            If (oCompany.InTransaction()) Then
                oCompany.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_Commit)
            End If
            ' Empties the queue and the current pallet only after the commit, ready for the next
            ' scan.
            LimpaGrelha()
            Limpavalores()
            TextBoxSSCC.Focus()
        End If

    End Sub

    Private Sub TextBoxSSCC_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBoxSSCC.MouseClick
    End Sub

    ''' <summary>
    ''' Empties the box, and when the keyboard flag is set, opens the on-screen keyboard as a dialog
    ''' and takes its string as the new code. Enter is still needed to load it.
    ''' </summary>
    Private Sub TextBoxSSCC_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TextBoxSSCC.MouseDoubleClick
        TextBoxSSCC.Text = ""

        If (Class_RstGlobais.Teclado = True) Then
            Dim teclado As New FormRst2Keyboard
            teclado.keybString = TextBoxSSCC.Text
            teclado.ShowDialog()
            TextBoxSSCC.Text = teclado.keybString
        End If

    End Sub

    Private Sub TextBoxSSCC_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSSCC.TextChanged

    End Sub

    ''' <summary>
    ''' Drops the whole queue and the current pallet without touching SAP or the SSCC table.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        LimpaGrelha()
        Limpavalores()
    End Sub

    ''' <summary>
    ''' CarregaSSCC, respondebotoesArmazem, Button2 and Button3 all rely on this to start again from
    ''' a blank pallet with no warehouse buttons.
    ''' </summary>
    Private Sub Limpavalores()
        LabelDescArtigo.Text = ""
        LabelRstQuantidade.Text = ""
        LabelRstLote.Text = ""
        LabelRstCusto.Text = ""
        LabelRstArmazemOrigem.Text = ""
        LabelDescArtigo.Text = ""
        LabelRstArmazemDestino.Text = ""
        LabelRstCodArtigo.Text = ""
        FlowLayoutPanelArmazens.Controls.Clear()
    End Sub
End Class

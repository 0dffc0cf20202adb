''' <summary>
''' Builds and releases an SAP Business One production order through SAPbobsCOM, and browses stock
''' from a separate SQL Server database. Pressing Enter on a parent item code fills a component grid
''' from that item's bill of materials, with quantities per one unit of parent. The user edits, adds
''' or removes grid rows through the component text boxes, and TextBoxCodComponente.Tag holds the
''' index of the selected row. Saving checks the inputs, adds the order as planned, reloads it by
''' its new key, switches it to released and opens the production form with its document number.
''' Stock browsing drills from item buttons to warehouse buttons to lot buttons, with LabelArtigo
''' carrying the chosen item between steps, while warehouse pick lists reuse the shared
''' FormRst2ArtigosEAN dialog.
''' </summary>
Public Class FormRst1Vinagreira
    ''' <summary>
    ''' Rebuilds the component grid from nothing and blanks the component editor. The column names
    ''' Arm, codigo, Desc and Qtd are the keys every other method uses to read and write cells, so
    ''' renaming one here breaks those lookups.
    ''' </summary>
    Private Sub CriaDataGridView()
        DataGridViewComponentes.Rows.Clear()
        DataGridViewComponentes.Columns.Clear()
        ' Columns are added in this order because Rows.Add elsewhere passes values by position as
        ' warehouse, code, description, quantity.
        DataGridViewComponentes.Columns.Add("Arm", "Arm")
        DataGridViewComponentes.Columns.Add("codigo", "Codigo Artigo")
        DataGridViewComponentes.Columns.Add("Desc", "Descrição Artigo")
        DataGridViewComponentes.Columns.Add("Qtd", "Qtd")
        DataGridViewComponentes.Columns("Arm").Width = 70
        DataGridViewComponentes.Columns("codigo").Width = 120
        DataGridViewComponentes.Columns("Desc").Width = 320
        DataGridViewComponentes.Columns("Qtd").Width = 70
        TextBoxArmazemComponente.Text = ""
        TextBoxCodComponente.Text = ""
        TextBoxQtdComponente.Text = ""
        TextBoxQtdComponenteTotal.Text = ""
        LabelProdDescComponente.Text = ""
        ' An empty Tag means no row is selected: Button10 refuses to update, and Button6 fails its
        ' CInt and removes nothing.
        TextBoxCodComponente.Tag = ""
    End Sub
    ''' <summary>
    ''' Reads the bill of materials of the item in TextBoxCodArtigo with two queries. The first
    ''' takes the parent's base quantity from OITT. The second lists each component from ITT1,
    ''' joined to OITM for its name, and divides its line quantity by that base to get the amount
    ''' per single unit of parent. For example, a base of 50 and a component line of 10 gives 0.2.
    ''' The grid must already have been built by CriaDataGridView.
    ''' </summary>
    Private Sub CarregaListaMateriais()
        Dim codArtigo As String = String.Empty
        Dim descArtigo As String = String.Empty
        Dim Armazem As String = String.Empty

        Dim QtdBase As Double = 0
        ' Base quantity of the parent; it stays 0 when OITT has no row for the code.
        Dim Qtd As Double = 0

        Dim Rst As SAPbobsCOM.Recordset
        Rst = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        ' Single quotes in the code are doubled so the value stays inside the SQL string literal.
        ' If several rows came back, the loop keeps the last one.
        Rst.DoQuery("SELECT oitt.qauntity FROM dbo.oitt  where oitt.Code  = '" & Replace(TextBoxCodArtigo.Text, "'", "''") & "'")
        Try
            While Not Rst.EoF
                Qtd = Rst.Fields.Item("Qauntity").Value

                Rst.MoveNext()
            End While
        Catch ex As Exception

        End Try
        ' The same recordset object is reused for the second query, so the first result is no
        ' longer needed after this point.
        Rst.DoQuery("SELECT itt1.Father, oitm.ItemCode, oitm.ItemName, itt1.Quantity, itt1.Warehouse FROM dbo.ITT1  itt1 INNER JOIN dbo.OITM  oitm ON itt1.Code = oitm.ItemCode where itt1.Father  = '" & Replace(TextBoxCodArtigo.Text, "'", "''") & "'")
        Try
            While Not Rst.EoF
                codArtigo = Rst.Fields.Item("ItemCode").Value
                ' Per-unit quantity stored in the grid; Button13 later sends it as BaseQuantity,
                ' so the order scales it by the planned parent quantity.
                QtdBase = Rst.Fields.Item("Quantity").Value / Qtd
                Armazem = Rst.Fields.Item("Warehouse").Value
                descArtigo = Rst.Fields.Item("ItemName").Value

                DataGridViewComponentes.Rows.Add(Armazem, codArtigo, descArtigo, QtdBase)
                ' Rows.Count - 2 addresses the row just added, because the grid's last row is the
                ' empty new-row entry line. Making the row read-only keeps users from typing into
                ' it, so changes go through the editor and Button10.
                DataGridViewComponentes.Rows(DataGridViewComponentes.Rows.Count - 2).ReadOnly = True

                Rst.MoveNext()
            End While
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the warehouses that have a stock record for the parent item, joining OITW to OWHS for
    ''' the names, as buttons in the shared dialog. Clicking a button writes its code into
    ''' TextBoxArmazem1. The panel is cleared first because the dialog instance is shared with other
    ''' lists and would otherwise show old buttons.
    ''' </summary>
    Private Sub TextBoxArmazem1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxArmazem1.MouseClick
        Try
            FormRst2ArtigosEAN.FlowLayoutPanelRstArtigosEAN.Controls.Clear()
            Dim vCodigoDoArmazem As String = String.Empty
            Dim vNomeDoArmazem As String = String.Empty

            Dim recordSet As SAPbobsCOM.Recordset
            recordSet = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)

            recordSet.DoQuery("select ItemCode, OITW.WhsCode, OWHS.WHSNAME from OITW INNER JOIN OWHS ON OITW.WHSCODE = OWHS.WHSCODE WHERE ITEMCODE = '" & Replace(Me.TextBoxCodArtigo.Text, "'", "''") & "'")

            FormRst2ArtigosEAN.Text = "Lista de Armazens"

            FormRst2ArtigosEAN.Label1.Text = "Escolha o Armazem de Destino"
            While Not recordSet.EoF
                Dim Armazem As New Button
                vNomeDoArmazem = recordSet.Fields.Item("whsname").Value
                vCodigoDoArmazem = recordSet.Fields.Item("whscode").Value

                Armazem.Text = vCodigoDoArmazem & " - " & vNomeDoArmazem
                Armazem.Tag = vCodigoDoArmazem
                Armazem.Width = 140
                Armazem.Height = 40
                Armazem.FlatAppearance.BorderSize = 0
                Armazem.FlatStyle = FlatStyle.Popup
                Armazem.BackColor = Color.LightGray
                FormRst2ArtigosEAN.FlowLayoutPanelRstArtigosEAN.Controls.Add(Armazem)
                ' Each button gets its own handler; the buttons are dropped at the next
                ' Controls.Clear of the dialog panel.
                AddHandler Armazem.Click, AddressOf respondebotoesArmazemArtigo
                recordSet.MoveNext()
            End While
        Catch ex As Exception
        End Try
        ' Resets the main form's progress bar before the modal dialog opens.
        FormRst0Principal.ToolStripProgressBar1.Value = 0

        ' Modal: this call blocks until a warehouse button closes the dialog or the user closes
        ' it. It is shown even when the query failed, then with an empty panel.
        FormRst2ArtigosEAN.ShowDialog()
    End Sub

    ''' <summary>
    ''' The button's Tag holds only the warehouse code, while its Text also holds the name, so the
    ''' Tag is what goes into the text box.
    ''' </summary>
    Private Sub respondebotoesArmazemArtigo(sender As System.Object, e As System.EventArgs)
        Dim oBotao As Button
        oBotao = CType(sender, Button)
        Me.TextBoxArmazem1.Text = oBotao.Tag
        FormRst2ArtigosEAN.Close()
    End Sub

    ''' <summary>
    ''' Same as respondebotoesArmazemArtigo, but fills the component's warehouse box instead of the
    ''' parent's.
    ''' </summary>
    Private Sub respondebotoesArmazemComponente(sender As System.Object, e As System.EventArgs)
        Dim oBotao As Button
        oBotao = CType(sender, Button)
        Me.TextBoxArmazemComponente.Text = oBotao.Tag
        FormRst2ArtigosEAN.Close()
    End Sub

    ''' <summary>
    ''' Each start-up step sits in its own Try, so a failure in one step, such as an unreachable
    ''' stock database, does not stop the steps after it.
    ''' </summary>
    Private Sub FormRst1Vinagreira_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Try
            CriaDataGridView()
        Catch ex As Exception

        End Try

        Me.TextBoxCodArtigo.Focus()

        'carrega filas de stocks de artigos a produzir

        Try
            CarregaStockGeral()

        Catch ex As Exception

        End Try

        Try
            CarregaSeries()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills ComboBoxSeries with the names of production-order numbering series whose name starts
    ''' with the section value in Class_RstGlobais.secçao. Only names are added; Button13 turns the
    ''' chosen name back into a series number through ProcuraSerie when saving.
    ''' </summary>
    Private Sub CarregaSeries()


        Dim vNumeroDaSerie As Integer
        ' This is the DI object type number for production orders, the type passed to
        ' ProcuraSerie when saving.
        Dim vTipoObjecto As String = "202"
        Dim valorSerie As String = Class_RstGlobais.secçao


        Dim rsSerie As SAPbobsCOM.Recordset
        Dim NomeDaSerie As String = String.Empty

        rsSerie = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)

        Try
            ' The trailing % makes the LIKE a prefix match, and the N prefix makes the pattern
            ' Unicode so accented section names match.
            rsSerie.DoQuery("select series,SeriesName from nnm1 where objectcode='" & vTipoObjecto & "' AND SeriesName like N'" & Replace(valorSerie, "'", "''") & "%'")
        Catch ex As Exception

        End Try

        While Not rsSerie.EoF
            vNumeroDaSerie = rsSerie.Fields.Item("series").Value
            NomeDaSerie = rsSerie.Fields.Item("SeriesName").Value
            Me.ComboBoxSeries.Items.Add(NomeDaSerie)
            rsSerie.MoveNext()
        End While

    End Sub

    ''' <summary>
    ''' Reloads the bill of materials for the current parent code, discarding any edits or added
    ''' rows in the grid.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        CriaDataGridView()
        CarregaListaMateriais()

    End Sub

    ''' <summary>
    ''' Same pick list as TextBoxArmazem1_MouseClick, but for the component code, so it only offers
    ''' warehouses that have a stock record for that component.
    ''' </summary>
    Private Sub TextBoxArmazemComponente_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxArmazemComponente.MouseClick

        Try
            FormRst2ArtigosEAN.FlowLayoutPanelRstArtigosEAN.Controls.Clear()
            Dim vCodigoDoArmazem As String = String.Empty
            Dim vNomeDoArmazem As String = String.Empty

            Dim recordSet As SAPbobsCOM.Recordset
            recordSet = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
            recordSet.DoQuery("select ItemCode, OITW.WhsCode, OWHS.WHSNAME from OITW INNER JOIN OWHS ON OITW.WHSCODE = OWHS.WHSCODE WHERE ITEMCODE = '" & Replace(Me.TextBoxCodComponente.Text, "'", "''") & "'")
            FormRst2ArtigosEAN.Text = "Lista de Armazens"

            FormRst2ArtigosEAN.Label1.Text = "Escolha o Armazem de Destino"
            While Not recordSet.EoF
                Dim Armazem As New Button
                vNomeDoArmazem = recordSet.Fields.Item("whsname").Value
                vCodigoDoArmazem = recordSet.Fields.Item("whscode").Value

                Armazem.Text = vCodigoDoArmazem & " - " & vNomeDoArmazem
                Armazem.Tag = vCodigoDoArmazem
                Armazem.Width = 140
                Armazem.Height = 40
                Armazem.FlatAppearance.BorderSize = 0
                Armazem.FlatStyle = FlatStyle.Popup
                Armazem.BackColor = Color.LightGray
                FormRst2ArtigosEAN.FlowLayoutPanelRstArtigosEAN.Controls.Add(Armazem)
                AddHandler Armazem.Click, AddressOf respondebotoesArmazemComponente
                recordSet.MoveNext()
            End While
        Catch ex As Exception
        End Try
        FormRst0Principal.ToolStripProgressBar1.Value = 0

        FormRst2ArtigosEAN.ShowDialog()
    End Sub


    ''' <summary>
    ''' Copies the clicked row into the component editor and stores its index in
    ''' TextBoxCodComponente.Tag. Button10 uses that index as the row to update, and Button6 as the
    ''' row to remove.
    ''' </summary>
    Private Sub DataGridViewComponentes_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewComponentes.CellClick
        Try
            ' Total equals per-unit quantity times parent quantity; for example, 0.2 times 500
            ' gives 100. It has its own Try because the parent quantity may be empty or not a
            ' number. Setting this text fires TextBoxQtdComponenteTotal_TextChanged, which divides
            ' back, but the next lines overwrite the per-unit box with the row's own value anyway.
            Me.TextBoxQtdComponenteTotal.Text = Me.DataGridViewComponentes.CurrentRow.Cells.Item("Qtd").Value * Me.TextBoxQtdArtigo.Text

        Catch ex As Exception

        End Try
        Me.TextBoxArmazemComponente.Text = Me.DataGridViewComponentes.CurrentRow.Cells.Item("Arm").Value
        Me.TextBoxCodComponente.Text = Me.DataGridViewComponentes.CurrentRow.Cells.Item("codigo").Value
        Me.TextBoxQtdComponente.Text = Me.DataGridViewComponentes.CurrentRow.Cells.Item("Qtd").Value
        Me.LabelProdDescComponente.Text = Me.DataGridViewComponentes.CurrentRow.Cells.Item("Desc").Value
        Me.TextBoxCodComponente.Tag = Me.DataGridViewComponentes.CurrentRow.Index

    End Sub

    ''' <summary>
    ''' Passing a control's Text property ByRef makes VB copy it in and write the result back after
    ''' the call, so the caller's label receives the item name. carregaComponente treats an empty
    ''' result as "item not found".
    ''' </summary>
    Private Sub ConsultaDescricao(ByVal codigo As String, ByRef Descricao As String)

        Dim Rst As SAPbobsCOM.Recordset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        Rst.DoQuery("select ItemCode, ItemName from OITM  WHERE ITEMCODE = '" & Replace(codigo, "'", "''") & "'")
        Descricao = Rst.Fields.Item("ItemName").Value

    End Sub
    ''' <summary>
    ''' Returns the item's default warehouse (OITM.Dfltwh) through the same ByRef write-back used by
    ''' ConsultaDescricao.
    ''' </summary>
    Private Sub ConsultaArmazemPredefenido(ByVal codigo As String, ByRef Armazem As String)

        Dim Rst As SAPbobsCOM.Recordset = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        Rst.DoQuery("select ItemCode, Dfltwh from OITM  WHERE ITEMCODE = '" & Replace(codigo, "'", "''") & "'")
        Armazem = Rst.Fields.Item("Dfltwh").Value

    End Sub

    ''' <summary>
    ''' Pressing Enter on the parent code fills its description and default warehouse, then loads
    ''' its bill of materials.
    ''' </summary>
    Private Sub TextBoxCodArtigo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCodArtigo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ConsultaDescricao(TextBoxCodArtigo.Text, Me.LabelProdDescArtigo.Text)
            ConsultaArmazemPredefenido(TextBoxCodArtigo.Text, Me.TextBoxArmazem1.Text)
            ' The grid is emptied first, so the rows listed are this item's alone.
            CriaDataGridView()
            CarregaListaMateriais()

        End If
    End Sub

    ''' <summary>
    ''' The editor fields are blanked first, so an empty description after the lookup can only mean
    ''' the code was not found. In that case the code and Tag are cleared, so Button11 then refuses
    ''' to add the line. Focus then moves to the quantity, ready for the next input.
    ''' </summary>
    Private Sub carregaComponente()
        LabelProdDescComponente.Text = ""
        TextBoxQtdComponente.Text = ""
        TextBoxArmazemComponente.Text = ""

        ConsultaDescricao(TextBoxCodComponente.Text, Me.LabelProdDescComponente.Text)
        ConsultaArmazemPredefenido(TextBoxCodComponente.Text, Me.TextBoxArmazemComponente.Text)
        If LabelProdDescComponente.Text = "" Then
            MsgBox("não foi possivel encontrar o artigo inserido")
            TextBoxCodComponente.Tag = ""
            TextBoxCodComponente.Text = ""

        End If
        TextBoxQtdComponente.Focus()

    End Sub

    ''' <summary>
    ''' Checks run in this order, and the first one that fails shows its message, so nothing is
    ''' saved until all pass. On success the order is added as planned, reloaded by its new key, set
    ''' to released and updated. Then its DocNum is shown and handed to FormRst1Producao.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click

        If ComboBoxSeries.Text = "" Then
            MsgBox("Não Seleccionou nenhuma Série. P.F. Seleccione uma e volte a gravar.")
        ElseIf ComboBox1.Text = "" Then
            MsgBox("Não Seleccionou nenhuma Localização. P.F. Seleccione uma e volte a gravar.")
        ElseIf Me.TextBoxCodArtigo.Text = "" Then
            MsgBox("Por Favor Insira o Codigo do Artigo que pretende Produzir.")
        ElseIf Me.TextBoxQtdArtigo.Text = "" Then
            MsgBox("Por Favor Insira a Quantidade do Artigo que pretende Produzir.")

        ElseIf Me.TextBoxArmazem1.Text = "" Then
            MsgBox("Por Favor Insira o Armazem do Artigo que pretende Produzir.")

        ElseIf Me.DataGridViewComponentes.RowCount = 1 Then
            MsgBox("Por Favor Insira os Componentes do Artigo que pretende Produzir.")
        Else
            Dim ordemFabric As SAPbobsCOM.ProductionOrders
            Dim Serie As Integer
            Dim line As Integer
            Dim serieString As String
            Dim erro As String
            ordemFabric = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oProductionOrders)
            ordemFabric.DueDate = DateTime.Today
            Dim contador As Integer

            Dim Options As New Obj_RstSAP
            ordemFabric.ProductionOrderType = SAPbobsCOM.BoProductionOrderTypeEnum.bopotStandard

            serieString = Me.ComboBoxSeries.Text

            ' Right with Len - 3 keeps everything but the first three characters; for example, a
            ' 10-character name keeps its last 7.
            serieString = Microsoft.VisualBasic.Right(serieString, Len(ComboBoxSeries.Text) - 3) ' retira os numeros da serie
            ' Passes the section, the trimmed series name and the production-order type; Serie is
            ' then used as the order's numbering series.
            Options.ProcuraSerie(Class_RstGlobais.secçao, serieString, SAPbobsCOM.BoObjectTypes.oProductionOrders, Serie)

            ordemFabric.Series = Serie
            ' The order is created as planned first; release happens only after it has been added
            ' and reloaded.
            ordemFabric.ProductionOrderStatus = SAPbobsCOM.BoProductionOrderStatusEnum.boposPlanned

            ordemFabric.ItemNo = Me.TextBoxCodArtigo.Text
            ordemFabric.Warehouse = Me.TextBoxArmazem1.Text
            ordemFabric.PlannedQuantity = Me.TextBoxQtdArtigo.Text

            contador = 0
            Dim qtd As Double
            ' The loop stops at Count - 2 so the trailing new-row entry line is not sent as a
            ' component.
            For line = 0 To Me.DataGridViewComponentes.Rows.Count - 2
                ' The Lines collection starts with one empty line, so a new line is added only
                ' from the second component on. SetCurrentLine then selects it by its zero-based
                ' position.
                If Not contador = 0 Then ordemFabric.Lines.Add()
                qtd = 0
                ordemFabric.Lines.SetCurrentLine(contador)
                ordemFabric.Lines.ItemNo = DataGridViewComponentes.Rows(line).Cells("codigo").Value
                ordemFabric.Lines.Warehouse = DataGridViewComponentes.Rows(line).Cells("arm").Value
                qtd = DataGridViewComponentes.Rows(line).Cells("qtd").Value
                ordemFabric.Lines.BaseQuantity = qtd
                contador = contador + 1
            Next

            Dim codRetorno As Long
            ' Add returns 0 on success; any other value means the order was not created.
            codRetorno = ordemFabric.Add()
            Dim ReturnCode As Boolean


            Dim docEntryOrdemProducao As String = String.Empty

            ' Gets the key (DocEntry) of the object just added. It must run right after Add,
            ' before any other object is added on this company connection.
            oCompany.GetNewObjectCode(docEntryOrdemProducao)

            If Not codRetorno = 0 Then

                erro = oCompany.GetLastErrorDescription()
                MsgBox("ERRO Ao Gerar Ordem de Produção - POR FAVOR VERIFIQUE  - > " & vbCrLf & erro)

            Else


                ' The order is reloaded by its key so the status change and Update apply to the
                ' stored document.
                ReturnCode = ordemFabric.GetByKey(docEntryOrdemProducao)
                If Not ReturnCode Then
                Else
                End If


                ordemFabric.ProductionOrderStatus = SAPbobsCOM.BoProductionOrderStatusEnum.boposReleased
                ' A failed release leaves the order in the database as planned, since Add already
                ' succeeded.
                codRetorno = ordemFabric.Update()


                If Not codRetorno = 0 Then
                    erro = oCompany.GetLastErrorDescription()
                    MsgBox("ERRO Ao Gerar Ordem de Produção - POR FAVOR VERIFIQUE  - > " & vbCrLf & erro)
                Else
                    Dim rs As SAPbobsCOM.Recordset
                    rs = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
                    ' Converts the internal DocEntry key into the document number users see; from
                    ' here on the variable holds the DocNum.
                    rs.DoQuery("select docnum, docentry from owor where docentry = '" & Replace(docEntryOrdemProducao, "'", "''") & "'")
                    docEntryOrdemProducao = rs.Fields.Item("docnum").Value

                    MsgBox("Foi Criada com Sucesso uma Nova Ordem de Produção " & vbCrLf & "Com o Numero:" & docEntryOrdemProducao)

                    ' Opens the production form as an MDI child of the main form and passes it the
                    ' number, location and quantity. The number is also kept in TextBoxNumOrdProd
                    ' so Button2 can close the order without asking for it.
                    FormRst1Producao.MdiParent = FormRst0Principal
                    FormRst1Producao.Show()
                    FormRst1Producao.BringToFront()
                    FormRst1Producao.TextBoxRstNumOrdemProducao.Text = docEntryOrdemProducao
                    FormRst1Producao.ComboBox1.Text = ComboBox1.Text
                    Me.TextBoxNumOrdProd.Text = docEntryOrdemProducao
                    FormRst1Producao.TextBoxRst2Qtd.Text = TextBoxQtdArtigo.Text
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the parent code clears the whole order entry, including the component grid, so the
    ''' next item starts from scratch.
    ''' </summary>
    Private Sub TextBoxCodArtigo_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCodArtigo.MouseClick
        LimpaOrdemProducao()
    End Sub

    Private Sub LimpaOrdemProducao()
        TextBoxCodArtigo.Text = ""
        TextBoxArmazem1.Text = ""
        TextBoxQtdArtigo.Text = ""
        LabelProdDescArtigo.Text = ""
        TextBoxNumOrdProd.Text = ""
        CriaDataGridView()

    End Sub

    Private Sub ButtonRstSair_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRstSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the editor values back into the row whose index is in Tag. Tag &amp; "" turns an
    ''' unset Tag (Nothing) into an empty string, so it counts as no selection. Read-only rows only
    ''' block typing in the grid, not these assignments. Coral marks rows changed this way.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If Me.TextBoxCodComponente.Text = "" OrElse Me.TextBoxCodComponente.Tag & "" = "" Then
            Me.TextBoxCodComponente.Tag = ""
            MsgBox("Não seleccionou qual a linha a actualizar")
        Else
            Me.DataGridViewComponentes.Rows(Me.TextBoxCodComponente.Tag).Cells("codigo").Value = Me.TextBoxCodComponente.Text
            ' The quantity is written as text; Button13 converts it to Double when it builds the
            ' order lines.
            Me.DataGridViewComponentes.Rows(Me.TextBoxCodComponente.Tag).Cells("qtd").Value = Me.TextBoxQtdComponente.Text
            Me.DataGridViewComponentes.Rows(Me.TextBoxCodComponente.Tag).Cells("desc").Value = Me.LabelProdDescComponente.Text
            Me.DataGridViewComponentes.Rows(Me.TextBoxCodComponente.Tag).Cells("arm").Value = Me.TextBoxArmazemComponente.Text
            Me.DataGridViewComponentes.Rows(Me.TextBoxCodComponente.Tag).DefaultCellStyle.BackColor = Color.LightCoral
        End If

    End Sub

    ''' <summary>
    ''' Enter runs the component lookup, which fills the description and default warehouse.
    ''' </summary>
    Private Sub TextBoxCodComponente_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCodComponente.KeyDown
        If e.KeyCode = Keys.Enter Then carregaComponente()
    End Sub

    ''' <summary>
    ''' Clicking the component code empties the editor and drops the row selection, so the next
    ''' Button11 adds a new line and does not edit an old one.
    ''' </summary>
    Private Sub TextBoxCodComponente_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCodComponente.MouseClick
        TextBoxCodComponente.Text = ""
        LabelProdDescComponente.Text = ""
        TextBoxArmazemComponente.Text = ""
        TextBoxQtdComponente.Text = ""
        TextBoxCodComponente.Tag = ""

    End Sub

    ''' <summary>
    ''' Appends the editor's values as a new component row. The quantity is taken as per unit of
    ''' parent, as typed or as derived from the total box. Beige marks manually added rows, apart
    ''' from coral for edited ones.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click

        If TextBoxCodComponente.Text = "" Then
            TextBoxCodComponente.Tag = ""
            MsgBox("Não seleccionou qual Artigo a Inserir")
        ElseIf TextBoxQtdComponente.Text = "" Then
            MsgBox("Não seleccionou qual a Quantidade do Componente a Inserir")
        ElseIf TextBoxArmazemComponente.Text = "" Then
            MsgBox("Não seleccionou qual o Armazem do Componente")
        Else
            Me.DataGridViewComponentes.Rows.Add(Me.TextBoxArmazemComponente.Text, Me.TextBoxCodComponente.Text, Me.LabelProdDescComponente.Text, Me.TextBoxQtdComponente.Text)
            ' Count - 2 is the row just added, since the last row is the new-row entry line.
            Me.DataGridViewComponentes.Rows(DataGridViewComponentes.Rows.Count - 2).ReadOnly = True
            DataGridViewComponentes.Rows(DataGridViewComponentes.Rows.Count - 2).DefaultCellStyle.BackColor = Color.Beige
            TextBoxArmazemComponente.Text = ""
            TextBoxCodComponente.Text = ""
            TextBoxQtdComponente.Text = ""
            TextBoxCodComponente.Tag = ""
            LabelProdDescComponente.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Removes the row whose index is in Tag. Afterwards the editor and Tag are cleared, because
    ''' later rows shift up one index and an old Tag would point at a different row.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim lin As Integer

        Try
            ' CInt of an empty Tag throws, so with no row selected the method leaves without
            ' removing anything.
            lin = CInt(TextBoxCodComponente.Tag)
        Catch ex As Exception
            Exit Sub

        End Try

        Me.DataGridViewComponentes.Rows.RemoveAt(lin)
        TextBoxArmazemComponente.Text = ""
        TextBoxCodComponente.Text = ""
        TextBoxQtdComponente.Text = ""
        TextBoxCodComponente.Tag = ""
        LabelProdDescComponente.Text = ""

    End Sub
    ''' <summary>
    ''' Reads the overall stock view through ADO.NET, using the connection string in
    ''' Class_RstGlobais.conecçao. It adds one button per item, with the item code in Tag and the
    ''' code, description and stock in the text. The outer loop with NextResult walks every result
    ''' set the command returns.
    ''' </summary>
    Private Sub CarregaStockGeral()

        Dim Ligacao As Data.SqlClient.SqlConnection
        Dim commando As Data.SqlClient.SqlCommand
        Dim leitor As Data.SqlClient.SqlDataReader
        Dim Boto As Button
        Dim vCodigo As String
        Dim vtexto As String
        Try

            Me.FlowLayoutPanelArtigos.Controls.Clear()
            Ligacao = New Data.SqlClient.SqlConnection(Class_RstGlobais.conecçao)
            Ligacao.Open()
            commando = New Data.SqlClient.SqlCommand("select strM2003ArtigoCodigo, strM2003ArtigoDescricao,Stock " & _
                                                     "from USR_LorraVia_View_StockVinagreiraGeral ", Ligacao)

            leitor = commando.ExecuteReader

            Do
                While leitor.Read
                    vCodigo = String.Empty
                    vtexto = String.Empty
                    For o As Integer = 0 To leitor.FieldCount - 1
                        vCodigo = leitor.Item("strM2003ArtigoCodigo")
                        vtexto = leitor.Item("strM2003ArtigoCodigo") & vbNewLine & leitor.Item("strM2003ArtigoDescricao") & vbNewLine & "Stock: " & leitor.Item("Stock")

                    Next

                    Boto = New Button
                    Boto.Tag = vCodigo
                    Boto.Text = vtexto
                    Boto.Width = 180
                    Boto.Height = 70
                    Me.FlowLayoutPanelArtigos.Controls.Add(Boto)
                    ' Clicking an item button drills down to its stock per warehouse.
                    AddHandler Boto.Click, AddressOf respondebotoesStockGeral
                End While
            Loop While leitor.NextResult
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            leitor.Close()
            Ligacao.Close()

        Catch ex As Exception
            ' On failure the connection is closed, and the panel keeps any buttons added before
            ' the error.
            If Ligacao IsNot Nothing Then Ligacao.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Stores the chosen item in LabelArtigo, which respondebotoesStockDepositos later reads, so it
    ''' must be set before any warehouse click. Then it loads the item's warehouses and clears the
    ''' lot panel so lots of a previous item disappear.
    ''' </summary>
    Private Sub respondebotoesStockGeral(sender As System.Object, e As System.EventArgs)
        Dim oBotao As Button
        oBotao = CType(sender, Button)
        LabelArtigo.Text = oBotao.Tag

        CarregaStockDeposito(oBotao.Tag)

        Me.FlowLayoutPanel2.Controls.Clear()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        CarregaStockGeral()
    End Sub
    ''' <summary>
    ''' Lists the chosen item's stock per warehouse as buttons whose Tag is the warehouse code,
    ''' using a SQL parameter for the item code.
    ''' </summary>
    Private Sub CarregaStockDeposito(ByVal codigo As String)

        Dim Ligacao As Data.SqlClient.SqlConnection
        Dim commando As Data.SqlClient.SqlCommand
        Dim leitor As Data.SqlClient.SqlDataReader
        Dim Boto As Button
        Dim vCodigo As String
        Dim vtexto As String
        Try

            Me.FlowLayoutPanelArtigosDeposito.Controls.Clear()
            Ligacao = New Data.SqlClient.SqlConnection(Class_RstGlobais.conecçao)
            Ligacao.Open()
            commando = New Data.SqlClient.SqlCommand("select strM2003ArtigoCodigo, strM2003ArtigoDescricao,Stock,StrM2003Deposito " & _
                                                     "from USR_LorraVia_View_StockVinagreiraPorDeposito " & _
                                                     "where strM2003ArtigoCodigo = @codigo", Ligacao)
            ' If turns a Nothing code into an empty string, so the parameter always carries a
            ' value.
            commando.Parameters.AddWithValue("@codigo", If(codigo, String.Empty))

            leitor = commando.ExecuteReader

            Do
                While leitor.Read
                    vCodigo = String.Empty
                    vtexto = String.Empty
                    For o As Integer = 0 To leitor.FieldCount - 1
                        Try
                            ' A null warehouse cannot be cast to String, so the catch leaves Tag
                            ' empty. An empty Tag later makes CarregaStockDepositoLotes list the
                            ' item's lots in every warehouse.
                            vCodigo = leitor.Item("StrM2003Deposito")
                        Catch ex As Exception
                            vCodigo = ""
                        End Try
                        Try
                            vtexto = leitor.Item("strM2003ArtigoCodigo") & vbNewLine & leitor.Item("StrM2003Deposito") & vbNewLine & "Stock: " & leitor.Item("Stock")
                        Catch ex As Exception

                        End Try

                    Next

                    Boto = New Button
                    Boto.Tag = vCodigo
                    Boto.Text = vtexto
                    Boto.Width = 180
                    Boto.Height = 70
                    Me.FlowLayoutPanelArtigosDeposito.Controls.Add(Boto)
                    AddHandler Boto.Click, AddressOf respondebotoesStockDepositos
                End While
            Loop While leitor.NextResult
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            leitor.Close()
            Ligacao.Close()

        Catch ex As Exception
            If Ligacao IsNot Nothing Then Ligacao.Close()
        End Try

    End Sub
    ''' <summary>
    ''' A warehouse click records the warehouse in LabelDeposito and lists the lots of the
    ''' LabelArtigo item held there.
    ''' </summary>
    Private Sub respondebotoesStockDepositos(sender As System.Object, e As System.EventArgs)
        Dim oBotao As Button
        oBotao = CType(sender, Button)
        ' Lot buttons share this handler; a lot is not a warehouse, so their lot list stays.
        If oBotao.Parent Is FlowLayoutPanel2 Then Exit Sub
        LabelDeposito.Text = oBotao.Tag

        CarregaStockDepositoLotes(LabelArtigo.Text, oBotao.Tag)
    End Sub

    ''' <summary>
    ''' Lists lot buttons with the lot code in Tag. With an empty Deposito it shows the item's lots
    ''' in every warehouse; otherwise it filters by both item and warehouse. Lot buttons use the
    ''' same click handler as warehouse buttons, which returns early for them.
    ''' </summary>
    Private Sub CarregaStockDepositoLotes(ByVal codigo As String, ByVal Deposito As String)

        Dim Ligacao As Data.SqlClient.SqlConnection
        Dim commando As Data.SqlClient.SqlCommand
        Dim leitor As Data.SqlClient.SqlDataReader
        Dim Boto As Button
        Dim vCodigo As String
        Dim vtexto As String

        ' In VB, Nothing = "" is True, so a missing warehouse also takes this branch, and
        ' @deposito below always gets a non-empty value.
        If Deposito = "" Then
            Try

                Me.FlowLayoutPanel2.Controls.Clear()
                Ligacao = New Data.SqlClient.SqlConnection(Class_RstGlobais.conecçao)
                Ligacao.Open()
                commando = New Data.SqlClient.SqlCommand("select strM2003ArtigoCodigo, strM2003ArtigoDescricao,Stock,strM2003IA_10_Lote,StrM2003Deposito " & _
                                                         "from USR_LorraVia_View_StockVinagreiraPorLote " & _
                                                         "where strM2003ArtigoCodigo = @codigo ", Ligacao)
                commando.Parameters.AddWithValue("@codigo", If(codigo, String.Empty))

                leitor = commando.ExecuteReader

                Do
                    While leitor.Read
                        vCodigo = String.Empty
                        vtexto = String.Empty
                        Try
                            ' A null lot code cannot be cast to String, so the button keeps an
                            ' empty Tag.
                            vCodigo = leitor.Item("strM2003IA_10_Lote")
                        Catch ex As Exception
                        End Try
                        Try
                            vtexto = leitor.Item("strM2003ArtigoCodigo") & vbNewLine & leitor.Item("strM2003IA_10_Lote") & vbNewLine & "Stock: " & leitor.Item("Stock")
                        Catch ex As Exception

                        End Try
                        Boto = New Button
                        Boto.Tag = vCodigo
                        Boto.Text = vtexto
                        Boto.Width = 180
                        Boto.Height = 70
                        Me.FlowLayoutPanel2.Controls.Add(Boto)
                        AddHandler Boto.Click, AddressOf respondebotoesStockDepositos
                    End While
                Loop While leitor.NextResult
                FormRst0Principal.ToolStripProgressBar1.Value = 0
                leitor.Close()
                Ligacao.Close()

            Catch ex As Exception
                If Ligacao IsNot Nothing Then Ligacao.Close()
            End Try
        Else
            Try

                Me.FlowLayoutPanel2.Controls.Clear()
                Ligacao = New Data.SqlClient.SqlConnection(Class_RstGlobais.conecçao)
                Ligacao.Open()
                commando = New Data.SqlClient.SqlCommand("select strM2003ArtigoCodigo, strM2003ArtigoDescricao,Stock,strM2003IA_10_Lote,StrM2003Deposito " & _
                                                         "from USR_LorraVia_View_StockVinagreiraPorLote " & _
                                                         "where strM2003ArtigoCodigo = @codigo and StrM2003Deposito = @deposito", Ligacao)
                commando.Parameters.AddWithValue("@codigo", If(codigo, String.Empty))
                commando.Parameters.AddWithValue("@deposito", Deposito)

                leitor = commando.ExecuteReader

                Do
                    While leitor.Read
                        vCodigo = String.Empty
                        vtexto = String.Empty
                        For o As Integer = 0 To leitor.FieldCount - 1
                            Try
                                vCodigo = leitor.Item("strM2003IA_10_Lote")
                            Catch ex As Exception

                            End Try
                            Try
                                vtexto = leitor.Item("strM2003ArtigoCodigo") & vbNewLine & leitor.Item("strM2003IA_10_Lote") & vbNewLine & "Stock: " & leitor.Item("Stock")
                            Catch ex As Exception

                            End Try

                        Next

                        Boto = New Button
                        Boto.Tag = vCodigo
                        Boto.Text = vtexto
                        Boto.Width = 180
                        Boto.Height = 70
                        Me.FlowLayoutPanel2.Controls.Add(Boto)
                        AddHandler Boto.Click, AddressOf respondebotoesStockDepositos
                    End While
                Loop While leitor.NextResult
                FormRst0Principal.ToolStripProgressBar1.Value = 0
                leitor.Close()
                Ligacao.Close()

            Catch ex As Exception
                If Ligacao IsNot Nothing Then Ligacao.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Derives the per-unit quantity from a total by dividing by the parent quantity; for example,
    ''' 100 / 500 gives 0.2. Empty or non-numeric text throws, and the catch leaves the per-unit box
    ''' as it was.
    ''' </summary>
    Private Sub TextBoxQtdComponenteTotal_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxQtdComponenteTotal.TextChanged
        Try
            TextBoxQtdComponente.Text = TextBoxQtdComponenteTotal.Text / TextBoxQtdArtigo.Text
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBoxQtdComponente_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxQtdComponente.TextChanged

    End Sub

    ''' <summary>
    ''' Closes a production order through FechaOrdemProducao. It uses the number kept after saving,
    ''' or asks for one when the box is empty. An empty codigoErro means success, and then the
    ''' number is cleared. On an error the number stays, so the close can be retried.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Dim options As New Obj_RstSAP
        Dim OFWIP As String = Me.TextBoxNumOrdProd.Text
        Dim codigoErro As String = String.Empty

        If Me.TextBoxNumOrdProd.Text = "" Then
            OFWIP = InputBox("Insira o numero da Ordem de Produção que pretende Fechar.")
            Me.TextBoxNumOrdProd.Text = OFWIP
        End If

        ' InputBox returns an empty string when cancelled, so nothing is closed.
        If Me.TextBoxNumOrdProd.Text = "" Then
            Exit Sub
        End If

        options.FechaOrdemProducao(OFWIP, codigoErro)

        If codigoErro = "" Then

        Else
            MsgBox("Não Foi possivel Fechar a Ordem de Produção" & vbCrLf & codigoErro)
            Exit Sub
        End If

        Me.TextBoxNumOrdProd.Text = ""

    End Sub

    ''' <summary>
    ''' Refills the location list from the database each time it drops down, so it reflects current
    ''' data. A null location is added as an empty item.
    ''' </summary>
    Private Sub ComboBox1_DropDown(sender As Object, e As System.EventArgs) Handles ComboBox1.DropDown

        ComboBox1.Items.Clear()

        Dim Ligacao As Data.SqlClient.SqlConnection
        Dim commando As Data.SqlClient.SqlCommand
        Dim leitor As Data.SqlClient.SqlDataReader
        Dim vLocalização As String
        Try

            Ligacao = New Data.SqlClient.SqlConnection(Class_RstGlobais.conecçao)
            Ligacao.Open()
            commando = New Data.SqlClient.SqlCommand("select  StrM2003Localizacao " & _
                                                     "from USR_LorraVia_View_ListaLocalizacoes ", Ligacao)

            leitor = commando.ExecuteReader

            Do
                While leitor.Read
                    vLocalização = String.Empty
                    Try
                        vLocalização = leitor.Item("StrM2003Localizacao")
                    Catch ex As Exception
                    End Try

                    ComboBox1.Items.Add(vLocalização)


                End While
            Loop While leitor.NextResult
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            leitor.Close()
            Ligacao.Close()

        Catch ex As Exception
            If Ligacao IsNot Nothing Then Ligacao.Close()
        End Try
    End Sub

    ''' <summary>
    ''' When the on-screen keyboard is enabled globally, opens it seeded with the current text.
    ''' After the modal dialog closes, its result is copied back into the combo box.
    ''' </summary>
    Private Sub ComboBox1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseClick
        If Class_RstGlobais.Teclado = True Then
            Dim FormkeyBoard As New FormRst2Keyboard
            FormkeyBoard.keybString = ComboBox1.Text
            FormkeyBoard.ShowDialog()
            ComboBox1.Text = FormkeyBoard.keybString
        End If
    End Sub
End Class

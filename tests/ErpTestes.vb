Imports LORRAVIA

''' <summary>The ERP DI API stand-in as the program calls it, and the screens that read the ERP.</summary>
Public Class ErpTestes

    ''' <summary>
    ''' Seeds warehouses E1 and E2 and three items, each with an average price: ERP-A is
    ''' batch-managed in E1, ERP-B is in E1 and ERP-C is in E2.
    ''' </summary>
    Private Shared Sub Artigos()
        Executa(Empresa, "delete from OWHS where WhsCode in ('E1', 'E2'); insert into OWHS values ('E1', 'Armazém 1'), ('E2', 'Armazém 2');" &
                "delete from OITM where ItemCode like 'ERP%'; insert into OITM (ItemCode, ItemName, DfltWH, AvgPrice, ManBtchNum) values " &
                "('ERP-A', 'Vinagre', 'E1', 2, 'Y'), ('ERP-B', 'Garrafa', 'E1', 0.5, 'N'), ('ERP-C', 'Rolha', 'E2', 0.1, 'N')")
    End Sub

    <Fact>
    Public Sub ListasDeMateriais_CabecalhoPreparacaoComponentesELimpar()
        Configura()
        Artigos()
        ' A bill of materials for ERP-A with quantity 100. Its notes hold a bare CR, and its two
        ' components have quantities 1.1234567 and 2.
        Executa(Empresa, "delete from OITT where Code = 'ERP-A'; delete from ITT1 where Father = 'ERP-A';" &
                "insert into OITT values ('ERP-A', 100, 'Misturar' || chr(13) || 'Engarrafar', '2024-03-15');" &
                "insert into ITT1 values ('ERP-A', 0, 'ERP-B', 1.1234567, 'E1'), ('ERP-A', 1, 'ERP-C', 2, 'E2')")
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            principal.ListasDeMateriaisToolStripMenuItem.PerformClick()
            Dim lista = principal.MdiChildren.OfType(Of FormListasMateriais).Single()
            lista.TextBoxRst2CodArtigo.Text = "ERP-A"
            ' Button4 loads the typed code; the header's description comes from the item table
            ' (Vinagre).
            lista.Button4.PerformClick()
            Assert.Equal("ERP-A", lista.LabelCodArtigo.Text)
            Assert.Equal("100", lista.LabelQtd.Text)
            Assert.Contains("2024", lista.LabelDataActializacao.Text)
            Assert.Equal("Vinagre", lista.LabelDescArtigo.Text)
            ' The stored CR comes back as CR LF, and the notes box ends with one more newline.
            Assert.Equal("Misturar" & vbCrLf & "Engarrafar" & Environment.NewLine, lista.TextBoxDetalhes.Text)
            Dim linhas = lista.DataGridViewComponentes.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
            Assert.Equal({"ERP-B", "ERP-C"}, linhas.Select(Function(r) CStr(r.Cells("codigo").Value)))
            ' Component quantities are rounded to five decimals, so 1.1234567 shows as 1.12346.
            Assert.Equal(1.12346, CDbl(linhas(0).Cells("Qtd").Value))
            Assert.Equal("Garrafa", linhas(0).Cells("Desc").Value)

            ' A key pressed in the code box lists the components again, not twice.
            Ecra.Dispara(lista.TextBoxRst2CodArtigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            ' The grid is emptied before it is refilled, so reloading the same item still shows
            ' two rows, not four.
            Assert.Equal(2, lista.DataGridViewComponentes.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            ' An unknown code leaves the header as it was.
            lista.TextBoxRst2CodArtigo.Text = "NAO-EXISTE"
            Ecra.Dispara(lista.TextBoxRst2CodArtigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal("ERP-A", lista.LabelCodArtigo.Text)

            ' Button3 resets the header to its caption "Código de Artigo" and empties the notes
            ' and the grid.
            lista.Button3.PerformClick()
            Assert.Equal("Código de Artigo", lista.LabelCodArtigo.Text)
            Assert.Equal("", lista.TextBoxDetalhes.Text)
            Assert.Equal(0, lista.DataGridViewComponentes.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            ' ButtonUtil opens the calculator as another MDI child of the main window.
            lista.ButtonUtil.PerformClick()
            Assert.Contains(principal.MdiChildren, Function(f) TypeOf f Is FormRstCalculadora)
        End Using
    End Sub

    <Fact>
    Public Sub ProcuraSerieEFechaOrdemDeProducao()
        ' This test calls no Configura; LigaErp connects Module2.oCompany before the Obj_RstSAP
        ' calls.
        Artigos()
        LigaErp()
        ' Two series share the name A-ACERT and differ only in their second column. Asking for 59
        ' must return 71, so the search matches on that number as well as on the name.
        Executa(Empresa, "delete from NNM1 where Series in (70, 71); insert into NNM1 values (70, 60, 'A-ACERT'), (71, 59, 'A-ACERT')")
        Dim serie As Integer
        Call New Obj_RstSAP().ProcuraSerie("A", "ACERT", 59, serie)
        Assert.Equal(71, serie)

        ' A released order for 10 of ERP-A with one component line. The helper returns its
        ' DocEntry key, while FechaOrdemProducao takes the document number read next.
        Dim chave = OrdemDeProducao("ERP-A", "E1", 10, {"ERP-B", "E1", 2})
        Dim numero = CStr(Consulta(Empresa, "select DocNum from OWOR where DocEntry = " & chave))

        Dim erro As String = ""
        ' Closing sets the status to L and leaves erro empty. A second close reports its reason
        ' through erro rather than by throwing.
        Call New Obj_RstSAP().FechaOrdemProducao(numero, erro)
        Assert.Equal("", erro)
        Assert.Equal("L", Consulta(Empresa, "select Status from OWOR where DocEntry = " & chave))
        Call New Obj_RstSAP().FechaOrdemProducao(numero, erro)
        Assert.Contains("already closed", erro)
    End Sub

    <Fact>
    Public Sub Documentos_BaseAbatidaArtigoDesconhecidoRollbackEChave()
        Artigos()
        Dim erp = LigaErp()
        ' A sales order of two lines, 10 of ERP-A and 5 of ERP-B. Lines.Add moves to a new line,
        ' so the first line's fields are set before calling it.
        Dim encomenda As SAPbobsCOM.Documents = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oOrders)
        encomenda.CardCode = "C1"
        encomenda.Lines.ItemCode = "ERP-A"
        encomenda.Lines.WarehouseCode = "E1"
        encomenda.Lines.Quantity = 10
        encomenda.Lines.Add()
        encomenda.Lines.ItemCode = "ERP-B"
        encomenda.Lines.WarehouseCode = "E1"
        encomenda.Lines.Quantity = 5
        Assert.Equal(0, encomenda.Add())
        Dim chave As String = ""
        erp.GetNewObjectCode(chave)
        ' GetNewObjectCode gives the key of the object just added; reading it back checks that
        ' both lines were stored.
        Assert.True(encomenda.GetByKey(CInt(chave)))
        Assert.Equal(2, encomenda.Lines.Count)

        ' A delivery based on the order's lines draws them down; the order closes with its last line.
        Dim guia As SAPbobsCOM.Documents = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oDeliveryNotes)
        guia.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oOrders
        guia.Lines.BaseEntry = CInt(chave)
        guia.Lines.BaseLine = 0
        guia.Lines.Quantity = 4
        guia.Lines.BatchNumbers.BatchNumber = "L1"
        guia.Lines.BatchNumbers.Quantity = 4
        Assert.Equal(0, guia.Add())
        encomenda.GetByKey(CInt(chave))
        ' 10 - 4 leaves 6 open, and the line stays open.
        Assert.Equal(6, encomenda.Lines.RemainingOpenQuantity)
        Assert.Equal(SAPbobsCOM.BoStatus.bost_Open, encomenda.Lines.LineStatus)
        ' The newest key now belongs to the delivery, and a fresh object reads that delivery back.
        Dim guiaChave As String = ""
        erp.GetNewObjectCode(guiaChave)
        guia = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oDeliveryNotes)
        Assert.True(guia.GetByKey(CInt(guiaChave)))
        Assert.Equal("ERP-A", guia.Lines.ItemCode)
        Assert.Equal("L1", guia.Lines.BatchNumbers.BatchNumber)

        guia = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oDeliveryNotes)
        guia.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oOrders
        guia.Lines.BaseEntry = CInt(chave)
        guia.Lines.BaseLine = 0
        guia.Lines.Quantity = 6
        guia.Lines.Add()
        guia.Lines.BaseType = SAPbobsCOM.BoObjectTypes.oOrders
        guia.Lines.BaseEntry = CInt(chave)
        guia.Lines.BaseLine = 1
        guia.Lines.Quantity = 5
        Assert.Equal(0, guia.Add())
        encomenda.GetByKey(CInt(chave))
        Assert.Equal(SAPbobsCOM.BoStatus.bost_Close, encomenda.DocumentStatus)
        Assert.Equal(SAPbobsCOM.BoStatus.bost_Close, encomenda.Lines.LineStatus)

        ' An unknown item is refused with its reason, and leaves no key.
        Dim saida As SAPbobsCOM.Documents = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenExit)
        saida.Lines.ItemCode = "ERP-NAO-EXISTE"
        saida.Lines.Quantity = 1
        ' Add returns non-zero, and GetLastError's text names the item. GetNewObjectCode then
        ' overwrites the order key held in chave with an empty string.
        Assert.NotEqual(0, saida.Add())
        Dim codigo As Integer, texto As String = ""
        erp.GetLastError(codigo, texto)
        Assert.Contains("ERP-NAO-EXISTE", texto)
        erp.GetNewObjectCode(chave)
        Assert.Equal("", chave)

        ' A rollback undoes what was added in the transaction.
        Dim entradas = CInt(Consulta(Empresa, "select count(*) from OIGN"))
        ' Inside a transaction the goods receipt is added and InTransaction is true. The rollback
        ' brings the receipt count back to the value read before.
        erp.StartTransaction()
        Dim entrada As SAPbobsCOM.Documents = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oInventoryGenEntry)
        entrada.Lines.ItemCode = "ERP-C"
        entrada.Lines.WarehouseCode = "E2"
        entrada.Lines.Quantity = 3
        Assert.Equal(0, entrada.Add())
        Assert.True(erp.InTransaction)
        erp.EndTransaction(SAPbobsCOM.BoWfTransOpt.wf_RollBack)
        Assert.Equal(entradas, CInt(Consulta(Empresa, "select count(*) from OIGN")))
    End Sub

End Class

Imports LORRAVIA

''' <summary>Production: the vinegar plant's orders and the produced pallets posted to the ERP.</summary>
Public Class ProducaoTestes

    ''' <summary>A product and two components with pallets in stock, its bill of materials and series.</summary>
    Private Shared Sub Dados()
        ' Deletes before each insert, so repeated runs start from the same rows; the pallet line
        ' table is emptied entirely. VIN-1's bill has 5 VIN-A and 20 VIN-B per 10, which is 0,5
        ' and 2 per unit, and VIN-2's has 30 VIN-B per 10, which is 3. PAL-A holds 100 of lot LA1
        ' and PAL-B holds 500 of lot LB1. Series 83 and 84 are the ones the reversal documents are
        ' later looked up by.
        Executa(Empresa, "delete from OWHS where WhsCode in ('VN', 'V2'); insert into OWHS values ('VN', 'Vinagreira'), ('V2', 'Vinagreira 2');" &
                "delete from OITM where ItemCode like 'VIN%'; insert into OITM (ItemCode, ItemName, DfltWH, AvgPrice, ManBtchNum, CodeBars) values " &
                "('VIN-1', 'Vinagre', 'VN', 1, 'Y', '5601234000024'), ('VIN-2', 'Vinagre 2', 'VN', 1, 'Y', ''), ('VIN-A', 'Ácido', 'VN', 0.5, 'Y', ''), ('VIN-B', 'Água', 'VN', 0.1, 'Y', '');" &
                "delete from OITW where ItemCode like 'VIN%'; insert into OITW values ('VIN-1', 'VN', 0), ('VIN-A', 'VN', 100), ('VIN-A', 'V2', 0), ('VIN-B', 'VN', 500);" &
                "delete from OITT where Code like 'VIN%'; insert into OITT values ('VIN-1', 10, '', '2024-01-01'), ('VIN-2', 10, '', '2024-01-01');" &
                "delete from ITT1 where Father like 'VIN%'; insert into ITT1 values ('VIN-1', 0, 'VIN-A', 5, 'VN'), ('VIN-1', 1, 'VIN-B', 20, 'VN'), ('VIN-2', 0, 'VIN-B', 30, 'VN');" &
                "delete from NNM1 where Series between 80 and 85; insert into NNM1 values (80, 202, '26-PROD'), (81, 60, '26-PROD'), (82, 59, '26-PROD'), (83, 60, '26-ACERT'), (84, 59, '26-ACERT');" &
                "delete from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo like 'VIN%'; delete from USR_Galranex_M2004_SSCC_Lin;" &
                "insert into USR_Galranex_M2003_SSCC_Cab (strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003ArtigoDescricao, strM2003IA_10_Lote, fltM2003QtdActual, strCodArmazem, StrM2003Localizacao) values " &
                "('PAL-A', 'VIN-A', 'Ácido', 'LA1', 100, 'VN', 'L1'), ('PAL-B', 'VIN-B', 'Água', 'LB1', 500, 'VN', 'L2')")
    End Sub

    ''' <summary>Fills the production screen for a valid save of the order.</summary>
    Private Shared Sub Preenche(ByVal p As FormRst1Producao, ByVal ordem As String)
        ' The order quantity is 4, which the quantity traces in the tests multiply by.
        p.TextBoxRst2Qtd.Text = "4"
        ' Typed in lower case; the saved pallet holds the lot as LV1.
        p.TextBoxRst2Lote.Text = "lv1"
        p.ComboBox1.Text = "L9"
        p.TextBoxRstLinha.Text = "Linha 1"
        ' A validity date far ahead; an expiry set to today is refused with a message.
        p.DateTimePickerRst2Validade.Value = New Date(2028, 6, 30)
        p.TextBoxRstNumOrdemProducao.Text = ordem
    End Sub

    <Fact>
    Public Sub Vinagreira_StockListaDeMateriaisComponentesEOrdemCriadaEFechada()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            principal.VinagreiraToolStripMenuItem.PerformClick()
            Dim v = principal.MdiChildren.OfType(Of FormRst1Vinagreira).Single()

            ' Picking VIN-A lists its one warehouse, and that warehouse lists the single lot held
            ' there, LA1 from PAL-A.
            Botoes(v.FlowLayoutPanelArtigos).First(Function(b) CStr(b.Tag) = "VIN-A").PerformClick()
            Botoes(v.FlowLayoutPanelArtigosDeposito).Single().PerformClick()
            Assert.Contains("LA1", Botoes(v.FlowLayoutPanel2).Single().Text)
            ' A lot's own button leaves the lots listed.
            Ecra.Clica(Botoes(v.FlowLayoutPanel2).Single())
            Assert.Contains("LA1", Botoes(v.FlowLayoutPanel2).Single().Text)

            ' A first item loaded, then another in the same opening: the other's components are listed,
            ' once however often Enter is pressed.
            v.TextBoxCodArtigo.Text = "VIN-2"
            ' Enter is pressed twice, but the rows must not double: VIN-2 needs 30 / 10 = 3 of
            ' VIN-B.
            Ecra.Dispara(v.TextBoxCodArtigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Ecra.Dispara(v.TextBoxCodArtigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"VIN-B|3"}, Linhas(v.DataGridViewComponentes).Select(Function(r) r.Cells("codigo").Value & "|" & r.Cells("Qtd").Value))
            ' The user clicks the grid's empty line, then the item box (which clears the order).
            v.DataGridViewComponentes.CurrentCell = v.DataGridViewComponentes.Rows(v.DataGridViewComponentes.NewRowIndex).Cells(0)
            Ecra.ClicaRato(v.TextBoxCodArtigo)
            v.TextBoxCodArtigo.Text = "VIN-1"
            Ecra.Dispara(v.TextBoxCodArtigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal("Vinagre", v.LabelProdDescArtigo.Text)
            Assert.Equal("VN", v.TextBoxArmazem1.Text)
            ' Per unit of VIN-1: 5 / 10 = 0,5 of VIN-A and 20 / 10 = 2 of VIN-B, shown with a
            ' comma as the decimal sign.
            Assert.Equal({"VIN-A|0,5", "VIN-B|2"}, Linhas(v.DataGridViewComponentes).Select(Function(r) r.Cells("codigo").Value & "|" & r.Cells("Qtd").Value))
            ' Remove, or update with a code typed in the cleared box, before any row is chosen: no row changes.
            Ecra.Clica(v.Button6)
            Ecra.ClicaRato(v.TextBoxCodComponente)
            v.TextBoxCodComponente.Text = "VIN-B"
            Ecra.Clica(v.Button10)
            ' Only the update raises this message, and the grid is left exactly as it was.
            Assert.Contains("Não seleccionou qual a linha a actualizar", ecra.Mensagens)
            Assert.Equal({"VIN-A|0,5", "VIN-B|2"}, Linhas(v.DataGridViewComponentes).Select(Function(r) r.Cells("codigo").Value & "|" & r.Cells("Qtd").Value))

            ' The warehouse picker offers only VN, and its first button is clicked.
            Dim armazens As New List(Of String)
            ecra.AoAbrir(Of FormRst2ArtigosEAN)(Sub(d)
                                                     armazens.AddRange(Botoes(d.FlowLayoutPanelRstArtigosEAN).Select(Function(b) CStr(b.Tag)))
                                                     Botoes(d.FlowLayoutPanelRstArtigosEAN)(0).PerformClick()
                                                 End Sub)
            Ecra.ClicaRato(v.TextBoxArmazem1)
            Assert.Equal({"VN"}, armazens)

            ' A component row updated, removed, and added again (its total quantity entered).
            v.TextBoxQtdArtigo.Text = "4"
            v.DataGridViewComponentes.CurrentCell = Linhas(v.DataGridViewComponentes)(1).Cells(0)
            Ecra.Dispara(v.DataGridViewComponentes, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
            Assert.Equal("VIN-B", v.TextBoxCodComponente.Text)
            ' A total of 12 for an order of 4 is stored per unit: 12 / 4 = 3.
            v.TextBoxQtdComponenteTotal.Text = "12"
            Ecra.Clica(v.Button10)
            Assert.Equal("3", Linhas(v.DataGridViewComponentes)(1).Cells("Qtd").Value)
            ' Row 1 is chosen again before Button6 removes it, which leaves VIN-A alone.
            Ecra.Dispara(v.DataGridViewComponentes, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
            Ecra.Clica(v.Button6)
            Assert.Single(Linhas(v.DataGridViewComponentes))
            v.TextBoxCodComponente.Text = "VIN-B"
            ' Enter on the component code looks the item up and shows its description.
            Ecra.Dispara(v.TextBoxCodComponente, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal("Água", v.LabelProdDescComponente.Text)
            v.TextBoxQtdComponenteTotal.Text = "10"
            Ecra.Clica(v.Button11)
            Assert.Equal(2, Linhas(v.DataGridViewComponentes).Count)

            Assert.Contains("26-PROD", v.ComboBoxSeries.Items.Cast(Of String))
            ' The location list fills only when it drops down, and it offers the pallet locations
            ' L1 and L2.
            Ecra.Dispara(v.ComboBox1, "OnDropDown", EventArgs.Empty)
            Assert.Contains("L1", v.ComboBox1.Items.Cast(Of String))
            Assert.Contains("L2", v.ComboBox1.Items.Cast(Of String))

            ecra.Mensagens.Clear()
            ' Saving with no series gives exactly this one message.
            Ecra.Clica(v.Button13)
            Assert.Equal({"Não Seleccionou nenhuma Série. P.F. Seleccione uma e volte a gravar."}, ecra.Mensagens)
            v.ComboBoxSeries.Text = "26-PROD"
            v.ComboBox1.Text = "L1"
            Ecra.Clica(v.Button13)
            Dim numero = v.TextBoxNumOrdProd.Text
            Assert.Contains(ecra.Mensagens, Function(m) m.Contains("Foi Criada com Sucesso uma Nova Ordem de Produção") AndAlso m.EndsWith(numero))
            ' The new order is released (R), uses series 80 (26-PROD) and has both component
            ' lines.
            Assert.Equal("R", Consulta(Empresa, "select Status from OWOR where DocNum = " & numero))
            Assert.Equal(80, CInt(Consulta(Empresa, "select Series from OWOR where DocNum = " & numero)))
            Assert.Equal(2L, Convert.ToInt64(Consulta(Empresa, "select count(*) from WOR1 w inner join OWOR o on o.DocEntry = w.DocEntry where o.DocNum = " & numero)))
            ' Saving also opens the production screen as a child window, filled with the order's
            ' number, location and quantity.
            Dim p = principal.MdiChildren.OfType(Of FormRst1Producao).Single()
            Assert.Equal({numero, "L1", "4"}, {p.TextBoxRstNumOrdemProducao.Text, p.ComboBox1.Text, p.TextBoxRst2Qtd.Text})
            Assert.Equal("VIN-1", p.LabelRst2CodigoArtigoProduzido.Text)
            ' The quantity handed on after the order's number sets the quantities used.
            Assert.Equal({"2", "10"}, Linhas(p.DataGridView1).Select(Function(r) CStr(r.Cells("QtdUtilizada").Value)))

            ' Button2 closes the order, which sets status L and clears the number box.
            Ecra.Clica(v.Button2)
            Assert.Equal("L", Consulta(Empresa, "select Status from OWOR where DocNum = " & numero))
            Assert.Equal("", v.TextBoxNumOrdProd.Text)
        End Using
    End Sub

    ''' <summary>A released production order of VIN-1 made through the ERP stand-in; its number.</summary>
    Private Shared Function Ordem(ByVal armazem As String) As String
        ' Quantity 4 with 0.5 and 2 per unit, as in VIN-1's bill. The value returned is used as
        ' the order's DocEntry.
        Dim chave = OrdemDeProducao("VIN-1", "VN", 4, {"VIN-A", "VN", 0.5}, {"VIN-B", "VN", 2})
        ' The warehouse is set after the order is created, so the same order can point at V2 or at
        ' a code that does not exist.
        Executa(Empresa, "update OWOR set Warehouse = '" & armazem & "' where DocEntry = " & chave)
        ' Returns DocNum, the number the production screen is given, not the DocEntry.
        Return CStr(Consulta(Empresa, "select DocNum from OWOR where DocEntry = " & chave))
    End Function

    Private Shared Function AbreProducao(ByVal ecra As Ecra) As FormRst1Producao
        Dim principal = Entra(ecra, "admin", "admin")
        principal.Prod_Producao.PerformClick()
        ' Single fails the test unless exactly one production screen is open.
        Return principal.MdiChildren.OfType(Of FormRst1Producao).Single()
    End Function

    <Fact>
    Public Sub Producao_FormularioValidacoesPaleteEDocumentosNoErp()
        Configura()
        Dados()
        Dim numero = Ordem("VN")
        Using ecra As New Ecra
            Dim p = AbreProducao(ecra)
            ' Typing the order number loads the item, its barcode and the order's DocEntry into
            ' the Tag, and picks the pallets the components come from.
            Preenche(p, numero)
            Assert.Equal("VIN-1", p.LabelRst2CodigoArtigoProduzido.Text)
            Assert.Equal("5601234000024", p.LabelRstGeral01GTIN.Text)
            Assert.Equal(CInt(Consulta(Empresa, "select DocEntry from OWOR where DocNum = " & numero)), CInt(p.TextBoxRstNumOrdemProducao.Tag))
            ' VIN-A: 0.5 × 4 = 2 from PAL-A lot LA1. VIN-B: 2 × 4 = 8 from PAL-B lot LB1.
            Assert.Equal({"VIN-A|PAL-A|LA1|2", "VIN-B|PAL-B|LB1|8"},
                         Linhas(p.DataGridView1).Select(Function(r) r.Cells("codigo").Value & "|" & r.Cells("SSCC").Value & "|" & r.Cells("Lote").Value & "|" & r.Cells("QtdUtilizada").Value))

            ' Each missing field says which.
            ecra.Mensagens.Clear()
            ' Each field is emptied alone and restored before the next try, so each click adds one
            ' message in order.
            p.TextBoxRst2Lote.Text = ""
            p.ButtonRstPrint.PerformClick()
            p.TextBoxRst2Lote.Text = "lv1"
            p.ComboBox1.Text = ""
            p.ButtonRstPrint.PerformClick()
            p.ComboBox1.Text = "L9"
            p.DateTimePickerRst2Validade.Value = Now
            p.ButtonRstPrint.PerformClick()
            p.DateTimePickerRst2Validade.Value = New Date(2028, 6, 30)
            p.TextBoxRstLinha.Text = ""
            p.ButtonRstPrint.PerformClick()
            p.TextBoxRstLinha.Text = "Linha 1"
            Assert.Equal({"Insira o Lote", " Falta inserir a Localização ", " Falta inserir a Data de Validade ", "Escolha a Linha de Produçao"}, ecra.Mensagens)

            ' A valid save makes an 18-character SSCC for VIN-1. It writes two pallet lines plus
            ' an issue and a receipt whose comment is that SSCC.
            p.ButtonRstPrint.PerformClick()
            Dim sscc = CStr(Consulta(Empresa, "select strM2003IA_00_SSCC from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo = 'VIN-1'"))
            Assert.Equal(18, sscc.Length)
            Assert.Equal("LV1", Consulta(Empresa, "select strM2003IA_10_Lote from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '" & sscc & "'"))
            Assert.Equal(2L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2004_SSCC_Lin where StrM2003SSCCCab = '" & sscc & "'")))
            Dim saida = CStr(Consulta(Empresa, "select max(DocEntry) from OIGE where Comments = '" & sscc & "'"))
            Dim entrada = CStr(Consulta(Empresa, "select max(DocEntry) from OIGN where Comments = '" & sscc & "'"))
            ' Batch rows of type 60 belong to the issue: one for each component.
            Assert.Equal(2L, Convert.ToInt64(Consulta(Empresa, "select count(*) from IBT1 where BaseType = 60 and BaseEntry = " & saida)))
            Assert.Equal(New Date(2028, 6, 30), CDate(Consulta(Empresa, "select ExpDate from OIBT where ItemCode = 'VIN-1' and BatchNum = 'LV1'")).Date)
            Assert.Equal(saida, Consulta(Empresa, "select max(strM2004DocumentoSAP) from USR_Galranex_M2004_SSCC_Lin where StrM2003SSCCCab = '" & sscc & "'"))
            Assert.Equal(entrada, Consulta(Empresa, "select StrM2003DocumentoSAP from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '" & sscc & "'"))
            ' Source pallets fall by what was used: 100 − 2 = 98 and 500 − 8 = 492.
            Assert.Equal(98.0, Consulta(Empresa, "select fltM2003QtdActual from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = 'PAL-A'"))
            Assert.Equal(492.0, Consulta(Empresa, "select fltM2003QtdActual from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = 'PAL-B'"))
            ' The label window shows the SSCC behind the (00) prefix.
            Assert.Equal("(00)" & sscc, Application.OpenForms.OfType(Of FormRst9Etiqueta1).Single().LabelRstCodBarSSCC.Text)
            Ecra.Espera(2500)

            ' Reversing the pallet issues it and receives its components back with their lots.
            Dim erro As Boolean, texto As String = ""
            ' The reversal posts an issue on series 83 and a receipt on series 84, each with the
            ' SSCC in its comment.
            Call New Obj_RstSAP().EliminaSSCCProd_SAP(sscc, erro, texto)
            Assert.False(erro)
            Dim saidaAcerto = Consulta(Empresa, "select max(DocEntry) from OIGE where Series = 83 and Comments like '%" & sscc & "%'")
            Dim entradaAcerto = Consulta(Empresa, "select max(DocEntry) from OIGN where Series = 84 and Comments like '%" & sscc & "%'")
            ' The issue takes back the finished pallet, VIN-1 lot LV1 quantity 4. The receipt
            ' returns both components with their lots, joined in item order.
            Assert.Equal("VIN-1 LV1 4", Consulta(Empresa, "select b.ItemCode || ' ' || b.BatchNum || ' ' || b.Quantity from IBT1 b where b.BaseType = 60 and b.BaseEntry = " & saidaAcerto))
            Assert.Equal("VIN-A LA1,VIN-B LB1", Consulta(Empresa, "select string_agg(b.ItemCode || ' ' || b.BatchNum, ',' order by b.ItemCode) from IBT1 b where b.BaseType = 59 and b.BaseEntry = " & entradaAcerto))

            ' An order of another warehouse: its pallet is stored there, and a component comes from
            ' the first pallet that holds the quantity used. That component now has no batches.
            Executa(Empresa, "update USR_Galranex_M2003_SSCC_Cab set fltM2003QtdActual = 7 where strM2003IA_00_SSCC = 'PAL-B'; update OITM set ManBtchNum = 'N' where ItemCode = 'VIN-B';" &
                    "insert into USR_Galranex_M2003_SSCC_Cab (strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003ArtigoDescricao, strM2003IA_10_Lote, fltM2003QtdActual, strCodArmazem, StrM2003Localizacao) values ('PAL-B2', 'VIN-B', 'Água', 'LB2', 500, 'VN', 'L2')")
            ' PAL-B is left with 7, below the 8 needed, and VIN-B is no longer batch-managed;
            ' PAL-B2 holds 500 of lot LB2.
            Preenche(p, Ordem("V2"))
            p.ButtonRstPrint.PerformClick()
            Assert.Equal("V2", Consulta(Empresa, "select strCodArmazem from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo = 'VIN-1' and strM2003IA_00_SSCC <> '" & sscc & "'"))
            ' PAL-B is skipped untouched, and PAL-B2 gives 500 − 8 = 492.
            Assert.Equal(7.0, Consulta(Empresa, "select fltM2003QtdActual from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = 'PAL-B'"))
            Assert.Equal(492.0, Consulta(Empresa, "select fltM2003QtdActual from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = 'PAL-B2'"))
            Dim sscc2 = CStr(Consulta(Empresa, "select strM2003IA_00_SSCC from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo = 'VIN-1' and strM2003IA_00_SSCC <> '" & sscc & "'"))
            ' The new pallet's issue takes 8 of VIN-B.
            Assert.Equal(8.0, Consulta(Empresa, "select l.Quantity from IGE1 l inner join OIGE o on o.DocEntry = l.DocEntry where o.Comments = '" & sscc2 & "' and l.ItemCode = 'VIN-B' order by o.DocEntry desc limit 1"))
            Ecra.Espera(2500)

            ' Reversing it: when its batches cannot be read no receipt is posted; done again, the
            ' component without batches comes back with its quantity.
            Dim entradas = Consulta(Empresa, "select count(*) from OIGN")
            Executa(Empresa, "alter view USR_LorraVia_View_ConsultaLinhasSSCCEliminarLotes rename to lotes_fora")
            Try
                ' Called while the view is missing; Finally restores the view whatever the call
                ' does.
                Call New Obj_RstSAP().EliminaSSCCProd_SAP(sscc2, erro, texto)
            Finally
                Executa(Empresa, "alter view lotes_fora rename to USR_LorraVia_View_ConsultaLinhasSSCCEliminarLotes")
            End Try
            Assert.True(erro)
            Assert.Equal(entradas, Consulta(Empresa, "select count(*) from OIGN"))
            ' Retried on the same pallet, the reversal succeeds, so the failed attempt left the
            ' pallet still reversible.
            Call New Obj_RstSAP().EliminaSSCCProd_SAP(sscc2, erro, texto)
            Assert.False(erro)
            ' The VIN-B receipt line on series 84 brings back 8, the quantity that was used.
            Assert.Equal(8.0, Consulta(Empresa, "select l.Quantity from IGN1 l inner join OIGN o on o.DocEntry = l.DocEntry where o.Series = 84 and o.Comments like '%" & sscc2 & "%' and l.ItemCode = 'VIN-B' order by o.DocEntry desc limit 1"))

            ' A pallet that does not exist: an error, and nothing posted.
            ecra.Mensagens.Clear()
            Dim saidas = Consulta(Empresa, "select count(*) from OIGE")
            Call New Obj_RstSAP().EliminaSSCCProd_SAP("NAO-EXISTE", erro, texto)
            Assert.True(erro)
            ' The failure shows no message and is reported only through erro.
            Assert.Empty(ecra.Mensagens)
            Assert.Equal(saidas, Consulta(Empresa, "select count(*) from OIGE"))
        End Using
    End Sub

    <Fact>
    Public Sub Producao_SemStockOuErpRecusaNadaFicaDaPalete()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim p = AbreProducao(ecra)
            ' 7 is less than the 2 × 4 = 8 of VIN-B the order needs.
            Executa(Empresa, "update USR_Galranex_M2003_SSCC_Cab set fltM2003QtdActual = 7 where strM2003IA_00_SSCC = 'PAL-B'")
            Preenche(p, Ordem("VN"))
            ecra.Mensagens.Clear()
            p.ButtonRstPrint.PerformClick()
            Assert.Equal({"Falta Stock em alguns itens"}, ecra.Mensagens)
            ' Stock is restored, so the next save gets past the stock check.
            Executa(Empresa, "update USR_Galranex_M2003_SSCC_Cab set fltM2003QtdActual = 500 where strM2003IA_00_SSCC = 'PAL-B'")

            ' The order's warehouse is unknown to the ERP: the receipt is refused after the issue.
            Dim saidas = Consulta(Empresa, "select count(*) from OIGE")
            Dim linhas = Consulta(Empresa, "select count(*) from USR_Galranex_M2004_SSCC_Lin")
            ' XX is not one of the warehouses created in Dados.
            Preenche(p, Ordem("XX"))
            p.ButtonRstPrint.PerformClick()
            ' The message starts with fixed text and names the warehouse XX.
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("ERRO A DAR ENTRADA DE PROD.ACABAD") AndAlso m.Contains("XX"))
            ' Even though the issue was posted first, no pallet, no pallet line and no issue count
            ' remain.
            Assert.Equal(0L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo = 'VIN-1'")))
            Assert.Equal(linhas, Consulta(Empresa, "select count(*) from USR_Galranex_M2004_SSCC_Lin"))
            Assert.Equal(saidas, Consulta(Empresa, "select count(*) from OIGE"))
            ' After the failure the company object must not be left inside a transaction.
            Assert.False(Module2.oCompany.InTransaction)
        End Using
    End Sub

End Class

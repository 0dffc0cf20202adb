' Tests the warehouse transfer, stock and pallet-opening screens by driving them through Ecra.
' Results are checked by querying the company and system databases directly. Each test first calls
' Configura and then Dados, so the settings and seed rows are reset before the screens open. Abre
' logs in, opens the transfer screen and reads pallet 156012340000000018, so the tests that use it
' begin with that pallet already shown. Message box texts build up in ecra.Mensagens and can be
' cleared between steps.
Imports LORRAVIA

''' <summary>Warehouse transfer, the stock screen and pallet opening.</summary>
Public Class ArmazemTestes

    Private Shared Sub Dados()
        ' Deletes before inserting, so reruns start from the same rows. The seed is item TRF-1,
        ' batch-managed, with 7 on hand in T1 only. Two pallets sit in T1 at C3: ...018 holding 7
        ' and ...025 holding 0. Series 95 is tied to 67, the base type later found on the
        ' transfer's batch rows.
        Executa(Empresa, "delete from OWHS where WhsCode in ('T1', 'T2', 'T3'); insert into OWHS values ('T1', 'Armazém 1'), ('T2', 'Armazém 2'), ('T3', 'Armazém 3');" &
                "delete from OITM where ItemCode = 'TRF-1'; insert into OITM (ItemCode, ItemName, DfltWH, AvgPrice, ManBtchNum) values ('TRF-1', 'Vinagre a granel', 'T1', 0.8, 'Y');" &
                "delete from OITW where ItemCode = 'TRF-1'; insert into OITW values ('TRF-1', 'T1', 7), ('TRF-1', 'T2', 0), ('TRF-1', 'T3', 0);" &
                "delete from NNM1 where Series = 95; insert into NNM1 values (95, 67, '26-PRIMA');" &
                "delete from USR_Galranex_M2005_Lotes where strM2005CodArtigo = 'TRF-1'; insert into USR_Galranex_M2005_Lotes (strM2005Lote, strM2005CodArtigo, dtmM2005DataMaxValidade) values ('LT', 'TRF-1', '2027-05-31');" &
                "delete from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo = 'TRF-1';" &
                "insert into USR_Galranex_M2003_SSCC_Cab (strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003ArtigoDescricao, strM2003IA_10_Lote, fltM2003QtdActual, strCodArmazem, StrM2003Localizacao) values " &
                "('156012340000000018', 'TRF-1', 'Vinagre a granel', 'LT', 7, 'T1', 'C3'), ('156012340000000025', 'TRF-1', 'Vinagre a granel', 'LT', 0, 'T1', 'C3')")
    End Sub

    ''' <summary>
    ''' Single fails the test if the menu opens no transfer form or more than one.
    ''' </summary>
    Private Shared Function Abre(ByVal ecra As Ecra) As FormRst2TranfArmazem
        Dim principal = Entra(ecra, "admin", "admin")
        principal.Arm_TransferenciasArmazem.PerformClick()
        Dim t = principal.MdiChildren.OfType(Of FormRst2TranfArmazem).Single()
        t.TextBoxSSCC.Text = "156012340000000018"
        ' OnKeyDown is protected, so Dispara raises it by reflection. Enter is what makes the form
        ' look up the typed pallet.
        Ecra.Dispara(t.TextBoxSSCC, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Return t
    End Function

    ''' <summary>
    ''' Each button's Tag holds a destination warehouse code.
    ''' </summary>
    Private Shared Function Armazens(ByVal t As FormRst2TranfArmazem) As List(Of Button)
        Return t.FlowLayoutPanelArmazens.Controls.OfType(Of Button).ToList()
    End Function

    <Fact>
    Public Sub Transferencia_PaleteLidaEnfileiradaETransferida()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim t = Abre(ecra)
            Assert.Equal({"TRF-1", "LT", "7", "T1"}, {t.LabelRstCodArtigo.Text, t.LabelRstLote.Text, t.LabelRstQuantidade.Text, t.LabelRstArmazemOrigem.Text})
            ' The origin T1 is left out, so only T2 and T3 are offered. OrderBy keeps button order
            ' out of the check.
            Assert.Equal({"T2", "T3"}, Armazens(t).Select(Function(b) CStr(b.Tag)).OrderBy(Function(c) c))
            ecra.Mensagens.Clear()
            ' Button2 with nothing queued only shows the message.
            Ecra.Clica(t.Button2)
            Assert.Equal({"Não contem itens de Transferencia"}, ecra.Mensagens)

            ' A code of no pallet shows nothing of the pallet read before it.
            t.TextBoxSSCC.Text = "999999999999999999"
            Ecra.Dispara(t.TextBoxSSCC, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            ' An unknown code clears the labels and the destination buttons.
            Assert.Equal({"", "", ""}, {t.LabelRstCodArtigo.Text, t.LabelRstQuantidade.Text, t.LabelRstArmazemOrigem.Text})
            Assert.Empty(Armazens(t))
            t.TextBoxSSCC.Text = "156012340000000018"
            Ecra.Dispara(t.TextBoxSSCC, "OnKeyDown", New KeyEventArgs(Keys.Enter))

            ' Queued once: its warehouse buttons go with it.
            Armazens(t).First(Function(b) CStr(b.Tag) = "T2").PerformClick()
            ' Two rows are the queued pallet plus the grid's new-row line, which Rows.Count
            ' includes.
            Assert.Equal(2, t.DataGridViewSSCCTransferir.Rows.Count)
            Assert.Empty(Armazens(t))
            Ecra.Clica(t.Button2)
            ' After Button2 the pallet row carries the new warehouse and the user who moved it.
            Assert.Equal("T2", Consulta(Empresa, "select strCodArmazem from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '156012340000000018'"))
            Assert.Equal("admin", Consulta(Empresa, "select strM2003UserAlteracao from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '156012340000000018'"))
            ' The transfer is found by its origin in Filler. Max takes the latest one.
            Dim transferencia = Consulta(Empresa, "select max(DocEntry) from OWTR where Filler = 'T1'")
            Assert.Equal(95, CInt(Consulta(Empresa, "select Series from OWTR where DocEntry = " & transferencia)))
            Assert.Equal("TRF-1 7 T2", Consulta(Empresa, "select ItemCode || ' ' || Quantity || ' ' || WhsCode from WTR1 where DocEntry = " & transferencia))
            ' The batch expiry comes from the lot table seeded with 2027-05-31.
            Assert.Equal(New Date(2027, 5, 31), Consulta(Empresa, "select ExpDate from IBT1 where BaseType = 67 and BatchNum = 'LT' and BaseEntry = " & transferencia))
            ' The pallet update is also logged in the system database.
            Assert.True(CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T000_Logs where StrT1000Texto like 'UPDATE dbo.USR_Galranex_M2003_SSCC_Cab SET strCodArmazem = ''T2''%'")) > 0)
            ' A successful transfer empties the queue, leaving only the new-row line.
            Assert.Equal(1, t.DataGridViewSSCCTransferir.Rows.Count)

            ' The ERP refuses (the item is gone): nothing moves.
            t.TextBoxSSCC.Text = "156012340000000018"
            Ecra.Dispara(t.TextBoxSSCC, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Armazens(t).First(Function(b) CStr(b.Tag) = "T3").PerformClick()
            ' The item is removed after queuing, so the ERP refuses the transfer when Button2
            ' runs.
            Executa(Empresa, "delete from OITM where ItemCode = 'TRF-1'")
            Ecra.Clica(t.Button2)
            Assert.Contains("Nao foi possivel Transferir Stock", ecra.Mensagens)
            Assert.Equal("T2", Consulta(Empresa, "select strCodArmazem from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '156012340000000018'"))

            ' After Button3 only the new-row line is left and the labels are blank.
            Ecra.Clica(t.Button3)
            Assert.Equal(1, t.DataGridViewSSCCTransferir.Rows.Count)
            Assert.Equal("", t.LabelRstCodArtigo.Text)
            ' Button1 closes the form.
            Ecra.Clica(t.Button1)
            Assert.True(t.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Transferencia_OrigensDiferentesEPaleteQueNaoMuda()
        Configura()
        Dados()
        ' Puts pallet ...025 in T3 with 3 on hand, so the two queued pallets come from different
        ' warehouses.
        Executa(Empresa, "update USR_Galranex_M2003_SSCC_Cab set fltM2003QtdActual = 3, strCodArmazem = 'T3' where strM2003IA_00_SSCC = '156012340000000025'; update OITW set OnHand = 3 where ItemCode = 'TRF-1' and WhsCode = 'T3'")
        Dim stock = "select string_agg(WhsCode || ' ' || OnHand, ',' order by WhsCode) from OITW where ItemCode = 'TRF-1'"
        Using ecra As New Ecra
            Dim t = Abre(ecra)
            ' Queues ...018, which Abre already read, before reading and queuing ...025.
            Armazens(t).First(Function(b) CStr(b.Tag) = "T2").PerformClick()
            t.TextBoxSSCC.Text = "156012340000000025"
            Ecra.Dispara(t.TextBoxSSCC, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Armazens(t).First(Function(b) CStr(b.Tag) = "T2").PerformClick()

            ' A pallet that cannot be moved: the error is shown, the transfer undone, the queue kept.
            Dim transferencias = Consulta(Empresa, "select count(*) from OWTR")
            ' The check constraint makes the update that moves ...025 into T2 fail partway through
            ' the transfer. Finally drops it even if the click throws, so later tests see the
            ' normal table.
            Executa(Empresa, "alter table USR_Galranex_M2003_SSCC_Cab add constraint teste_palete_fica check (strCodArmazem <> 'T2' or strM2003IA_00_SSCC <> '156012340000000025')")
            Try
                Ecra.Clica(t.Button2)
            Finally
                Executa(Empresa, "alter table USR_Galranex_M2003_SSCC_Cab drop constraint teste_palete_fica")
            End Try
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("Erro: "))
            ' No new document, unchanged stock and no open ERP transaction show the whole transfer
            ' was undone.
            Assert.Equal(transferencias, Consulta(Empresa, "select count(*) from OWTR"))
            Assert.Equal("T1 7,T2 0,T3 3", Consulta(Empresa, stock))
            Assert.False(Module2.oCompany.InTransaction)
            ' Three rows are both pallets, still queued, plus the new-row line.
            Assert.Equal(3, t.DataGridViewSSCCTransferir.Rows.Count)

            ' Transferred again: each pallet leaves its own warehouse.
            Ecra.Clica(t.Button2)
            ' 7 from T1 and 3 from T3 both land in T2, giving 10. This shows each pallet is taken
            ' from its own warehouse.
            Assert.Equal("T1 0,T2 10,T3 0", Consulta(Empresa, stock))
            Assert.Equal(2L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2003_SSCC_Cab where strM2003ArtigoCodigo = 'TRF-1' and strCodArmazem = 'T2'")))
        End Using
    End Sub

    <Fact>
    Public Sub Stocks_PaletesEmStock()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            principal.Arm_ConsultaStocks.PerformClick()
            Dim m = principal.MdiChildren.OfType(Of FormRst1MovimentosArmazem).Single()
            ' The grid may list other items' pallets, so only TRF-1 rows are kept.
            Dim linhas = m.DataGridViewRstMovimentos.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells("strM2003ArtigoCodigo").Value) = "TRF-1").ToList()
            ' Single also shows that the empty pallet ...025 is not listed.
            Assert.Equal("156012340000000018 Vinagre a granel LT 7 T1 C3", String.Join(" ", {"strM2003IA_00_SSCC", "strM2003ArtigoDescricao", "strM2003IA_10_Lote", "fltM2003QtdActual", "strCodArmazem", "StrM2003Localizacao"}.Select(Function(c) linhas.Single().Cells(c).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub AberturaSSCC_CarimbadaComDezoitoCaracteres()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim a As New FormRstAberturaSSCC
            a.Show()
            ' A 17-character code opens nothing. Setting the text alone is enough, with no key
            ' event raised.
            a.TextBoxRstSSCCAbrir.Text = "15601234000000001"
            Assert.Equal("", a.TextBoxRstListaSSCCAbertos.Text)
            ' At 18 characters only that pallet gets an opening date. It is added to the opened
            ' list and the input box is cleared.
            a.TextBoxRstSSCCAbrir.Text = "156012340000000018"
            Assert.False(IsDBNull(Consulta(Empresa, "select dtmM2003Abertura from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '156012340000000018'")))
            Assert.True(IsDBNull(Consulta(Empresa, "select dtmM2003Abertura from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '156012340000000025'")))
            Assert.Contains("156012340000000018", a.TextBoxRstListaSSCCAbertos.Text)
            Assert.Equal("", a.TextBoxRstSSCCAbrir.Text)
        End Using
    End Sub

End Class

Imports LORRAVIA

''' <summary>Shipment: an order's panels and its shipped pallets posted as one delivery note.</summary>
Public Class ExpedicaoTestes

    Private Shared Sub Dados()
        Executa(Empresa, "delete from OWHS where WhsCode in ('EX', 'PL'); insert into OWHS values ('EX', 'Expedição'), ('PL', 'Paletes');" &
                "delete from OITM where ItemCode in ('EXP-1', 'EXP-0', 'PAL'); insert into OITM (ItemCode, ItemName, DfltWH, AvgPrice, ManBtchNum) values " &
                "('EXP-1', 'Vinagre 1L', 'EX', 1, 'Y'), ('EXP-0', 'Vinagre 1L oferta', 'EX', 1, 'Y'), ('PAL', 'Palete', 'PL', 5, 'N');" &
                "delete from OIBT where ItemCode like 'EXP%'; insert into OIBT values ('EXP-0', 'LB', 'EX', 10, '2027-01-31'), ('EXP-1', 'LA', 'EX', 10, '2027-02-28');" &
                "delete from ORDR where DocEntry = 9101; delete from RDR1 where DocEntry = 9101;" &
                "insert into ORDR (DocEntry, DocNum, CardCode, CardName, Address, SlpCode, DocStatus) values (9101, 9101, 'C1', 'Cliente Um', 'Rua B', 3, 'O');" &
                "insert into RDR1 (DocEntry, LineNum, ItemCode, Dscription, Quantity, OpenQty, Price, WhsCode, LineStatus) values " &
                "(9101, 0, 'EXP-1', 'Vinagre 1L', 10, 10, 1, 'EX', 'O'), (9101, 1, 'EXP-1', 'Vinagre 1L', 2, 2, 0, 'EX', 'O');" &
                "delete from NNM1 where Series between 90 and 92; insert into NNM1 values (90, 15, '26-GUIA'), (91, 60, '26-BONUS'), (92, 59, '26-BONUS');" &
                "delete from USR_Galranex_M2011_MovimentosExpedicao_lin where intM2011NumEncomenda = 9101;" &
                "insert into USR_Galranex_M2011_MovimentosExpedicao_lin (intM2011NumEncomenda, intM2011IdEncLin, strM2011SSCC, strM2011CodArtigo, strM2011LoteInterno, fltM2011QtdExpedida, bitM2011Bonus) values " &
                "(9101, 0, 'S1', 'EXP-1', 'LA', 6, false), (9101, 0, 'S2', 'EXP-1', 'LA', 4, false), (9101, 1, 'S4', 'EXP-1', 'LB', 2, true);" &
                "delete from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = 'S3';" &
                "insert into USR_Galranex_M2003_SSCC_Cab (strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003IA_10_Lote, fltM2003QtdActual, strCodArmazem) values ('S3', 'EXP-1', 'LA', 5, 'EX')")
    End Sub

    ''' <summary>
    ''' Logs in, opens the shipment screen and loads order 9101 through Button10; each test here
    ''' starts this way.
    ''' </summary>
    Private Shared Function Abre(ByVal ecra As Ecra) As FormRst1ArmExpedicao
        Dim principal = Entra(ecra, "admin", "admin")
        principal.Exp_Expedicao.PerformClick()
        Dim f = principal.MdiChildren.OfType(Of FormRst1ArmExpedicao).Single()
        f.TextBoxRstNumEncomenda.Text = "9101"
        Ecra.Clica(f.Button10)
        Return f
    End Function

    ''' <summary>
    ''' ButtonRstGravar opens the posting panel. The rest fills in series 90, a plate and 2 pallets
    ''' of the item whose code is put on the pallet label.
    ''' </summary>
    Private Shared Sub Prepara(ByVal f As FormRst1ArmExpedicao, ByVal palete As String)
        Ecra.Clica(f.ButtonRstGravar)
        f.ComboBoxRst2Serie.Text = "90 GUIA"
        f.TextBoxMatricula.Text = "AA-00-BB"
        f.CheckBoxRstPaletes.Checked = True
        f.TextBoxRstQtdPalete.Text = "2"
        ' Nothing in the program fills the pallet item's label; it is set here as the screen holds it.
        f.LabelRstPalete.Text = palete
    End Sub

    <Fact>
    Public Sub Encomenda_PaineisEBotoes()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim f = Abre(ecra)
            ' Once the order is loaded, its number is kept as an integer in the box's Tag.
            Assert.Equal(9101, CInt(f.TextBoxRstNumEncomenda.Tag))
            Assert.Equal("Cliente Um", f.LabelRstNomeCliente.Text)
            Assert.Equal(2, f.FlowLayoutPanelRstLinEnc.Controls.Count)
            ' Each pallet button carries its SSCC in Tag. S3 is stock of the ordered item; S1, S2
            ' and S4 are the shipped movements.
            Assert.Equal({"S3"}, f.FlowLayoutPanelRstSCCStock.Controls.Cast(Of Control).Select(Function(b) CStr(b.Tag)))
            Assert.Equal({"S1", "S2", "S4"}, f.FlowLayoutPanelRstSSCCExpedidos.Controls.Cast(Of Control).Select(Function(b) CStr(b.Tag)))

            Ecra.Clica(f.ButtonRstGravar)
            Assert.True(f.Panel5.Visible)
            ' Of series 90 to 92 only 90 is offered, shown as its number and the name part after
            ' the hyphen.
            Assert.Equal({"90 GUIA"}, f.ComboBoxRst2Serie.Items.Cast(Of String))
            ' Button11 hides the posting panel again, and Button12 hides the maps panel.
            Ecra.Clica(f.Button11)
            Assert.False(f.Panel5.Visible)
            f.PanelGoogleMaps.Visible = True
            Ecra.Clica(f.Button12)
            Assert.False(f.PanelGoogleMaps.Visible)

            ' With Teclado set, a mouse click on the plate box opens the on-screen keyboard; the
            ' queued action closes it with ButtonExit.
            Class_RstGlobais.Teclado = True
            Dim aberto As Boolean
            ecra.AoAbrir(Of FormRst2Keyboard)(Sub(k)
                                                  aberto = True
                                                  k.ButtonExit.PerformClick()
                                              End Sub)
            Ecra.ClicaRato(f.TextBoxMatricula)
            Assert.True(aberto)
        End Using
    End Sub

    <Fact>
    Public Sub Gravar_GuiaComBonusEPaletesOuTudoDesfeito()
        Configura()
        Dados()
        ' Delivery and goods-issue counts before any posting, so the failed attempts can be shown
        ' to add nothing.
        Dim guias = CInt(Consulta(Empresa, "select count(*) from ODLN"))
        Dim saidas = CInt(Consulta(Empresa, "select count(*) from OIGE"))
        Using ecra As New Ecra
            ' No series chosen: the error is shown and the transaction undone.
            Dim f = Abre(ecra)
            Prepara(f, "PAL")
            ' An empty series makes the posting fail with a message starting "Erro: ", and no
            ' transaction is left open.
            f.ComboBoxRst2Serie.Text = ""
            Ecra.Clica(f.Button4)
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("Erro: "))
            Assert.False(Module2.oCompany.InTransaction)

            ' The ERP refuses an unknown pallet item: the bonus movements already added are undone too.
            Prepara(f, "NAO-EXISTE")
            Ecra.Clica(f.Button4)
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("erro - ") AndAlso m.Contains("NAO-EXISTE"))
            Assert.Equal({guias, saidas}, {CInt(Consulta(Empresa, "select count(*) from ODLN")), CInt(Consulta(Empresa, "select count(*) from OIGE"))})
            Assert.False(Module2.oCompany.InTransaction)
        End Using
        ' A fresh Ecra and screen, so the earlier messages and state play no part.
        Using ecra As New Ecra
            Dim f = Abre(ecra)
            Prepara(f, "PAL")
            Ecra.Clica(f.Button4)
            ' The newest delivery is the one just posted; the success message must show its
            ' document number.
            Dim guia = CInt(Consulta(Empresa, "select max(DocEntry) from ODLN"))
            Dim numero = Consulta(Empresa, "select DocNum from ODLN where DocEntry = " & guia)
            Assert.Contains("Documento inserido com sucesso!" & vbCrLf & " Guia Entrega: " & numero, ecra.Mensagens)
            ' The plate goes to U_XX_MTR and the chosen series to the note.
            Assert.Equal("AA-00-BB", Consulta(Empresa, "select U_XX_MTR from ODLN where DocEntry = " & guia))
            Assert.Equal(90, CInt(Consulta(Empresa, "select Series from ODLN where DocEntry = " & guia)))
            ' One note line per order line with the order quantities, 10 and 2 of EXP-1, plus the
            ' 2 pallets in PL.
            Assert.Equal("EXP-1 10 EX,EXP-1 2 EX,PAL 2 PL", Consulta(Empresa, "select string_agg(ItemCode || ' ' || Quantity || ' ' || WhsCode, ',' order by LineNum) from DLN1 where DocEntry = " & guia))
            Assert.Equal("0 LA 10,1 LB 2", Consulta(Empresa, "select string_agg(BaseLinNum || ' ' || BatchNum || ' ' || Quantity, ',' order by BaseLinNum) from IBT1 where BaseType = 15 and BaseEntry = " & guia))
            ' The bonus batch came out of the item ending in 0 and into the sold item, keeping its expiry.
            Assert.Equal("EXP-0 LB 2", Consulta(Empresa, "select b.ItemCode || ' ' || b.BatchNum || ' ' || b.Quantity from IBT1 b inner join OIGE c on c.DocEntry = b.BaseEntry and b.BaseType = 60 where c.Series = 91 order by c.DocEntry desc limit 1"))
            ' The receipt in series 92 for EXP-1 carries 31 January 2027, the expiry of the LB
            ' batch seeded for EXP-0.
            Assert.Equal(New Date(2027, 1, 31), Consulta(Empresa, "select b.ExpDate from IBT1 b inner join OIGN c on c.DocEntry = b.BaseEntry and b.BaseType = 59 where c.Series = 92 and b.ItemCode = 'EXP-1' order by c.DocEntry desc limit 1"))
            ' Counts movements of 9101 that are not marked integrated with this note's key; zero
            ' means every one of them is.
            Assert.Equal(0L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2011_MovimentosExpedicao_lin where intM2011NumEncomenda = 9101 and not (bitM2011Integrado and strM2011DocSAP = '" & guia & "')")))
            ' The order ends closed, and its line panel is empty.
            Assert.Equal("C", Consulta(Empresa, "select DocStatus from ORDR where DocEntry = 9101"))
            Assert.Equal(0, f.FlowLayoutPanelRstLinEnc.Controls.Count)

            ' The order is now closed: a second try says so.
            f.TextBoxRstNumEncomenda.Text = "9101"
            Ecra.Clica(f.Button10)
            Ecra.Clica(f.Button4)
            Assert.Contains("Encomenda já integrada no sistema SAP", ecra.Mensagens)

            ' An order whose first shipped line is already closed: the note holds the open line alone.
            Executa(Empresa, "delete from ORDR where DocEntry = 9102; delete from RDR1 where DocEntry = 9102;" &
                    "insert into ORDR (DocEntry, DocNum, CardCode, CardName, Address, SlpCode, DocStatus) values (9102, 9102, 'C1', 'Cliente Um', 'Rua B', 3, 'O');" &
                    "insert into RDR1 (DocEntry, LineNum, ItemCode, Dscription, Quantity, OpenQty, Price, WhsCode, LineStatus) values " &
                    "(9102, 0, 'EXP-1', 'Vinagre 1L', 4, 0, 1, 'EX', 'C'), (9102, 1, 'EXP-1', 'Vinagre 1L', 3, 3, 1, 'EX', 'O');" &
                    "delete from USR_Galranex_M2011_MovimentosExpedicao_lin where intM2011NumEncomenda = 9102;" &
                    "insert into USR_Galranex_M2011_MovimentosExpedicao_lin (intM2011NumEncomenda, intM2011IdEncLin, strM2011SSCC, strM2011CodArtigo, strM2011LoteInterno, fltM2011QtdExpedida, bitM2011Bonus) values " &
                    "(9102, 0, 'S5', 'EXP-1', 'LA', 4, false), (9102, 1, 'S6', 'EXP-1', 'LA', 3, false)")
            f.TextBoxRstNumEncomenda.Text = "9102"
            Ecra.Clica(f.Button10)
            ' No Prepara here: no pallets and no plate, only series 90.
            Ecra.Clica(f.ButtonRstGravar)
            f.ComboBoxRst2Serie.Text = "90 GUIA"
            Ecra.Clica(f.Button4)
            Assert.Equal("1 EXP-1 3", Consulta(Empresa, "select string_agg(BaseLine || ' ' || ItemCode || ' ' || Quantity, ',') from DLN1 where DocEntry = (select max(DocEntry) from ODLN)"))
        End Using
    End Sub

End Class

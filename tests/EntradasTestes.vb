Imports LORRAVIA

''' <summary>Receipt of raw materials: an order's lines, pallets saved with their SSCC, labels.</summary>
Public Class EntradasTestes

    Private Shared Sub Encomenda()
        Executa(Empresa, "delete from OWHS where WhsCode = 'MP'; insert into OWHS values ('MP', 'Matérias-primas');" &
                "delete from OITM where ItemCode like 'REC%'; insert into OITM (ItemCode, ItemName, DfltWH, ManBtchNum, CodeBars) values ('REC-1', 'Açúcar', 'MP', 'Y', '5601234000017');" &
                "delete from OPOR where DocNum = 9001; delete from POR1 where DocEntry = 9001;" &
                "insert into OPOR (DocEntry, DocNum, CardCode, CardName, Address, Comments, DocStatus) values (9001, 9001, 'F1', 'Fornecedor Um', 'Rua A' || chr(13) || 'Lisboa', 'Entregar de manhã', 'O');" &
                "insert into POR1 (DocEntry, LineNum, ItemCode, Dscription, Quantity, OpenQty, Price, WhsCode, LineStatus, CodeBars) values " &
                "(9001, 0, 'REC-1', 'Açúcar', 50, 50, 1.2, 'MP', 'O', '5601234000017'), (9001, 1, 'REC-1', 'Açúcar', 10, 0, 1.2, 'MP', 'C', ''), " &
                "(9001, 2, 'REC-1', 'Açúcar', 5, 5, 0, 'MP', 'O', ''), (9001, 3, 'REC-1', 'Açúcar', 50, 30, 1.2, 'MP', 'O', '')")
    End Sub

    ''' <summary>
    ''' Logs in as admin and opens the receipt screen from the main window's button. Single fails
    ''' the test if the button opened no such MDI child or more than one.
    ''' </summary>
    Private Shared Function Abre(ByVal ecra As Ecra) As FormRst1Entradas
        Dim principal = Entra(ecra, "admin", "admin")
        principal.Rec_Entradas.PerformClick()
        Return principal.MdiChildren.OfType(Of FormRst1Entradas).Single()
    End Function

    ''' <summary>
    ''' Loads an order the way a user types its number and presses Enter, by raising OnKeyDown on
    ''' the box directly.
    ''' </summary>
    Private Shared Sub CarregaEncomenda(ByVal f As FormRst1Entradas, ByVal numero As String)
        f.TextBoxRstNossaEncomenda.Text = numero
        Ecra.Dispara(f.TextBoxRstNossaEncomenda, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub Encomenda_FornecedorELinhasComoBotoes()
        Configura()
        Encomenda()
        Using ecra As New Ecra
            Dim f = Abre(ecra)
            CarregaEncomenda(f, "9001")
            Assert.Equal("Fornecedor Um", f.LabelRstNomeFornecedor.Text)
            Assert.Equal("Rua A" & vbCrLf & "Lisboa", f.LabelRstMoradaLin1.Text)
            Assert.Equal("Entregar de manhã", f.LabelRstObs.Text)
            Dim linhas = Botoes(f.FlowLayoutPanelRstLinhasEncomenda)
            Assert.Equal(4, linhas.Count)
            Assert.True(linhas(0).Enabled)
            Assert.Equal(Color.Orange, linhas(1).BackColor)
            Assert.False(linhas(1).Enabled)
            Assert.Equal(Color.Red, linhas(2).BackColor)
            Assert.Equal(Color.Yellow, linhas(3).BackColor)

            ' Picking the first line fills the item panel. The destination box joins the warehouse
            ' code and name as "MP - Matérias-primas".
            linhas(0).PerformClick()
            Assert.Equal("REC-1", f.LabelRstCodigoArtigo.Text)
            Assert.Equal("50", f.LabelRstQtdEnc.Text)
            Assert.Equal("MP - Matérias-primas", f.TextBoxRstArmazemDestino.Text)
            Assert.Equal("5601234000017", f.LabelRstGTIN.Text)

            ' A number that is not numeric and a number with no order both leave no line buttons.
            ' The first one also clears the item that was selected before.
            CarregaEncomenda(f, "abc")
            Assert.Empty(Botoes(f.FlowLayoutPanelRstLinhasEncomenda))
            Assert.Equal("", f.LabelRstCodigoArtigo.Text)
            CarregaEncomenda(f, "123456")
            Assert.Empty(Botoes(f.FlowLayoutPanelRstLinhasEncomenda))
        End Using
    End Sub

    <Fact>
    Public Sub Gravar_ValidacoesLinhasSSCCEEntradaMantida()
        Configura()
        Encomenda()
        Using ecra As New Ecra
            Dim f = Abre(ecra)
            CarregaEncomenda(f, "9001")
            Botoes(f.FlowLayoutPanelRstLinhasEncomenda)(0).PerformClick()
            ' Cleared so the list holds only this test's save attempts and can be compared by
            ' position.
            ecra.Mensagens.Clear()
            ' Each missing field stops the save with its message.
            ecra.Respostas.Enqueue(DialogResult.OK)
            ' The queued OK answers the location question. The save still goes on to report the
            ' missing document type, so this press yields two messages.
            f.ButtonRstGrava.PerformClick()
            Assert.Equal({" Falta Inserir a Localização, Deseja Gravar sem Localização? ", " Falta Escolher o Tipo de Documento "}, ecra.Mensagens)
            ' From here each press fills one more field and expects the message for the next
            ' missing one: document number, then supplier batch, then expiry date, then quantity.
            f.ComboBox1.Text = "A1"
            f.TextBoxRstTiposDocumento.Text = "Guia Remessa"
            f.ButtonRstGrava.PerformClick()
            f.TextBoxRstNumDocumento.Text = "GR 15"
            f.ButtonRstGrava.PerformClick()
            f.TextBoxRstLoteFor.Text = "lf7"
            f.ButtonRstGrava.PerformClick()
            f.DateTimePickerRstDataValidade.Value = New Date(2027, 3, 31)
            f.ButtonRstGrava.PerformClick()
            ' Skip(2) drops the first press's two messages, leaving one message per later press.
            Assert.Equal({" Falta Inserir o Numero do Documento ", " Falta inserir o Lote do Fornecedor ", " Falta inserir a Data de Validade ", " Falta inserir a Quantidade "}, ecra.Mensagens.Skip(2))
            ' A quantity that is no number stops the save too, before the entry's header is written.
            Dim cabecalhos = Consulta(Empresa, "select count(*) from USR_Galranex_M2001_EntradasCab")
            ' A quantity that is not a number gives the same message as an empty one.
            f.TextBoxRstQtdSSCC.Text = "vinte"
            f.ButtonRstGrava.PerformClick()
            Assert.Equal(" Falta inserir a Quantidade ", ecra.Mensagens.Last())
            ' The header count read before this press must not change, and no receipt line for
            ' order 9001 may exist yet.
            Assert.Equal(cabecalhos, Consulta(Empresa, "select count(*) from USR_Galranex_M2001_EntradasCab"))
            Assert.Equal(0L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2002_EntradasLin where intM2002NumEncomenda = 9001")))

            f.TextBoxRstQtdSSCC.Text = "20"
            ' Answering Cancel to the confirmation still writes no receipt line.
            ecra.Respostas.Enqueue(DialogResult.Cancel)
            f.ButtonRstGrava.PerformClick()
            Assert.Equal(0L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2002_EntradasLin where intM2002NumEncomenda = 9001")))

            ' Yes confirms the save. With Yes the test then finds FormRst9Etiqueta2, while No in
            ' the large-label test gives FormRst9Etiqueta1.
            ecra.Respostas.Enqueue(DialogResult.Yes)
            f.ButtonRstGrava.PerformClick()
            Dim entrada = f.LabelRstNumEntrada.Text
            Dim sscc = f.LabelRstSSCC.Text
            ' 17 digits starting with 05601234, followed by one check digit.
            Assert.Equal(18, sscc.Length)
            Assert.StartsWith("05601234", sscc)
            ' GS1 mod-10 check digit: the first 17 digits are read from the rightmost, weighted 3,
            ' 1, 3 and so on. A soma of 87 gives (10 - 7) mod 10 = 3, and a soma of 90 gives 0
            ' rather than 10.
            Dim soma = Enumerable.Range(0, 17).Sum(Function(i) Val(sscc(16 - i)) * If(i Mod 2 = 0, 3, 1))
            Assert.Equal((10 - soma Mod 10) Mod 10, Val(sscc(17)))
            ' The pallet header records the item and the current quantity of 20 that was typed.
            Assert.Equal("REC-1", Consulta(Empresa, "select strM2003ArtigoCodigo from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '" & sscc & "'"))
            Assert.Equal(20.0, Consulta(Empresa, "select fltM2003QtdActual from USR_Galranex_M2003_SSCC_Cab where strM2003IA_00_SSCC = '" & sscc & "'"))
            Assert.Equal("MP", Consulta(Empresa, "select strM2002CodArmazem from USR_Galranex_M2002_EntradasLin where strM2002SSCC = '" & sscc & "'"))
            ' The supplier batch typed as lf7 is stored upper-cased as LF7, with the chosen date
            ' as its maximum validity.
            Assert.Equal(New Date(2027, 3, 31), Consulta(Empresa, "select dtmM2005DataMaxValidade from USR_Galranex_M2005_Lotes where strM2005Lote = 'LF7' and strM2005CodArtigo = 'REC-1'"))
            ' The entry number on screen must match the stored header row that the shown header id
            ' points to.
            Assert.Equal(entrada, CStr(Consulta(Empresa, "select intM2001NumEntrada from USR_Galranex_M2001_EntradasCab where intM2001IdCab = " & f.LabelRstIdCab.Text)))
            Assert.Equal("(00)" & sscc, Application.OpenForms.OfType(Of FormRst9Etiqueta2).Single().LabelRstCodBarSSCC.Text)

            ' A second pallet of the same entry keeps its number and gets the next SSCC.
            Ecra.Espera(2500)
            ' A second pallet of 10 on the same open entry.
            f.TextBoxRstQtdSSCC.Text = "10"
            ecra.Respostas.Enqueue(DialogResult.Yes)
            f.ButtonRstGrava.PerformClick()
            Assert.Equal(entrada, f.LabelRstNumEntrada.Text)
            ' Only the first 17 digits are compared, since the check digit changes with them. For
            ' example, a serial ending 0041 is followed by one ending 0042.
            Assert.Equal(CLng(sscc.Substring(0, 17)) + 1, CLng(f.LabelRstSSCC.Text.Substring(0, 17)))
            Assert.Equal(2, Botoes(f.FlowLayoutPanelRstSSCCRecepcionados).Count)
            ' Both pallets share one header row for the entry number.
            Assert.Equal(1L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2001_EntradasCab where intM2001NumEntrada = " & entrada)))
            Ecra.Espera(2500)

            ' Cancel clears the screen; the nonconformities dialog opens with the item; exit closes.
            Botoes(f.FlowLayoutPanelRstLinhasEncomenda)(0).PerformClick()
            Dim artigo As String = Nothing
            ' Registered before the click because the dialog is modal: the click does not return
            ' until the dialog closes. The Ecra timer runs this action meanwhile, reading the item
            ' label and closing the dialog with Button1.
            ecra.AoAbrir(Of FormRst2Inconformidades)(Sub(d)
                                                         artigo = d.LabelRstConformidadesCodArtigo.Text
                                                         d.Button1.PerformClick()
                                                     End Sub)
            Ecra.Clica(f.ButtonRstImprimir)
            Assert.Equal("REC-1", artigo)
            ' Cancel empties the order number, the line buttons and the item panel.
            f.ButtonCancela.PerformClick()
            Assert.Equal("", f.TextBoxRstNossaEncomenda.Text)
            Assert.Empty(Botoes(f.FlowLayoutPanelRstLinhasEncomenda))
            Assert.Equal("", f.LabelRstCodigoArtigo.Text)
            ' Exit may either dispose or hide the form; both count as closed.
            f.ButtonRstSair.PerformClick()
            Assert.True(f.IsDisposed OrElse Not f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EtiquetaGrande_ImpressaNaImpressoraPorDefeito()
        Configura()
        Encomenda()
        ' CUPS writes the PDF in the home that the system gives the user, whatever HOME says.
        Dim pasta = IO.Path.Combine(Corre("getent", "passwd " & Environment.UserName).Split(":"c)(5), "PDF")
        ' Counts the PDFs already in the folder, so that only a new file proves the print; a
        ' missing folder counts as zero.
        Dim antes = If(IO.Directory.Exists(pasta), IO.Directory.GetFiles(pasta).Length, 0)
        Using ecra As New Ecra
            Dim f = Abre(ecra)
            CarregaEncomenda(f, "9001")
            Botoes(f.FlowLayoutPanelRstLinhasEncomenda)(0).PerformClick()
            f.ComboBox1.Text = "A1"
            f.TextBoxRstTiposDocumento.Text = "Guia Remessa"
            f.TextBoxRstNumDocumento.Text = "GR 16"
            f.TextBoxRstLoteFor.Text = "LF8"
            f.DateTimePickerRstDataValidade.Value = New Date(2027, 4, 30)
            f.TextBoxRstQtdSSCC.Text = "5"
            ' Answering No selects the large label, FormRst9Etiqueta1.
            ecra.Respostas.Enqueue(DialogResult.No)
            f.ButtonRstGrava.PerformClick()
            Dim etiqueta = Application.OpenForms.OfType(Of FormRst9Etiqueta1).Single()
            ' The expiry shows as yyMMdd, so 30 April 2027 becomes 270430. The SSCC label carries
            ' the (00) prefix.
            Assert.Equal({"REC-1", "270430", "LF8", "5", "(00)" & f.LabelRstSSCC.Text},
                         {etiqueta.LabelRstCodArtigo.Text, etiqueta.LabelRstDataValidade.Text, etiqueta.LabelRstLote.Text, etiqueta.LabelRstQtd.Text, etiqueta.LabelRstCodBarSSCC.Text})
            ' By the end of this wait the label form must have closed or hidden itself.
            Ecra.Espera(2500)
            Assert.True(etiqueta.IsDisposed OrElse Not etiqueta.Visible)
        End Using
        ' The PDF appears outside the test process. The folder is polled every 200 ms for up to 20
        ' s until it holds more files than before; the assert then fails if no new file came.
        Dim fim = Now.AddSeconds(20)
        While Now < fim AndAlso (Not IO.Directory.Exists(pasta) OrElse IO.Directory.GetFiles(pasta).Length = antes)
            Threading.Thread.Sleep(200)
        End While
        Assert.True(IO.Directory.GetFiles(pasta).Length > antes)
    End Sub

End Class

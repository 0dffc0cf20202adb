Imports LORRAVIA

''' <summary>Quality: lot analyses, and the physical-chemical specifications table.</summary>
Public Class QualidadeTestes

    Private Shared Sub Dados()
        Executa(Empresa, "delete from USR_Galranex_T2015_QualidadeTiposLote; insert into USR_Galranex_T2015_QualidadeTiposLote values ('VT01', 'Vinagre tinto', '24 meses', 'LLLL'), ('VB01', 'Vinagre branco', '18 meses', 'LLLL');" &
                "delete from USR_Galranex_T2016_EspecificacoesFQ; insert into USR_Galranex_T2016_EspecificacoesFQ (StrParametro, StrCodTipoLote, FltValorMin, FltValorMax, StrObs, BitBA) values " &
                "('Acidez', 'VT01', 6, 7.5, 'g/100ml', true), ('pH', 'VT01', 2.5, 3.2, '', false), ('Acidez', 'VB01', 5, 6, '', true);" &
                "delete from USR_Galranex_M2020_QualidadeAnalisesLoteLin; delete from USR_Galranex_M2019_QualidadeAnalisesLoteCab")
    End Sub

    ''' <summary>
    ''' Escolhe selects the first item whose text starts with the prefix, so "VT01" matches "VT01 -
    ''' Vinagre tinto". If nothing matches, FindIndex gives -1, and setting SelectedIndex to -1
    ''' clears the selection instead of failing.
    ''' </summary>
    Private Shared Sub Escolhe(ByVal caixa As ComboBox, ByVal texto As String)
        caixa.SelectedIndex = caixa.Items.Cast(Of Object).ToList().FindIndex(Function(i) CStr(i).StartsWith(texto))
    End Sub

    <Fact>
    Public Sub AnalisesFQ_ProdutoParametroValoresGravadosEConsultados()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            principal.AnalisesFQToolStripMenuItem.PerformClick()
            ' The menu click opens the screen as an MDI child of the main window. Single fails the
            ' test if it opened none or more than one.
            Dim q = principal.MdiChildren.OfType(Of FormRst2QualidadeBA).Single()
            ' The product list is only filled when the drop-down opens, so the event is raised
            ' before the items are checked or chosen.
            Ecra.Dispara(q.ComboBoxTipoProduto, "OnDropDown", EventArgs.Empty)
            Assert.Contains("VT01 - Vinagre tinto", q.ComboBoxTipoProduto.Items.Cast(Of String))
            Escolhe(q.ComboBoxTipoProduto, "VT01")
            ' Choosing a type fills description, validity and lot mask from the VT01 row that
            ' Dados inserts.
            Assert.Equal({"Vinagre tinto", "24 meses", "LLLL"}, {q.LabelDescricao.Text, q.LabelValidade.Text, q.LabelMascaraLote.Text})
            Ecra.Dispara(q.ComboBoxParametro, "OnDropDown", EventArgs.Empty)
            ' Only VT01's parameters are listed, Acidez then pH. VB01's Acidez row does not
            ' appear.
            Assert.Equal({"Acidez", "pH"}, q.ComboBoxParametro.Items.Cast(Of String))
            Escolhe(q.ComboBoxParametro, "Acidez")
            ' The limits show with a decimal comma: the stored 7.5 reads "7,5", and the
            ' observation comes from the same Acidez/VT01 row.
            Assert.Equal({"6", "7,5", "g/100ml"}, {q.TextBoxMin.Text, q.TextBoxMax.Text, q.TextBoxObs.Text})

            ' A missing field says which; the first save creates the header, each save a line.
            ecra.Mensagens.Clear()
            ' The first click has no lot; the second has a lot but no value. Each click stops at
            ' the first missing field, which gives the two messages in that order.
            q.ButtonGravaParametro.PerformClick()
            q.ComboBoxLote.Text = "0105"
            q.ButtonGravaParametro.PerformClick()
            Assert.Equal({"Falta seleccionar o Lote", "Falta seleccionar o Valor, Caso não Exista valor, p.f. insira 0"}, ecra.Mensagens)
            q.TextBoxValor.Text = "6,8"
            q.ButtonGravaParametro.PerformClick()
            Escolhe(q.ComboBoxParametro, "pH")
            q.TextBoxValor.Text = "2,9"
            q.ButtonGravaParametro.PerformClick()
            ' Both saves are for VT01 lot 0105, so they share one header, each adding one line.
            Assert.Equal(1L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_M2019_QualidadeAnalisesLoteCab")))
            ' The values typed as "6,8" and "2,9" are stored as numbers and read back with a
            ' decimal point. The lines are aggregated in parameter order, so the text is fixed.
            Assert.Equal("Acidez 6.8,pH 2.9", Consulta(Empresa, "select string_agg(StrCodParametro || ' ' || FltValor, ',' order by StrCodParametro) from USR_Galranex_M2020_QualidadeAnalisesLoteLin"))
            Assert.Single(Linhas(q.DataGridViewListaAnalises))
            Assert.Equal(2, Linhas(q.DataGridViewListaParametrosAnalise).Count)

            ' Nova starts another analysis, marked BA; its row shows green and lists its own parameters.
            ' (The first is moved an hour back: analyses are told apart to the minute.)
            Executa(Empresa, "update USR_Galranex_M2019_QualidadeAnalisesLoteCab set DtmDataHora = DtmDataHora - interval '1 hour'")
            q.ButtonNova.PerformClick()
            ' After Nova the id label reads "0", meaning no analysis is loaded until the next save
            ' creates one.
            Assert.Equal("0", q.LabelIdAnalise.Text)
            Ecra.Dispara(q.ComboBoxTipoProduto, "OnDropDown", EventArgs.Empty)
            Escolhe(q.ComboBoxTipoProduto, "VT01")
            q.ComboBoxLote.Text = "0105"
            Escolhe(q.ComboBoxParametro, "Acidez")
            q.TextBoxValor.Text = "7"
            ' BA is set on this analysis only; the earlier one was saved without it.
            q.CheckBoxBA.Checked = True
            q.ButtonGravaParametro.PerformClick()
            Dim analises = Linhas(q.DataGridViewListaAnalises)
            Assert.Equal(2, analises.Count)
            ' The newest analysis is listed first, so row 0 is the BA one just saved, painted
            ' LightGreen. Row 1 is the earlier analysis.
            Assert.Equal(Color.LightGreen, analises(0).DefaultCellStyle.BackColor)
            q.DataGridViewListaAnalises.CurrentCell = analises(1).Cells(0)
            ' Clicking row 1 loads the older analysis: its id is the smallest IntId, and its grid
            ' again holds its two parameters, not the single one of the BA analysis.
            Ecra.Dispara(q.DataGridViewListaAnalises, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
            Assert.Equal(CStr(Consulta(Empresa, "select min(IntId) from USR_Galranex_M2019_QualidadeAnalisesLoteCab")), q.LabelIdAnalise.Text)
            Assert.Equal(2, Linhas(q.DataGridViewListaParametrosAnalise).Count)

            ' Another product chosen after that analysis: the parameter saved starts its own analysis.
            Escolhe(q.ComboBoxTipoProduto, "VB01")
            q.ComboBoxLote.Text = "0200"
            ' The parameter is set by text rather than by Escolhe; VB01 has an Acidez
            ' specification in Dados.
            q.ComboBoxParametro.Text = "Acidez"
            q.TextBoxValor.Text = "5,5"
            q.ButtonGravaParametro.PerformClick()
            ' In IntId order, the third header is VB01 0200. Saving after switching product did
            ' not add a line to the selected VT01 analysis.
            Assert.Equal("VT01 0105,VT01 0105,VB01 0200", Consulta(Empresa, "select string_agg(StrCodTipoLote || ' ' || StrLote, ',' order by IntId) from USR_Galranex_M2019_QualidadeAnalisesLoteCab"))
        End Using
    End Sub

    <Fact>
    Public Sub EspecificacoesFQ_NavegarGravarLimparEliminar()
        Configura()
        Dados()
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            principal.EspecificaçõesFQToolStripMenuItem.PerformClick()
            ' Specifications are found by type as the only instance among the MDI children, like
            ' the analysis screen above.
            Dim f = principal.MdiChildren.OfType(Of FormRstTabEspecificacoesFQ).Single()
            Dim ids = {"Acidez VT01", "pH VT01", "Acidez VB01"}
            ' Button1, Button3, Button4 and Button2 act as first, next, last and previous. The
            ' order they walk matches Dados' insert order: Acidez VT01, pH VT01, Acidez VB01. So
            ' last then previous lands on pH VT01.
            f.Button1.PerformClick()
            Assert.Equal(ids(0), f.ComboBoxParametro.Text & " " & f.ComboBoxTipoProduto.Text)
            f.Button3.PerformClick()
            Assert.Equal(ids(1), f.ComboBoxParametro.Text & " " & f.ComboBoxTipoProduto.Text)
            f.Button4.PerformClick()
            Assert.Equal(ids(2), f.ComboBoxParametro.Text & " " & f.ComboBoxTipoProduto.Text)
            f.Button2.PerformClick()
            Assert.Equal(ids(1), f.ComboBoxParametro.Text & " " & f.ComboBoxTipoProduto.Text)

            ' Save updates the row shown, then clears.
            f.TextBoxMax.Text = "3,3"
            ' Button5 saves over the pH row on screen: "3,3" is stored as 3.3, and the id box is
            ' emptied afterwards.
            f.Button5.PerformClick()
            Assert.Equal(3.3, Consulta(Empresa, "select FltValorMax from USR_Galranex_T2016_EspecificacoesFQ where StrParametro = 'pH'"))
            Assert.Equal("", f.TextBoxId.Text)

            ecra.Mensagens.Clear()
            ' With the form cleared, the first save lacks the parameter. The second has Densidade
            ' but no product, so each message appears once, in that order.
            f.Button5.PerformClick()
            f.ComboBoxParametro.Text = "Densidade"
            f.Button5.PerformClick()
            Assert.Equal({"Nao inseriu o Parametro, P.F. insira e volte a gravar.", "Nao inseriu a Produto , P.F. insira e volte a gravar."}, ecra.Mensagens)
            f.ComboBoxTipoProduto.Text = "VB01"
            f.TextBoxMin.Text = "1"
            f.TextBoxMax.Text = "1,1"
            ' With parameter, product and limits filled and no id shown, the save creates exactly
            ' one Densidade/VB01 row.
            f.Button5.PerformClick()
            Assert.Equal(1L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_T2016_EspecificacoesFQ where StrParametro = 'Densidade' and StrCodTipoLote = 'VB01'")))

            ' The product drop-down lists the type codes alone, such as "VT01", unlike the
            ' analysis screen's "code - description".
            Ecra.Dispara(f.ComboBoxTipoProduto, "OnDropDown", EventArgs.Empty)
            Assert.Contains("VT01", f.ComboBoxTipoProduto.Items.Cast(Of String))
            f.ComboBoxTipoProduto.Text = "VB01"
            ' The parameter drop-down is filtered by the product text VB01: its existing Acidez
            ' plus the Densidade just added.
            Ecra.Dispara(f.ComboBoxParametro, "OnDropDown", EventArgs.Empty)
            Assert.Equal({"Acidez", "Densidade"}, f.ComboBoxParametro.Items.Cast(Of String))

            ' Densidade was inserted last, so Button4 (last) now shows it.
            f.Button4.PerformClick()
            Assert.Equal("Densidade", f.ComboBoxParametro.Text)
            ' The Yes is queued before Button7 so the deletion's question is answered and the
            ' Densidade row is removed.
            ecra.Respostas.Enqueue(DialogResult.Yes)
            f.Button7.PerformClick()
            Assert.Equal(0L, Convert.ToInt64(Consulta(Empresa, "select count(*) from USR_Galranex_T2016_EspecificacoesFQ where StrParametro = 'Densidade'")))
            f.Button4.PerformClick()
            ' After moving to the last row, Button6 empties the id, parameter and maximum boxes.
            f.Button6.PerformClick()
            Assert.Equal({"", "", ""}, {f.TextBoxId.Text, f.ComboBoxParametro.Text, f.TextBoxMax.Text})
        End Using
    End Sub

End Class

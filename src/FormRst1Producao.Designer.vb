<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst1Producao

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LabelRst2CodigoArtigoProduzido = New System.Windows.Forms.Label()
        Me.LabelRst2DescArtProd = New System.Windows.Forms.Label()
        Me.LabelProducao1 = New System.Windows.Forms.Label()
        Me.TextBoxRstNumOrdemProducao = New System.Windows.Forms.TextBox()
        Me.LabelProducao2 = New System.Windows.Forms.Label()
        Me.TextBoxRst2Lote = New System.Windows.Forms.TextBox()
        Me.LabelProducao3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LabelProducao4 = New System.Windows.Forms.Label()
        Me.DateTimePickerRst2Validade = New System.Windows.Forms.DateTimePicker()
        Me.LabelProducao5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelProducao6 = New System.Windows.Forms.Label()
        Me.TextBoxRst2Qtd = New System.Windows.Forms.TextBox()
        Me.LabelProducao7 = New System.Windows.Forms.Label()
        Me.TextBoxRstLinha = New System.Windows.Forms.TextBox()
        Me.LabelProducao8 = New System.Windows.Forms.Label()
        Me.TextBoxRst2CodArmazem = New System.Windows.Forms.TextBox()
        Me.CheckBoxEtiquetaPequena = New System.Windows.Forms.CheckBox()
        Me.ButtonRstPrint = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PanelRSTParametrosSSCC = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelRstGeral00SSCC = New System.Windows.Forms.Label()
        Me.LabelRstGeral01GTIN = New System.Windows.Forms.Label()
        Me.LabelRstGeral02EAN = New System.Windows.Forms.Label()
        Me.LabelRstGeral03 = New System.Windows.Forms.Label()
        Me.LabelRstGeral04 = New System.Windows.Forms.Label()
        Me.LabelRstGeral10Lote = New System.Windows.Forms.Label()
        Me.LabelRstGeral11DataProducao = New System.Windows.Forms.Label()
        Me.LabelRstGeral13DataEmbalagem = New System.Windows.Forms.Label()
        Me.LabelRstGeral14 = New System.Windows.Forms.Label()
        Me.LabelRstGeral15DataMinValidade = New System.Windows.Forms.Label()
        Me.LabelRstGeral16 = New System.Windows.Forms.Label()
        Me.LabelRstGeral17DataMaxValidade = New System.Windows.Forms.Label()
        Me.LabelRstGeral18 = New System.Windows.Forms.Label()
        Me.LabelRstGeral19 = New System.Windows.Forms.Label()
        Me.LabelRstGeral20VarianteProduto = New System.Windows.Forms.Label()
        Me.LabelRstGeral21NumeroSerie = New System.Windows.Forms.Label()
        Me.LabelRstGeral22HIBCC = New System.Windows.Forms.Label()
        Me.LabelRstGeral30Quantidade = New System.Windows.Forms.Label()
        Me.LabelRstGeral31 = New System.Windows.Forms.Label()
        Me.LabelRstGeral32 = New System.Windows.Forms.Label()
        Me.LabelRstGeral33 = New System.Windows.Forms.Label()
        Me.LabelRstGeral34 = New System.Windows.Forms.Label()
        Me.LabelRstGeral35 = New System.Windows.Forms.Label()
        Me.LabelRstGeral36 = New System.Windows.Forms.Label()
        Me.LabelRstGeral400NumRequesicao = New System.Windows.Forms.Label()
        Me.LabelRstGeral401NumConsignacao = New System.Windows.Forms.Label()
        Me.LabelRstGeral402NumEncomenda = New System.Windows.Forms.Label()
        Me.LabelRstGeral403CodRota = New System.Windows.Forms.Label()
        Me.LabelRstGeral41 = New System.Windows.Forms.Label()
        Me.LabelRstGeral422PaisOrigem = New System.Windows.Forms.Label()
        Me.LabelRstGeralArtigoId = New System.Windows.Forms.Label()
        Me.LabelRstGeralCodLocalArm = New System.Windows.Forms.Label()
        Me.LabelRstGeralCodTipoMovimento = New System.Windows.Forms.Label()
        Me.LabelRstGeralCodigoArtigo = New System.Windows.Forms.Label()
        Me.LabelRstGeralDataRegisto = New System.Windows.Forms.Label()
        Me.LabelRstGeralEstadoSSCC = New System.Windows.Forms.Label()
        Me.LabelRstGeralLinhaProducao = New System.Windows.Forms.Label()
        Me.LabelRstGeralModulo = New System.Windows.Forms.Label()
        Me.LabelRstGeralNatureza = New System.Windows.Forms.Label()
        Me.LabelRstGeralQuantidadeActual = New System.Windows.Forms.Label()
        Me.LabelRstGeralQuantidadeInicial = New System.Windows.Forms.Label()
        Me.LabelRstGeralSSCCMisto = New System.Windows.Forms.Label()
        Me.LabelRstGeralTipoSSCC = New System.Windows.Forms.Label()
        Me.TimerPause = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPrint = New System.Windows.Forms.Timer(Me.components)
        Me.Timeretiquetapequena = New System.Windows.Forms.Timer(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRSTParametrosSSCC.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelRst2CodigoArtigoProduzido
        '
        Me.LabelRst2CodigoArtigoProduzido.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRst2CodigoArtigoProduzido.Location = New System.Drawing.Point(12, 9)
        Me.LabelRst2CodigoArtigoProduzido.Name = "LabelRst2CodigoArtigoProduzido"
        Me.LabelRst2CodigoArtigoProduzido.Size = New System.Drawing.Size(160, 24)
        '
        'LabelRst2DescArtProd
        '
        Me.LabelRst2DescArtProd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelRst2DescArtProd.Location = New System.Drawing.Point(180, 9)
        Me.LabelRst2DescArtProd.Name = "LabelRst2DescArtProd"
        Me.LabelRst2DescArtProd.Size = New System.Drawing.Size(500, 24)
        '
        'LabelProducao1
        '
        Me.LabelProducao1.Location = New System.Drawing.Point(12, 48)
        Me.LabelProducao1.Name = "LabelProducao1"
        Me.LabelProducao1.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao1.Text = "Ordem de Produção"
        '
        'TextBoxRstNumOrdemProducao
        '
        Me.TextBoxRstNumOrdemProducao.Location = New System.Drawing.Point(140, 45)
        Me.TextBoxRstNumOrdemProducao.Name = "TextBoxRstNumOrdemProducao"
        Me.TextBoxRstNumOrdemProducao.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxRstNumOrdemProducao.TabIndex = 0
        '
        'LabelProducao2
        '
        Me.LabelProducao2.Location = New System.Drawing.Point(12, 78)
        Me.LabelProducao2.Name = "LabelProducao2"
        Me.LabelProducao2.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao2.Text = "Lote"
        '
        'TextBoxRst2Lote
        '
        Me.TextBoxRst2Lote.Location = New System.Drawing.Point(140, 75)
        Me.TextBoxRst2Lote.Name = "TextBoxRst2Lote"
        Me.TextBoxRst2Lote.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxRst2Lote.TabIndex = 1
        '
        'LabelProducao3
        '
        Me.LabelProducao3.Location = New System.Drawing.Point(12, 108)
        Me.LabelProducao3.Name = "LabelProducao3"
        Me.LabelProducao3.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao3.Text = "Localização"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(140, 105)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox1.TabIndex = 2
        '
        'LabelProducao4
        '
        Me.LabelProducao4.Location = New System.Drawing.Point(12, 138)
        Me.LabelProducao4.Name = "LabelProducao4"
        Me.LabelProducao4.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao4.Text = "Validade"
        '
        'DateTimePickerRst2Validade
        '
        Me.DateTimePickerRst2Validade.Location = New System.Drawing.Point(140, 135)
        Me.DateTimePickerRst2Validade.Name = "DateTimePickerRst2Validade"
        Me.DateTimePickerRst2Validade.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerRst2Validade.TabIndex = 3
        '
        'LabelProducao5
        '
        Me.LabelProducao5.Location = New System.Drawing.Point(12, 168)
        Me.LabelProducao5.Name = "LabelProducao5"
        Me.LabelProducao5.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao5.Text = "Data de Produção"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(140, 165)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 4
        '
        'LabelProducao6
        '
        Me.LabelProducao6.Location = New System.Drawing.Point(12, 198)
        Me.LabelProducao6.Name = "LabelProducao6"
        Me.LabelProducao6.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao6.Text = "Quantidade"
        '
        'TextBoxRst2Qtd
        '
        Me.TextBoxRst2Qtd.Location = New System.Drawing.Point(140, 195)
        Me.TextBoxRst2Qtd.Name = "TextBoxRst2Qtd"
        Me.TextBoxRst2Qtd.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxRst2Qtd.TabIndex = 5
        '
        'LabelProducao7
        '
        Me.LabelProducao7.Location = New System.Drawing.Point(12, 228)
        Me.LabelProducao7.Name = "LabelProducao7"
        Me.LabelProducao7.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao7.Text = "Linha de Produção"
        '
        'TextBoxRstLinha
        '
        Me.TextBoxRstLinha.Location = New System.Drawing.Point(140, 225)
        Me.TextBoxRstLinha.Name = "TextBoxRstLinha"
        Me.TextBoxRstLinha.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxRstLinha.TabIndex = 6
        '
        'LabelProducao8
        '
        Me.LabelProducao8.Location = New System.Drawing.Point(12, 258)
        Me.LabelProducao8.Name = "LabelProducao8"
        Me.LabelProducao8.Size = New System.Drawing.Size(120, 20)
        Me.LabelProducao8.Text = "Armazém"
        '
        'TextBoxRst2CodArmazem
        '
        Me.TextBoxRst2CodArmazem.Location = New System.Drawing.Point(140, 255)
        Me.TextBoxRst2CodArmazem.Name = "TextBoxRst2CodArmazem"
        Me.TextBoxRst2CodArmazem.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxRst2CodArmazem.TabIndex = 7
        '
        'CheckBoxEtiquetaPequena
        '
        Me.CheckBoxEtiquetaPequena.Location = New System.Drawing.Point(140, 285)
        Me.CheckBoxEtiquetaPequena.Name = "CheckBoxEtiquetaPequena"
        Me.CheckBoxEtiquetaPequena.Size = New System.Drawing.Size(200, 20)
        Me.CheckBoxEtiquetaPequena.TabIndex = 8
        Me.CheckBoxEtiquetaPequena.Text = "Etiqueta Pequena"
        '
        'ButtonRstPrint
        '
        Me.ButtonRstPrint.Image = Global.LORRAVIA.My.Resources.Resources.Save
        Me.ButtonRstPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonRstPrint.Location = New System.Drawing.Point(140, 315)
        Me.ButtonRstPrint.Name = "ButtonRstPrint"
        Me.ButtonRstPrint.Size = New System.Drawing.Size(200, 40)
        Me.ButtonRstPrint.TabIndex = 9
        Me.ButtonRstPrint.Text = "Gravar"
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.Location = New System.Drawing.Point(360, 45)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(620, 400)
        Me.DataGridView1.TabIndex = 10
        '
        'PanelRSTParametrosSSCC
        '
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral00SSCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral01GTIN)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral02EAN)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral03)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral04)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral10Lote)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral11DataProducao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral13DataEmbalagem)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral14)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral15DataMinValidade)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral16)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral17DataMaxValidade)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral18)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral19)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral20VarianteProduto)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral21NumeroSerie)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral22HIBCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral30Quantidade)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral31)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral32)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral33)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral34)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral35)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral36)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral400NumRequesicao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral401NumConsignacao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral402NumEncomenda)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral403CodRota)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral41)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral422PaisOrigem)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralArtigoId)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralCodLocalArm)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralCodTipoMovimento)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralCodigoArtigo)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralDataRegisto)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralEstadoSSCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralLinhaProducao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralModulo)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralNatureza)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQuantidadeActual)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQuantidadeInicial)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralSSCCMisto)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralTipoSSCC)
        Me.PanelRSTParametrosSSCC.Location = New System.Drawing.Point(12, 460)
        Me.PanelRSTParametrosSSCC.Name = "PanelRSTParametrosSSCC"
        Me.PanelRSTParametrosSSCC.Size = New System.Drawing.Size(46, 29)
        Me.PanelRSTParametrosSSCC.Visible = False
        '
        'LabelRstGeral00SSCC
        '
        Me.LabelRstGeral00SSCC.AutoSize = True
        Me.LabelRstGeral00SSCC.Name = "LabelRstGeral00SSCC"
        Me.LabelRstGeral00SSCC.Text = "SSCC"
        '
        'LabelRstGeral01GTIN
        '
        Me.LabelRstGeral01GTIN.AutoSize = True
        Me.LabelRstGeral01GTIN.Name = "LabelRstGeral01GTIN"
        Me.LabelRstGeral01GTIN.Text = "GTIN"
        '
        'LabelRstGeral02EAN
        '
        Me.LabelRstGeral02EAN.AutoSize = True
        Me.LabelRstGeral02EAN.Name = "LabelRstGeral02EAN"
        Me.LabelRstGeral02EAN.Text = "EAN"
        '
        'LabelRstGeral03
        '
        Me.LabelRstGeral03.AutoSize = True
        Me.LabelRstGeral03.Name = "LabelRstGeral03"
        Me.LabelRstGeral03.Text = "03-"
        '
        'LabelRstGeral04
        '
        Me.LabelRstGeral04.AutoSize = True
        Me.LabelRstGeral04.Name = "LabelRstGeral04"
        Me.LabelRstGeral04.Text = "04-"
        '
        'LabelRstGeral10Lote
        '
        Me.LabelRstGeral10Lote.AutoSize = True
        Me.LabelRstGeral10Lote.Name = "LabelRstGeral10Lote"
        Me.LabelRstGeral10Lote.Text = "Lote"
        '
        'LabelRstGeral11DataProducao
        '
        Me.LabelRstGeral11DataProducao.AutoSize = True
        Me.LabelRstGeral11DataProducao.Name = "LabelRstGeral11DataProducao"
        Me.LabelRstGeral11DataProducao.Text = "DataProdução"
        '
        'LabelRstGeral13DataEmbalagem
        '
        Me.LabelRstGeral13DataEmbalagem.AutoSize = True
        Me.LabelRstGeral13DataEmbalagem.Name = "LabelRstGeral13DataEmbalagem"
        Me.LabelRstGeral13DataEmbalagem.Text = "DataEmbalagem"
        '
        'LabelRstGeral14
        '
        Me.LabelRstGeral14.AutoSize = True
        Me.LabelRstGeral14.Name = "LabelRstGeral14"
        Me.LabelRstGeral14.Text = "14-"
        '
        'LabelRstGeral15DataMinValidade
        '
        Me.LabelRstGeral15DataMinValidade.AutoSize = True
        Me.LabelRstGeral15DataMinValidade.Name = "LabelRstGeral15DataMinValidade"
        Me.LabelRstGeral15DataMinValidade.Text = "DataMinValidade"
        '
        'LabelRstGeral16
        '
        Me.LabelRstGeral16.AutoSize = True
        Me.LabelRstGeral16.Name = "LabelRstGeral16"
        Me.LabelRstGeral16.Text = "16-"
        '
        'LabelRstGeral17DataMaxValidade
        '
        Me.LabelRstGeral17DataMaxValidade.AutoSize = True
        Me.LabelRstGeral17DataMaxValidade.Name = "LabelRstGeral17DataMaxValidade"
        Me.LabelRstGeral17DataMaxValidade.Text = "DataMaxValidade"
        '
        'LabelRstGeral18
        '
        Me.LabelRstGeral18.AutoSize = True
        Me.LabelRstGeral18.Name = "LabelRstGeral18"
        Me.LabelRstGeral18.Text = "18-"
        '
        'LabelRstGeral19
        '
        Me.LabelRstGeral19.AutoSize = True
        Me.LabelRstGeral19.Name = "LabelRstGeral19"
        Me.LabelRstGeral19.Text = "19-"
        '
        'LabelRstGeral20VarianteProduto
        '
        Me.LabelRstGeral20VarianteProduto.AutoSize = True
        Me.LabelRstGeral20VarianteProduto.Name = "LabelRstGeral20VarianteProduto"
        Me.LabelRstGeral20VarianteProduto.Text = "20-VarianteProduto"
        '
        'LabelRstGeral21NumeroSerie
        '
        Me.LabelRstGeral21NumeroSerie.AutoSize = True
        Me.LabelRstGeral21NumeroSerie.Name = "LabelRstGeral21NumeroSerie"
        Me.LabelRstGeral21NumeroSerie.Text = "21-NumeroSerie"
        '
        'LabelRstGeral22HIBCC
        '
        Me.LabelRstGeral22HIBCC.AutoSize = True
        Me.LabelRstGeral22HIBCC.Name = "LabelRstGeral22HIBCC"
        Me.LabelRstGeral22HIBCC.Text = "22-HIBCC"
        '
        'LabelRstGeral30Quantidade
        '
        Me.LabelRstGeral30Quantidade.AutoSize = True
        Me.LabelRstGeral30Quantidade.Name = "LabelRstGeral30Quantidade"
        Me.LabelRstGeral30Quantidade.Text = "30-Qtd"
        '
        'LabelRstGeral31
        '
        Me.LabelRstGeral31.AutoSize = True
        Me.LabelRstGeral31.Name = "LabelRstGeral31"
        Me.LabelRstGeral31.Text = "31-"
        '
        'LabelRstGeral32
        '
        Me.LabelRstGeral32.AutoSize = True
        Me.LabelRstGeral32.Name = "LabelRstGeral32"
        Me.LabelRstGeral32.Text = "32-"
        '
        'LabelRstGeral33
        '
        Me.LabelRstGeral33.AutoSize = True
        Me.LabelRstGeral33.Name = "LabelRstGeral33"
        Me.LabelRstGeral33.Text = "33-"
        '
        'LabelRstGeral34
        '
        Me.LabelRstGeral34.AutoSize = True
        Me.LabelRstGeral34.Name = "LabelRstGeral34"
        Me.LabelRstGeral34.Text = "34-"
        '
        'LabelRstGeral35
        '
        Me.LabelRstGeral35.AutoSize = True
        Me.LabelRstGeral35.Name = "LabelRstGeral35"
        Me.LabelRstGeral35.Text = "35-"
        '
        'LabelRstGeral36
        '
        Me.LabelRstGeral36.AutoSize = True
        Me.LabelRstGeral36.Name = "LabelRstGeral36"
        Me.LabelRstGeral36.Text = "36-"
        '
        'LabelRstGeral400NumRequesicao
        '
        Me.LabelRstGeral400NumRequesicao.AutoSize = True
        Me.LabelRstGeral400NumRequesicao.Name = "LabelRstGeral400NumRequesicao"
        Me.LabelRstGeral400NumRequesicao.Text = "400-NumRequesicao"
        '
        'LabelRstGeral401NumConsignacao
        '
        Me.LabelRstGeral401NumConsignacao.AutoSize = True
        Me.LabelRstGeral401NumConsignacao.Name = "LabelRstGeral401NumConsignacao"
        Me.LabelRstGeral401NumConsignacao.Text = "401-NumConsignacao"
        '
        'LabelRstGeral402NumEncomenda
        '
        Me.LabelRstGeral402NumEncomenda.AutoSize = True
        Me.LabelRstGeral402NumEncomenda.Name = "LabelRstGeral402NumEncomenda"
        Me.LabelRstGeral402NumEncomenda.Text = "402-NumEncomenda"
        '
        'LabelRstGeral403CodRota
        '
        Me.LabelRstGeral403CodRota.AutoSize = True
        Me.LabelRstGeral403CodRota.Name = "LabelRstGeral403CodRota"
        Me.LabelRstGeral403CodRota.Text = "403-CodRota"
        '
        'LabelRstGeral41
        '
        Me.LabelRstGeral41.AutoSize = True
        Me.LabelRstGeral41.Name = "LabelRstGeral41"
        Me.LabelRstGeral41.Text = "41-"
        '
        'LabelRstGeral422PaisOrigem
        '
        Me.LabelRstGeral422PaisOrigem.AutoSize = True
        Me.LabelRstGeral422PaisOrigem.Name = "LabelRstGeral422PaisOrigem"
        Me.LabelRstGeral422PaisOrigem.Text = "422-PaisOrigem"
        '
        'LabelRstGeralArtigoId
        '
        Me.LabelRstGeralArtigoId.AutoSize = True
        Me.LabelRstGeralArtigoId.Name = "LabelRstGeralArtigoId"
        Me.LabelRstGeralArtigoId.Text = "ArtigoId"
        '
        'LabelRstGeralCodLocalArm
        '
        Me.LabelRstGeralCodLocalArm.AutoSize = True
        Me.LabelRstGeralCodLocalArm.Name = "LabelRstGeralCodLocalArm"
        Me.LabelRstGeralCodLocalArm.Text = "CodLocalizacaoArm"
        '
        'LabelRstGeralCodTipoMovimento
        '
        Me.LabelRstGeralCodTipoMovimento.AutoSize = True
        Me.LabelRstGeralCodTipoMovimento.Name = "LabelRstGeralCodTipoMovimento"
        Me.LabelRstGeralCodTipoMovimento.Text = "CodTipoMovimento"
        '
        'LabelRstGeralCodigoArtigo
        '
        Me.LabelRstGeralCodigoArtigo.AutoSize = True
        Me.LabelRstGeralCodigoArtigo.Name = "LabelRstGeralCodigoArtigo"
        Me.LabelRstGeralCodigoArtigo.Text = "CodigoArtigo"
        '
        'LabelRstGeralDataRegisto
        '
        Me.LabelRstGeralDataRegisto.AutoSize = True
        Me.LabelRstGeralDataRegisto.Name = "LabelRstGeralDataRegisto"
        Me.LabelRstGeralDataRegisto.Text = "DataRegisto"
        '
        'LabelRstGeralEstadoSSCC
        '
        Me.LabelRstGeralEstadoSSCC.AutoSize = True
        Me.LabelRstGeralEstadoSSCC.Name = "LabelRstGeralEstadoSSCC"
        Me.LabelRstGeralEstadoSSCC.Text = "EstadoSSCC"
        '
        'LabelRstGeralLinhaProducao
        '
        Me.LabelRstGeralLinhaProducao.AutoSize = True
        Me.LabelRstGeralLinhaProducao.Name = "LabelRstGeralLinhaProducao"
        Me.LabelRstGeralLinhaProducao.Text = "LinhaProducao"
        '
        'LabelRstGeralModulo
        '
        Me.LabelRstGeralModulo.AutoSize = True
        Me.LabelRstGeralModulo.Name = "LabelRstGeralModulo"
        Me.LabelRstGeralModulo.Text = "Modulo"
        '
        'LabelRstGeralNatureza
        '
        Me.LabelRstGeralNatureza.AutoSize = True
        Me.LabelRstGeralNatureza.Name = "LabelRstGeralNatureza"
        Me.LabelRstGeralNatureza.Text = "Natureza"
        '
        'LabelRstGeralQuantidadeActual
        '
        Me.LabelRstGeralQuantidadeActual.AutoSize = True
        Me.LabelRstGeralQuantidadeActual.Name = "LabelRstGeralQuantidadeActual"
        Me.LabelRstGeralQuantidadeActual.Text = "QuantidadeActual"
        '
        'LabelRstGeralQuantidadeInicial
        '
        Me.LabelRstGeralQuantidadeInicial.AutoSize = True
        Me.LabelRstGeralQuantidadeInicial.Name = "LabelRstGeralQuantidadeInicial"
        Me.LabelRstGeralQuantidadeInicial.Text = "QuantidadeInicial"
        '
        'LabelRstGeralSSCCMisto
        '
        Me.LabelRstGeralSSCCMisto.AutoSize = True
        Me.LabelRstGeralSSCCMisto.Name = "LabelRstGeralSSCCMisto"
        Me.LabelRstGeralSSCCMisto.Text = "True"
        '
        'LabelRstGeralTipoSSCC
        '
        Me.LabelRstGeralTipoSSCC.AutoSize = True
        Me.LabelRstGeralTipoSSCC.Name = "LabelRstGeralTipoSSCC"
        Me.LabelRstGeralTipoSSCC.Text = "TipoSSCC"
        '
        'TimerPrint
        '
        Me.TimerPrint.Interval = 2000
        '
        'Timeretiquetapequena
        '
        Me.Timeretiquetapequena.Interval = 2000
        '
        'FormRst1Producao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 500)
        Me.Controls.Add(Me.LabelRst2CodigoArtigoProduzido)
        Me.Controls.Add(Me.LabelRst2DescArtProd)
        Me.Controls.Add(Me.LabelProducao1)
        Me.Controls.Add(Me.TextBoxRstNumOrdemProducao)
        Me.Controls.Add(Me.LabelProducao2)
        Me.Controls.Add(Me.TextBoxRst2Lote)
        Me.Controls.Add(Me.LabelProducao3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LabelProducao4)
        Me.Controls.Add(Me.DateTimePickerRst2Validade)
        Me.Controls.Add(Me.LabelProducao5)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.LabelProducao6)
        Me.Controls.Add(Me.TextBoxRst2Qtd)
        Me.Controls.Add(Me.LabelProducao7)
        Me.Controls.Add(Me.TextBoxRstLinha)
        Me.Controls.Add(Me.LabelProducao8)
        Me.Controls.Add(Me.TextBoxRst2CodArmazem)
        Me.Controls.Add(Me.CheckBoxEtiquetaPequena)
        Me.Controls.Add(Me.ButtonRstPrint)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelRSTParametrosSSCC)
        Me.Name = "FormRst1Producao"
        Me.Text = "Produção"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRSTParametrosSSCC.ResumeLayout(False)
        Me.PanelRSTParametrosSSCC.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelRst2CodigoArtigoProduzido As System.Windows.Forms.Label
    Friend WithEvents LabelRst2DescArtProd As System.Windows.Forms.Label
    Friend WithEvents LabelProducao1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstNumOrdemProducao As System.Windows.Forms.TextBox
    Friend WithEvents LabelProducao2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRst2Lote As System.Windows.Forms.TextBox
    Friend WithEvents LabelProducao3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelProducao4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerRst2Validade As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelProducao5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelProducao6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRst2Qtd As System.Windows.Forms.TextBox
    Friend WithEvents LabelProducao7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstLinha As System.Windows.Forms.TextBox
    Friend WithEvents LabelProducao8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRst2CodArmazem As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxEtiquetaPequena As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonRstPrint As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PanelRSTParametrosSSCC As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelRstGeral00SSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral01GTIN As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral02EAN As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral03 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral04 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral10Lote As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral11DataProducao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral13DataEmbalagem As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral14 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral15DataMinValidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral16 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral17DataMaxValidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral18 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral19 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral20VarianteProduto As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral21NumeroSerie As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral22HIBCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral30Quantidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral31 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral32 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral33 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral34 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral35 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral36 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral400NumRequesicao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral401NumConsignacao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral402NumEncomenda As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral403CodRota As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral41 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral422PaisOrigem As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralArtigoId As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodLocalArm As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodTipoMovimento As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodigoArtigo As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDataRegisto As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralEstadoSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralLinhaProducao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralModulo As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralNatureza As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidadeActual As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidadeInicial As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralSSCCMisto As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralTipoSSCC As System.Windows.Forms.Label
    Friend WithEvents TimerPause As System.Windows.Forms.Timer
    Friend WithEvents TimerPrint As System.Windows.Forms.Timer
    Friend WithEvents Timeretiquetapequena As System.Windows.Forms.Timer
End Class

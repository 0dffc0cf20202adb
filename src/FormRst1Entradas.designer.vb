Partial Class FormRst1Entradas
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique utilizando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst1Entradas))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TextBoxRstTiposDocumento = New System.Windows.Forms.ComboBox
        Me.TextBoxNumFornecedor = New System.Windows.Forms.TextBox
        Me.TextBoxDocEntry = New System.Windows.Forms.TextBox
        Me.PanelRSTParametrosSSCC = New System.Windows.Forms.Panel
        Me.LabelRstGeralSSCCMisto = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LabelRstGeral04 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelRstGeral03 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.LabelRstGeral17DataMaxValidade = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.LabelRstGeral15DataMinValidade = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LabelRstGeral30Quantidade = New System.Windows.Forms.Label
        Me.LabelRstGeral22HIBCC = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.LabelRstGeral21NumeroSerie = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.LabelRstGeral20VarianteProduto = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.LabelRstGeral37QtdUnidades = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.LabelRstGeralNatureza = New System.Windows.Forms.Label
        Me.LabelRstGeralEstadoSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralTipoSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralLinhaProducao = New System.Windows.Forms.Label
        Me.LabelRstGeralContemLinhasSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralUser = New System.Windows.Forms.Label
        Me.LabelRstGeralDataRegisto = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.LabelRstGeralPeso = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.LabelRstGeralCodTipoMovimento = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.LabelRstGeralCodLocalArm = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.LabelRstGeralQtdUnPorCaixa = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.LabelRstGeralQuantidadeEmUnidades = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.LabelRstGeralQuantidadeActual = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.LabelRstGeralQuantidadeReservada = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.LabelRstGeralQuantidadeInicial = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.LabelRstGeralModulo = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.LabelRstGeral422PaisOrigem = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.LabelRstGeral403CodRota = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.LabelRstGeral402NumEncomenda = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.LabelRstGeral401NumConsignacao = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.LabelRstGeral400NumRequesicao = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.LabelRstGeral41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.LabelRstGeral36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.LabelRstGeral35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.LabelRstGeral34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.LabelRstGeral33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.LabelRstGeral32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.LabelRstGeral31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LabelRstGeral19 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.LabelRstGeral18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LabelRstGeral16 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.LabelRstGeral14 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.LabelRstGeral13DataEmbalagem = New System.Windows.Forms.Label
        Me.LabelRstGeral11DataProducao = New System.Windows.Forms.Label
        Me.LabelRstGeral10Lote = New System.Windows.Forms.Label
        Me.LabelRstGeral02EAN = New System.Windows.Forms.Label
        Me.LabelRstGeral01GTIN = New System.Windows.Forms.Label
        Me.LabelRstGeral00SSCC = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelRstGeralArtigoId = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelRstGeralDescrição = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelRstGeralCodigoArtigo = New System.Windows.Forms.Label
        Me.TextBoxRstDepartamento = New System.Windows.Forms.TextBox
        Me.LabelRstNumFornecedor = New System.Windows.Forms.Label
        Me.LabelRstDepartamento = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanelRstSSCCRecepcionados = New System.Windows.Forms.FlowLayoutPanel
        Me.LabelDataEntrega = New System.Windows.Forms.Label
        Me.GroupBoxRstNossaEncomenda = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ButtonRstImprimir = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LabelRstSSCC = New System.Windows.Forms.Label
        Me.LabelRstArtigoId = New System.Windows.Forms.Label
        Me.LabelRstNat = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LabelRstDesc1 = New System.Windows.Forms.Label
        Me.LabelRstDesc2 = New System.Windows.Forms.Label
        Me.LabelRstArmazemEntrada = New System.Windows.Forms.Label
        Me.LabelRstGTIN = New System.Windows.Forms.Label
        Me.LabelRstDesc3 = New System.Windows.Forms.Label
        Me.LabelRstCodTaxaIva = New System.Windows.Forms.Label
        Me.LabelRstTaxaIva = New System.Windows.Forms.Label
        Me.LabelRstIdLinEnc = New System.Windows.Forms.Label
        Me.LabelRstPreçoUn = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelRstIdDepartamento = New System.Windows.Forms.Label
        Me.LabelRstIdTipoDocumento = New System.Windows.Forms.Label
        Me.LabelRstDescCab = New System.Windows.Forms.Label
        Me.LabelRstCondPag = New System.Windows.Forms.Label
        Me.LabelRstIdCab = New System.Windows.Forms.Label
        Me.TextBoxRstArmazemDestino = New System.Windows.Forms.TextBox
        Me.TextBoxRstDeposito = New System.Windows.Forms.TextBox
        Me.TextBoxRstQtdSSCC = New System.Windows.Forms.TextBox
        Me.TextBoxRstLoteFor = New System.Windows.Forms.TextBox
        Me.LabelRstQtdSat = New System.Windows.Forms.Label
        Me.LabelRstQtdPend = New System.Windows.Forms.Label
        Me.LabelRstNumLinha = New System.Windows.Forms.Label
        Me.LabelRstQtdAcomulado = New System.Windows.Forms.Label
        Me.LabelRstQtdEnc = New System.Windows.Forms.Label
        Me.DateTimePickerRstDataValidade = New System.Windows.Forms.DateTimePicker
        Me.LabelRstCodigoArtigo = New System.Windows.Forms.Label
        Me.LabelPendente = New System.Windows.Forms.Label
        Me.LabelSatisfeito = New System.Windows.Forms.Label
        Me.LabelQtdEnc = New System.Windows.Forms.Label
        Me.LabelRstLoteInterno = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelDep = New System.Windows.Forms.Label
        Me.LabelQtdSSCC = New System.Windows.Forms.Label
        Me.LabelAcumulado = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelCodigoArtigo = New System.Windows.Forms.Label
        Me.FlowLayoutPanelRstLinhasEncomenda = New System.Windows.Forms.FlowLayoutPanel
        Me.LabelRstDataEntrega = New System.Windows.Forms.Label
        Me.DateTimePickerRst = New System.Windows.Forms.DateTimePicker
        Me.TextBoxRstNumDocumento = New System.Windows.Forms.TextBox
        Me.TextBoxRstMatricula = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelRstCodigoPostal = New System.Windows.Forms.Label
        Me.LabelRstMoradaLin2 = New System.Windows.Forms.Label
        Me.LabelRstMoradaLin1 = New System.Windows.Forms.Label
        Me.LabelRstNomeFornecedor = New System.Windows.Forms.Label
        Me.LabelObs = New System.Windows.Forms.Label
        Me.LabelRstObs = New System.Windows.Forms.Label
        Me.TextBoxRstNossaEncomenda = New System.Windows.Forms.TextBox
        Me.LabelData = New System.Windows.Forms.Label
        Me.LabelTipoDocumento = New System.Windows.Forms.Label
        Me.LabelNumDocumento = New System.Windows.Forms.Label
        Me.LabelRstMatricula = New System.Windows.Forms.Label
        Me.LabelRstDocEntrada = New System.Windows.Forms.Label
        Me.LabelRstNumEntrada = New System.Windows.Forms.Label
        Me.LabelRstNossaEncomenda = New System.Windows.Forms.Label
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.LabelRstDescrição = New System.Windows.Forms.Label
        Me.LabelRstMensagemBD = New System.Windows.Forms.Label
        Me.CheckBoxRstConfirmaEncomenda = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonRstGrava = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ButtonCancela = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ButtonRstSair = New System.Windows.Forms.Button
        Me.ButtonRstTools = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonRstPesquisa = New System.Windows.Forms.Button
        Me.ButtonRstUser = New System.Windows.Forms.Button
        Me.ButtonRstEncomenda = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.TimerPrint = New System.Windows.Forms.Timer(Me.components)
        Me.Timeretiquetapequena = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.PanelRSTParametrosSSCC.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxRstNossaEncomenda.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(789, 480)
        Me.SplitContainer1.SplitterDistance = 714
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxRstTiposDocumento)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxNumFornecedor)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxDocEntry)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PanelRSTParametrosSSCC)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxRstDepartamento)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstNumFornecedor)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstDepartamento)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelDataEntrega)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBoxRstNossaEncomenda)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstDataEntrega)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePickerRst)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxRstNumDocumento)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxRstMatricula)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBoxRstNossaEncomenda)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelData)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelTipoDocumento)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelNumDocumento)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstMatricula)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstDocEntrada)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstNumEntrada)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelRstNossaEncomenda)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(714, 480)
        Me.SplitContainer2.SplitterDistance = 446
        Me.SplitContainer2.TabIndex = 0
        '
        'TextBoxRstTiposDocumento
        '
        Me.TextBoxRstTiposDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstTiposDocumento.FormattingEnabled = True
        Me.TextBoxRstTiposDocumento.Items.AddRange(New Object() {"Guia Transporte", "Guia Remessa", "Factura", "Venda Dinheiro"})
        Me.TextBoxRstTiposDocumento.Location = New System.Drawing.Point(608, 93)
        Me.TextBoxRstTiposDocumento.Name = "TextBoxRstTiposDocumento"
        Me.TextBoxRstTiposDocumento.Size = New System.Drawing.Size(101, 21)
        Me.TextBoxRstTiposDocumento.TabIndex = 17
        '
        'TextBoxNumFornecedor
        '
        Me.TextBoxNumFornecedor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumFornecedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNumFornecedor.Location = New System.Drawing.Point(608, 149)
        Me.TextBoxNumFornecedor.Name = "TextBoxNumFornecedor"
        Me.TextBoxNumFornecedor.Size = New System.Drawing.Size(101, 26)
        Me.TextBoxNumFornecedor.TabIndex = 16
        Me.TextBoxNumFornecedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDocEntry
        '
        Me.TextBoxDocEntry.Location = New System.Drawing.Point(135, 9)
        Me.TextBoxDocEntry.Name = "TextBoxDocEntry"
        Me.TextBoxDocEntry.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxDocEntry.TabIndex = 15
        Me.TextBoxDocEntry.Visible = False
        '
        'PanelRSTParametrosSSCC
        '
        Me.PanelRSTParametrosSSCC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelRSTParametrosSSCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralSSCCMisto)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label63)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label58)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label12)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label13)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral04)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label18)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral03)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label17)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label16)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label19)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label20)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral17DataMaxValidade)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label29)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral15DataMinValidade)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label23)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral30Quantidade)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral22HIBCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label31)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label30)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral21NumeroSerie)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label28)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral20VarianteProduto)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label26)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral37QtdUnidades)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label38)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralNatureza)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralEstadoSSCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralTipoSSCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralLinhaProducao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralContemLinhasSSCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralUser)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralDataRegisto)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label4)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label3)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label2)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label57)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralPeso)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label56)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralCodTipoMovimento)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label55)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralCodLocalArm)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label54)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQtdUnPorCaixa)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label53)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQuantidadeEmUnidades)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label52)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQuantidadeActual)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label51)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQuantidadeReservada)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label50)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralQuantidadeInicial)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label49)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralModulo)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label48)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral422PaisOrigem)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label47)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label46)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label45)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral403CodRota)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label44)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral402NumEncomenda)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label43)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral401NumConsignacao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label42)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral400NumRequesicao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label41)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral41)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label40)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label39)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral36)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label37)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral35)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label36)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral34)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label35)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral33)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label34)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral32)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label33)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral31)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label32)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral19)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label25)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral18)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label24)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral16)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label27)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral14)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label22)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label21)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral13DataEmbalagem)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral11DataProducao)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral10Lote)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral02EAN)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral01GTIN)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeral00SSCC)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label11)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralArtigoId)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label10)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralDescrição)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.Label7)
        Me.PanelRSTParametrosSSCC.Controls.Add(Me.LabelRstGeralCodigoArtigo)
        Me.PanelRSTParametrosSSCC.Location = New System.Drawing.Point(18, 86)
        Me.PanelRSTParametrosSSCC.Name = "PanelRSTParametrosSSCC"
        Me.PanelRSTParametrosSSCC.Size = New System.Drawing.Size(46, 29)
        Me.PanelRSTParametrosSSCC.TabIndex = 14
        Me.PanelRSTParametrosSSCC.Visible = False
        '
        'LabelRstGeralSSCCMisto
        '
        Me.LabelRstGeralSSCCMisto.AutoSize = True
        Me.LabelRstGeralSSCCMisto.Location = New System.Drawing.Point(387, 364)
        Me.LabelRstGeralSSCCMisto.Name = "LabelRstGeralSSCCMisto"
        Me.LabelRstGeralSSCCMisto.Size = New System.Drawing.Size(29, 13)
        Me.LabelRstGeralSSCCMisto.TabIndex = 7
        Me.LabelRstGeralSSCCMisto.Text = "True"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label63.Location = New System.Drawing.Point(262, 364)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(60, 13)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "SSCCMisto"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(216, 25)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Parametros de SSCC"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label12.Location = New System.Drawing.Point(3, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "00-SSCC"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label13.Location = New System.Drawing.Point(3, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "01-GTIN"
        '
        'LabelRstGeral04
        '
        Me.LabelRstGeral04.AutoSize = True
        Me.LabelRstGeral04.Location = New System.Drawing.Point(115, 87)
        Me.LabelRstGeral04.Name = "LabelRstGeral04"
        Me.LabelRstGeral04.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral04.TabIndex = 0
        Me.LabelRstGeral04.Text = "04-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label18.Location = New System.Drawing.Point(3, 87)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "04-"
        '
        'LabelRstGeral03
        '
        Me.LabelRstGeral03.AutoSize = True
        Me.LabelRstGeral03.Location = New System.Drawing.Point(115, 74)
        Me.LabelRstGeral03.Name = "LabelRstGeral03"
        Me.LabelRstGeral03.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral03.TabIndex = 0
        Me.LabelRstGeral03.Text = "03-"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label17.Location = New System.Drawing.Point(3, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "03-"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label16.Location = New System.Drawing.Point(3, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "02-EAN"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label19.Location = New System.Drawing.Point(3, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "10-Lote"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label20.Location = New System.Drawing.Point(3, 113)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "11-DataProdução"
        '
        'LabelRstGeral17DataMaxValidade
        '
        Me.LabelRstGeral17DataMaxValidade.AutoSize = True
        Me.LabelRstGeral17DataMaxValidade.Location = New System.Drawing.Point(115, 178)
        Me.LabelRstGeral17DataMaxValidade.Name = "LabelRstGeral17DataMaxValidade"
        Me.LabelRstGeral17DataMaxValidade.Size = New System.Drawing.Size(91, 13)
        Me.LabelRstGeral17DataMaxValidade.TabIndex = 0
        Me.LabelRstGeral17DataMaxValidade.Text = "DataMaxValidade"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label29.Location = New System.Drawing.Point(3, 178)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "17-DataMaxValidade"
        '
        'LabelRstGeral15DataMinValidade
        '
        Me.LabelRstGeral15DataMinValidade.AutoSize = True
        Me.LabelRstGeral15DataMinValidade.Location = New System.Drawing.Point(115, 152)
        Me.LabelRstGeral15DataMinValidade.Name = "LabelRstGeral15DataMinValidade"
        Me.LabelRstGeral15DataMinValidade.Size = New System.Drawing.Size(88, 13)
        Me.LabelRstGeral15DataMinValidade.TabIndex = 0
        Me.LabelRstGeral15DataMinValidade.Text = "DataMinValidade"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label23.Location = New System.Drawing.Point(3, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "15-DataMinValidade"
        '
        'LabelRstGeral30Quantidade
        '
        Me.LabelRstGeral30Quantidade.AutoSize = True
        Me.LabelRstGeral30Quantidade.Location = New System.Drawing.Point(115, 256)
        Me.LabelRstGeral30Quantidade.Name = "LabelRstGeral30Quantidade"
        Me.LabelRstGeral30Quantidade.Size = New System.Drawing.Size(39, 13)
        Me.LabelRstGeral30Quantidade.TabIndex = 0
        Me.LabelRstGeral30Quantidade.Text = "30-Qtd"
        '
        'LabelRstGeral22HIBCC
        '
        Me.LabelRstGeral22HIBCC.AutoSize = True
        Me.LabelRstGeral22HIBCC.Location = New System.Drawing.Point(115, 243)
        Me.LabelRstGeral22HIBCC.Name = "LabelRstGeral22HIBCC"
        Me.LabelRstGeral22HIBCC.Size = New System.Drawing.Size(54, 13)
        Me.LabelRstGeral22HIBCC.TabIndex = 0
        Me.LabelRstGeral22HIBCC.Text = "22-HIBCC"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label31.Location = New System.Drawing.Point(3, 256)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "30-Qtd"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label30.Location = New System.Drawing.Point(3, 243)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "22-HIBCC"
        '
        'LabelRstGeral21NumeroSerie
        '
        Me.LabelRstGeral21NumeroSerie.AutoSize = True
        Me.LabelRstGeral21NumeroSerie.Location = New System.Drawing.Point(115, 230)
        Me.LabelRstGeral21NumeroSerie.Name = "LabelRstGeral21NumeroSerie"
        Me.LabelRstGeral21NumeroSerie.Size = New System.Drawing.Size(83, 13)
        Me.LabelRstGeral21NumeroSerie.TabIndex = 0
        Me.LabelRstGeral21NumeroSerie.Text = "21-NumeroSerie"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label28.Location = New System.Drawing.Point(3, 230)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "21-NumeroSerie"
        '
        'LabelRstGeral20VarianteProduto
        '
        Me.LabelRstGeral20VarianteProduto.AutoSize = True
        Me.LabelRstGeral20VarianteProduto.Location = New System.Drawing.Point(115, 217)
        Me.LabelRstGeral20VarianteProduto.Name = "LabelRstGeral20VarianteProduto"
        Me.LabelRstGeral20VarianteProduto.Size = New System.Drawing.Size(98, 13)
        Me.LabelRstGeral20VarianteProduto.TabIndex = 0
        Me.LabelRstGeral20VarianteProduto.Text = "20-VarianteProduto"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label26.Location = New System.Drawing.Point(3, 217)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "20-VarianteProduto"
        '
        'LabelRstGeral37QtdUnidades
        '
        Me.LabelRstGeral37QtdUnidades.AutoSize = True
        Me.LabelRstGeral37QtdUnidades.Location = New System.Drawing.Point(115, 347)
        Me.LabelRstGeral37QtdUnidades.Name = "LabelRstGeral37QtdUnidades"
        Me.LabelRstGeral37QtdUnidades.Size = New System.Drawing.Size(84, 13)
        Me.LabelRstGeral37QtdUnidades.TabIndex = 0
        Me.LabelRstGeral37QtdUnidades.Text = "37-QtdUnidades"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label38.Location = New System.Drawing.Point(3, 347)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(84, 13)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "37-QtdUnidades"
        '
        'LabelRstGeralNatureza
        '
        Me.LabelRstGeralNatureza.AutoSize = True
        Me.LabelRstGeralNatureza.Location = New System.Drawing.Point(387, 351)
        Me.LabelRstGeralNatureza.Name = "LabelRstGeralNatureza"
        Me.LabelRstGeralNatureza.Size = New System.Drawing.Size(50, 13)
        Me.LabelRstGeralNatureza.TabIndex = 0
        Me.LabelRstGeralNatureza.Text = "Natureza"
        '
        'LabelRstGeralEstadoSSCC
        '
        Me.LabelRstGeralEstadoSSCC.AutoSize = True
        Me.LabelRstGeralEstadoSSCC.Location = New System.Drawing.Point(387, 338)
        Me.LabelRstGeralEstadoSSCC.Name = "LabelRstGeralEstadoSSCC"
        Me.LabelRstGeralEstadoSSCC.Size = New System.Drawing.Size(68, 13)
        Me.LabelRstGeralEstadoSSCC.TabIndex = 0
        Me.LabelRstGeralEstadoSSCC.Text = "EstadoSSCC"
        '
        'LabelRstGeralTipoSSCC
        '
        Me.LabelRstGeralTipoSSCC.AutoSize = True
        Me.LabelRstGeralTipoSSCC.Location = New System.Drawing.Point(387, 325)
        Me.LabelRstGeralTipoSSCC.Name = "LabelRstGeralTipoSSCC"
        Me.LabelRstGeralTipoSSCC.Size = New System.Drawing.Size(56, 13)
        Me.LabelRstGeralTipoSSCC.TabIndex = 0
        Me.LabelRstGeralTipoSSCC.Text = "TipoSSCC"
        '
        'LabelRstGeralLinhaProducao
        '
        Me.LabelRstGeralLinhaProducao.AutoSize = True
        Me.LabelRstGeralLinhaProducao.Location = New System.Drawing.Point(387, 312)
        Me.LabelRstGeralLinhaProducao.Name = "LabelRstGeralLinhaProducao"
        Me.LabelRstGeralLinhaProducao.Size = New System.Drawing.Size(79, 13)
        Me.LabelRstGeralLinhaProducao.TabIndex = 0
        Me.LabelRstGeralLinhaProducao.Text = "LinhaProducao"
        '
        'LabelRstGeralContemLinhasSSCC
        '
        Me.LabelRstGeralContemLinhasSSCC.AutoSize = True
        Me.LabelRstGeralContemLinhasSSCC.Location = New System.Drawing.Point(387, 299)
        Me.LabelRstGeralContemLinhasSSCC.Name = "LabelRstGeralContemLinhasSSCC"
        Me.LabelRstGeralContemLinhasSSCC.Size = New System.Drawing.Size(102, 13)
        Me.LabelRstGeralContemLinhasSSCC.TabIndex = 0
        Me.LabelRstGeralContemLinhasSSCC.Text = "ContemLinhasSSCC"
        '
        'LabelRstGeralUser
        '
        Me.LabelRstGeralUser.AutoSize = True
        Me.LabelRstGeralUser.Location = New System.Drawing.Point(387, 286)
        Me.LabelRstGeralUser.Name = "LabelRstGeralUser"
        Me.LabelRstGeralUser.Size = New System.Drawing.Size(29, 13)
        Me.LabelRstGeralUser.TabIndex = 0
        Me.LabelRstGeralUser.Text = "User"
        '
        'LabelRstGeralDataRegisto
        '
        Me.LabelRstGeralDataRegisto.AutoSize = True
        Me.LabelRstGeralDataRegisto.Location = New System.Drawing.Point(387, 273)
        Me.LabelRstGeralDataRegisto.Name = "LabelRstGeralDataRegisto"
        Me.LabelRstGeralDataRegisto.Size = New System.Drawing.Size(66, 13)
        Me.LabelRstGeralDataRegisto.TabIndex = 0
        Me.LabelRstGeralDataRegisto.Text = "DataRegisto"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label4.Location = New System.Drawing.Point(262, 351)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Natureza"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.Location = New System.Drawing.Point(262, 338)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "EstadoSSCC"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(262, 325)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "TipoSSCC"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label57.Location = New System.Drawing.Point(262, 312)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 13)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "LinhaProducao"
        '
        'LabelRstGeralPeso
        '
        Me.LabelRstGeralPeso.AutoSize = True
        Me.LabelRstGeralPeso.Location = New System.Drawing.Point(387, 260)
        Me.LabelRstGeralPeso.Name = "LabelRstGeralPeso"
        Me.LabelRstGeralPeso.Size = New System.Drawing.Size(31, 13)
        Me.LabelRstGeralPeso.TabIndex = 0
        Me.LabelRstGeralPeso.Text = "Peso"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label56.Location = New System.Drawing.Point(262, 299)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(102, 13)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "ContemLinhasSSCC"
        '
        'LabelRstGeralCodTipoMovimento
        '
        Me.LabelRstGeralCodTipoMovimento.AutoSize = True
        Me.LabelRstGeralCodTipoMovimento.Location = New System.Drawing.Point(387, 247)
        Me.LabelRstGeralCodTipoMovimento.Name = "LabelRstGeralCodTipoMovimento"
        Me.LabelRstGeralCodTipoMovimento.Size = New System.Drawing.Size(99, 13)
        Me.LabelRstGeralCodTipoMovimento.TabIndex = 0
        Me.LabelRstGeralCodTipoMovimento.Text = "CodTipoMovimento"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label55.Location = New System.Drawing.Point(262, 286)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "User"
        '
        'LabelRstGeralCodLocalArm
        '
        Me.LabelRstGeralCodLocalArm.AutoSize = True
        Me.LabelRstGeralCodLocalArm.Location = New System.Drawing.Point(387, 234)
        Me.LabelRstGeralCodLocalArm.Name = "LabelRstGeralCodLocalArm"
        Me.LabelRstGeralCodLocalArm.Size = New System.Drawing.Size(101, 13)
        Me.LabelRstGeralCodLocalArm.TabIndex = 0
        Me.LabelRstGeralCodLocalArm.Text = "CodLocalizacaoArm"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label54.Location = New System.Drawing.Point(261, 273)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "DataRegisto"
        '
        'LabelRstGeralQtdUnPorCaixa
        '
        Me.LabelRstGeralQtdUnPorCaixa.AutoSize = True
        Me.LabelRstGeralQtdUnPorCaixa.Location = New System.Drawing.Point(387, 221)
        Me.LabelRstGeralQtdUnPorCaixa.Name = "LabelRstGeralQtdUnPorCaixa"
        Me.LabelRstGeralQtdUnPorCaixa.Size = New System.Drawing.Size(80, 13)
        Me.LabelRstGeralQtdUnPorCaixa.TabIndex = 0
        Me.LabelRstGeralQtdUnPorCaixa.Text = "QtdUnPorCaixa"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label53.Location = New System.Drawing.Point(262, 260)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Peso"
        '
        'LabelRstGeralQuantidadeEmUnidades
        '
        Me.LabelRstGeralQuantidadeEmUnidades.AutoSize = True
        Me.LabelRstGeralQuantidadeEmUnidades.Location = New System.Drawing.Point(387, 208)
        Me.LabelRstGeralQuantidadeEmUnidades.Name = "LabelRstGeralQuantidadeEmUnidades"
        Me.LabelRstGeralQuantidadeEmUnidades.Size = New System.Drawing.Size(122, 13)
        Me.LabelRstGeralQuantidadeEmUnidades.TabIndex = 0
        Me.LabelRstGeralQuantidadeEmUnidades.Text = "QuantidadeEmUnidades"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label52.Location = New System.Drawing.Point(262, 247)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(99, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "CodTipoMovimento"
        '
        'LabelRstGeralQuantidadeActual
        '
        Me.LabelRstGeralQuantidadeActual.AutoSize = True
        Me.LabelRstGeralQuantidadeActual.Location = New System.Drawing.Point(387, 195)
        Me.LabelRstGeralQuantidadeActual.Name = "LabelRstGeralQuantidadeActual"
        Me.LabelRstGeralQuantidadeActual.Size = New System.Drawing.Size(92, 13)
        Me.LabelRstGeralQuantidadeActual.TabIndex = 0
        Me.LabelRstGeralQuantidadeActual.Text = "QuantidadeActual"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label51.Location = New System.Drawing.Point(262, 234)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(101, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "CodLocalizacaoArm"
        '
        'LabelRstGeralQuantidadeReservada
        '
        Me.LabelRstGeralQuantidadeReservada.AutoSize = True
        Me.LabelRstGeralQuantidadeReservada.Location = New System.Drawing.Point(387, 182)
        Me.LabelRstGeralQuantidadeReservada.Name = "LabelRstGeralQuantidadeReservada"
        Me.LabelRstGeralQuantidadeReservada.Size = New System.Drawing.Size(114, 13)
        Me.LabelRstGeralQuantidadeReservada.TabIndex = 0
        Me.LabelRstGeralQuantidadeReservada.Text = "QuantidadeReservada"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label50.Location = New System.Drawing.Point(262, 221)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "QtdUnPorCaixa"
        '
        'LabelRstGeralQuantidadeInicial
        '
        Me.LabelRstGeralQuantidadeInicial.AutoSize = True
        Me.LabelRstGeralQuantidadeInicial.Location = New System.Drawing.Point(387, 169)
        Me.LabelRstGeralQuantidadeInicial.Name = "LabelRstGeralQuantidadeInicial"
        Me.LabelRstGeralQuantidadeInicial.Size = New System.Drawing.Size(89, 13)
        Me.LabelRstGeralQuantidadeInicial.TabIndex = 0
        Me.LabelRstGeralQuantidadeInicial.Text = "QuantidadeInicial"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label49.Location = New System.Drawing.Point(262, 208)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(122, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "QuantidadeEmUnidades"
        '
        'LabelRstGeralModulo
        '
        Me.LabelRstGeralModulo.AutoSize = True
        Me.LabelRstGeralModulo.Location = New System.Drawing.Point(387, 156)
        Me.LabelRstGeralModulo.Name = "LabelRstGeralModulo"
        Me.LabelRstGeralModulo.Size = New System.Drawing.Size(42, 13)
        Me.LabelRstGeralModulo.TabIndex = 0
        Me.LabelRstGeralModulo.Text = "Modulo"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label48.Location = New System.Drawing.Point(262, 195)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(92, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "QuantidadeActual"
        '
        'LabelRstGeral422PaisOrigem
        '
        Me.LabelRstGeral422PaisOrigem.AutoSize = True
        Me.LabelRstGeral422PaisOrigem.Location = New System.Drawing.Point(387, 87)
        Me.LabelRstGeral422PaisOrigem.Name = "LabelRstGeral422PaisOrigem"
        Me.LabelRstGeral422PaisOrigem.Size = New System.Drawing.Size(81, 13)
        Me.LabelRstGeral422PaisOrigem.TabIndex = 0
        Me.LabelRstGeral422PaisOrigem.Text = "422-PaisOrigem"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label47.Location = New System.Drawing.Point(262, 182)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(114, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "QuantidadeReservada"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label46.Location = New System.Drawing.Point(262, 169)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(89, 13)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "QuantidadeInicial"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label45.Location = New System.Drawing.Point(262, 156)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(42, 13)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Modulo"
        '
        'LabelRstGeral403CodRota
        '
        Me.LabelRstGeral403CodRota.AutoSize = True
        Me.LabelRstGeral403CodRota.Location = New System.Drawing.Point(387, 74)
        Me.LabelRstGeral403CodRota.Name = "LabelRstGeral403CodRota"
        Me.LabelRstGeral403CodRota.Size = New System.Drawing.Size(70, 13)
        Me.LabelRstGeral403CodRota.TabIndex = 0
        Me.LabelRstGeral403CodRota.Text = "403-CodRota"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label44.Location = New System.Drawing.Point(262, 87)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(81, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "422-PaisOrigem"
        '
        'LabelRstGeral402NumEncomenda
        '
        Me.LabelRstGeral402NumEncomenda.AutoSize = True
        Me.LabelRstGeral402NumEncomenda.Location = New System.Drawing.Point(387, 61)
        Me.LabelRstGeral402NumEncomenda.Name = "LabelRstGeral402NumEncomenda"
        Me.LabelRstGeral402NumEncomenda.Size = New System.Drawing.Size(107, 13)
        Me.LabelRstGeral402NumEncomenda.TabIndex = 0
        Me.LabelRstGeral402NumEncomenda.Text = "402-NumEncomenda"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label43.Location = New System.Drawing.Point(262, 74)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "403-CodRota"
        '
        'LabelRstGeral401NumConsignacao
        '
        Me.LabelRstGeral401NumConsignacao.AutoSize = True
        Me.LabelRstGeral401NumConsignacao.Location = New System.Drawing.Point(387, 48)
        Me.LabelRstGeral401NumConsignacao.Name = "LabelRstGeral401NumConsignacao"
        Me.LabelRstGeral401NumConsignacao.Size = New System.Drawing.Size(112, 13)
        Me.LabelRstGeral401NumConsignacao.TabIndex = 0
        Me.LabelRstGeral401NumConsignacao.Text = "401-NumConsignacao"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label42.Location = New System.Drawing.Point(262, 61)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 13)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "402-NumEncomenda"
        '
        'LabelRstGeral400NumRequesicao
        '
        Me.LabelRstGeral400NumRequesicao.AutoSize = True
        Me.LabelRstGeral400NumRequesicao.Location = New System.Drawing.Point(387, 35)
        Me.LabelRstGeral400NumRequesicao.Name = "LabelRstGeral400NumRequesicao"
        Me.LabelRstGeral400NumRequesicao.Size = New System.Drawing.Size(107, 13)
        Me.LabelRstGeral400NumRequesicao.TabIndex = 0
        Me.LabelRstGeral400NumRequesicao.Text = "400-NumRequesicao"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label41.Location = New System.Drawing.Point(262, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(112, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "401-NumConsignacao"
        '
        'LabelRstGeral41
        '
        Me.LabelRstGeral41.AutoSize = True
        Me.LabelRstGeral41.Location = New System.Drawing.Point(115, 360)
        Me.LabelRstGeral41.Name = "LabelRstGeral41"
        Me.LabelRstGeral41.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral41.TabIndex = 0
        Me.LabelRstGeral41.Text = "41-"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label40.Location = New System.Drawing.Point(262, 35)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(107, 13)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "400-NumRequesicao"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label39.Location = New System.Drawing.Point(3, 360)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "41-"
        '
        'LabelRstGeral36
        '
        Me.LabelRstGeral36.AutoSize = True
        Me.LabelRstGeral36.Location = New System.Drawing.Point(115, 334)
        Me.LabelRstGeral36.Name = "LabelRstGeral36"
        Me.LabelRstGeral36.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral36.TabIndex = 0
        Me.LabelRstGeral36.Text = "36-"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label37.Location = New System.Drawing.Point(3, 334)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "36-"
        '
        'LabelRstGeral35
        '
        Me.LabelRstGeral35.AutoSize = True
        Me.LabelRstGeral35.Location = New System.Drawing.Point(115, 321)
        Me.LabelRstGeral35.Name = "LabelRstGeral35"
        Me.LabelRstGeral35.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral35.TabIndex = 0
        Me.LabelRstGeral35.Text = "35-"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label36.Location = New System.Drawing.Point(3, 321)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "35-"
        '
        'LabelRstGeral34
        '
        Me.LabelRstGeral34.AutoSize = True
        Me.LabelRstGeral34.Location = New System.Drawing.Point(115, 308)
        Me.LabelRstGeral34.Name = "LabelRstGeral34"
        Me.LabelRstGeral34.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral34.TabIndex = 0
        Me.LabelRstGeral34.Text = "34-"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label35.Location = New System.Drawing.Point(3, 308)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "34-"
        '
        'LabelRstGeral33
        '
        Me.LabelRstGeral33.AutoSize = True
        Me.LabelRstGeral33.Location = New System.Drawing.Point(115, 295)
        Me.LabelRstGeral33.Name = "LabelRstGeral33"
        Me.LabelRstGeral33.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral33.TabIndex = 0
        Me.LabelRstGeral33.Text = "33-"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label34.Location = New System.Drawing.Point(3, 295)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "33-"
        '
        'LabelRstGeral32
        '
        Me.LabelRstGeral32.AutoSize = True
        Me.LabelRstGeral32.Location = New System.Drawing.Point(115, 282)
        Me.LabelRstGeral32.Name = "LabelRstGeral32"
        Me.LabelRstGeral32.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral32.TabIndex = 0
        Me.LabelRstGeral32.Text = "32-"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label33.Location = New System.Drawing.Point(3, 282)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(22, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "32-"
        '
        'LabelRstGeral31
        '
        Me.LabelRstGeral31.AutoSize = True
        Me.LabelRstGeral31.Location = New System.Drawing.Point(115, 269)
        Me.LabelRstGeral31.Name = "LabelRstGeral31"
        Me.LabelRstGeral31.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral31.TabIndex = 0
        Me.LabelRstGeral31.Text = "31-"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label32.Location = New System.Drawing.Point(3, 269)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "31-"
        '
        'LabelRstGeral19
        '
        Me.LabelRstGeral19.AutoSize = True
        Me.LabelRstGeral19.Location = New System.Drawing.Point(115, 204)
        Me.LabelRstGeral19.Name = "LabelRstGeral19"
        Me.LabelRstGeral19.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral19.TabIndex = 0
        Me.LabelRstGeral19.Text = "19-"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label25.Location = New System.Drawing.Point(3, 204)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "19-"
        '
        'LabelRstGeral18
        '
        Me.LabelRstGeral18.AutoSize = True
        Me.LabelRstGeral18.Location = New System.Drawing.Point(115, 191)
        Me.LabelRstGeral18.Name = "LabelRstGeral18"
        Me.LabelRstGeral18.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral18.TabIndex = 0
        Me.LabelRstGeral18.Text = "18-"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label24.Location = New System.Drawing.Point(3, 191)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "18-"
        '
        'LabelRstGeral16
        '
        Me.LabelRstGeral16.AutoSize = True
        Me.LabelRstGeral16.Location = New System.Drawing.Point(115, 165)
        Me.LabelRstGeral16.Name = "LabelRstGeral16"
        Me.LabelRstGeral16.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral16.TabIndex = 0
        Me.LabelRstGeral16.Text = "16-"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label27.Location = New System.Drawing.Point(3, 165)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "16-"
        '
        'LabelRstGeral14
        '
        Me.LabelRstGeral14.AutoSize = True
        Me.LabelRstGeral14.Location = New System.Drawing.Point(115, 139)
        Me.LabelRstGeral14.Name = "LabelRstGeral14"
        Me.LabelRstGeral14.Size = New System.Drawing.Size(22, 13)
        Me.LabelRstGeral14.TabIndex = 0
        Me.LabelRstGeral14.Text = "14-"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label22.Location = New System.Drawing.Point(3, 139)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "14-"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label21.Location = New System.Drawing.Point(3, 126)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "13-DataEmbalagem"
        '
        'LabelRstGeral13DataEmbalagem
        '
        Me.LabelRstGeral13DataEmbalagem.AutoSize = True
        Me.LabelRstGeral13DataEmbalagem.Location = New System.Drawing.Point(115, 126)
        Me.LabelRstGeral13DataEmbalagem.Name = "LabelRstGeral13DataEmbalagem"
        Me.LabelRstGeral13DataEmbalagem.Size = New System.Drawing.Size(85, 13)
        Me.LabelRstGeral13DataEmbalagem.TabIndex = 0
        Me.LabelRstGeral13DataEmbalagem.Text = "DataEmbalagem"
        '
        'LabelRstGeral11DataProducao
        '
        Me.LabelRstGeral11DataProducao.AutoSize = True
        Me.LabelRstGeral11DataProducao.Location = New System.Drawing.Point(115, 113)
        Me.LabelRstGeral11DataProducao.Name = "LabelRstGeral11DataProducao"
        Me.LabelRstGeral11DataProducao.Size = New System.Drawing.Size(76, 13)
        Me.LabelRstGeral11DataProducao.TabIndex = 0
        Me.LabelRstGeral11DataProducao.Text = "DataProdução"
        '
        'LabelRstGeral10Lote
        '
        Me.LabelRstGeral10Lote.AutoSize = True
        Me.LabelRstGeral10Lote.Location = New System.Drawing.Point(115, 100)
        Me.LabelRstGeral10Lote.Name = "LabelRstGeral10Lote"
        Me.LabelRstGeral10Lote.Size = New System.Drawing.Size(28, 13)
        Me.LabelRstGeral10Lote.TabIndex = 0
        Me.LabelRstGeral10Lote.Text = "Lote"
        '
        'LabelRstGeral02EAN
        '
        Me.LabelRstGeral02EAN.AutoSize = True
        Me.LabelRstGeral02EAN.Location = New System.Drawing.Point(115, 61)
        Me.LabelRstGeral02EAN.Name = "LabelRstGeral02EAN"
        Me.LabelRstGeral02EAN.Size = New System.Drawing.Size(29, 13)
        Me.LabelRstGeral02EAN.TabIndex = 0
        Me.LabelRstGeral02EAN.Text = "EAN"
        '
        'LabelRstGeral01GTIN
        '
        Me.LabelRstGeral01GTIN.AutoSize = True
        Me.LabelRstGeral01GTIN.Location = New System.Drawing.Point(115, 48)
        Me.LabelRstGeral01GTIN.Name = "LabelRstGeral01GTIN"
        Me.LabelRstGeral01GTIN.Size = New System.Drawing.Size(33, 13)
        Me.LabelRstGeral01GTIN.TabIndex = 0
        Me.LabelRstGeral01GTIN.Text = "GTIN"
        '
        'LabelRstGeral00SSCC
        '
        Me.LabelRstGeral00SSCC.AutoSize = True
        Me.LabelRstGeral00SSCC.Location = New System.Drawing.Point(115, 35)
        Me.LabelRstGeral00SSCC.Name = "LabelRstGeral00SSCC"
        Me.LabelRstGeral00SSCC.Size = New System.Drawing.Size(35, 13)
        Me.LabelRstGeral00SSCC.TabIndex = 0
        Me.LabelRstGeral00SSCC.Text = "SSCC"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label11.Location = New System.Drawing.Point(262, 142)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "ArtigoId"
        '
        'LabelRstGeralArtigoId
        '
        Me.LabelRstGeralArtigoId.AutoSize = True
        Me.LabelRstGeralArtigoId.Location = New System.Drawing.Point(387, 139)
        Me.LabelRstGeralArtigoId.Name = "LabelRstGeralArtigoId"
        Me.LabelRstGeralArtigoId.Size = New System.Drawing.Size(43, 13)
        Me.LabelRstGeralArtigoId.TabIndex = 0
        Me.LabelRstGeralArtigoId.Text = "ArtigoId"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label10.Location = New System.Drawing.Point(262, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Descrição"
        '
        'LabelRstGeralDescrição
        '
        Me.LabelRstGeralDescrição.AutoSize = True
        Me.LabelRstGeralDescrição.Location = New System.Drawing.Point(387, 126)
        Me.LabelRstGeralDescrição.Name = "LabelRstGeralDescrição"
        Me.LabelRstGeralDescrição.Size = New System.Drawing.Size(55, 13)
        Me.LabelRstGeralDescrição.TabIndex = 0
        Me.LabelRstGeralDescrição.Text = "Descrição"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.Location = New System.Drawing.Point(262, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "CodigoArtigo"
        '
        'LabelRstGeralCodigoArtigo
        '
        Me.LabelRstGeralCodigoArtigo.AutoSize = True
        Me.LabelRstGeralCodigoArtigo.Location = New System.Drawing.Point(387, 113)
        Me.LabelRstGeralCodigoArtigo.Name = "LabelRstGeralCodigoArtigo"
        Me.LabelRstGeralCodigoArtigo.Size = New System.Drawing.Size(67, 13)
        Me.LabelRstGeralCodigoArtigo.TabIndex = 0
        Me.LabelRstGeralCodigoArtigo.Text = "CodigoArtigo"
        '
        'TextBoxRstDepartamento
        '
        Me.TextBoxRstDepartamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstDepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstDepartamento.Location = New System.Drawing.Point(608, 147)
        Me.TextBoxRstDepartamento.Name = "TextBoxRstDepartamento"
        Me.TextBoxRstDepartamento.Size = New System.Drawing.Size(14, 26)
        Me.TextBoxRstDepartamento.TabIndex = 13
        Me.TextBoxRstDepartamento.Tag = "1"
        Me.TextBoxRstDepartamento.Text = "Recepção"
        Me.TextBoxRstDepartamento.Visible = False
        '
        'LabelRstNumFornecedor
        '
        Me.LabelRstNumFornecedor.AutoSize = True
        Me.LabelRstNumFornecedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNumFornecedor.Location = New System.Drawing.Point(503, 76)
        Me.LabelRstNumFornecedor.Name = "LabelRstNumFornecedor"
        Me.LabelRstNumFornecedor.Size = New System.Drawing.Size(0, 13)
        Me.LabelRstNumFornecedor.TabIndex = 1
        '
        'LabelRstDepartamento
        '
        Me.LabelRstDepartamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDepartamento.AutoSize = True
        Me.LabelRstDepartamento.Location = New System.Drawing.Point(545, 158)
        Me.LabelRstDepartamento.Name = "LabelRstDepartamento"
        Me.LabelRstDepartamento.Size = New System.Drawing.Size(64, 13)
        Me.LabelRstDepartamento.TabIndex = 12
        Me.LabelRstDepartamento.Tag = ""
        Me.LabelRstDepartamento.Text = "Fornecedor:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanelRstSSCCRecepcionados)
        Me.GroupBox1.Location = New System.Drawing.Point(539, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 263)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SSCC Recepcionados"
        '
        'FlowLayoutPanelRstSSCCRecepcionados
        '
        Me.FlowLayoutPanelRstSSCCRecepcionados.AutoScroll = True
        Me.FlowLayoutPanelRstSSCCRecepcionados.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanelRstSSCCRecepcionados.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelRstSSCCRecepcionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlowLayoutPanelRstSSCCRecepcionados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanelRstSSCCRecepcionados.Location = New System.Drawing.Point(3, 16)
        Me.FlowLayoutPanelRstSSCCRecepcionados.Name = "FlowLayoutPanelRstSSCCRecepcionados"
        Me.FlowLayoutPanelRstSSCCRecepcionados.Size = New System.Drawing.Size(164, 244)
        Me.FlowLayoutPanelRstSSCCRecepcionados.TabIndex = 0
        '
        'LabelDataEntrega
        '
        Me.LabelDataEntrega.AutoSize = True
        Me.LabelDataEntrega.BackColor = System.Drawing.Color.Transparent
        Me.LabelDataEntrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataEntrega.Location = New System.Drawing.Point(13, 48)
        Me.LabelDataEntrega.Name = "LabelDataEntrega"
        Me.LabelDataEntrega.Size = New System.Drawing.Size(73, 13)
        Me.LabelDataEntrega.TabIndex = 7
        Me.LabelDataEntrega.Text = "Data Entrega:"
        '
        'GroupBoxRstNossaEncomenda
        '
        Me.GroupBoxRstNossaEncomenda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxRstNossaEncomenda.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.ComboBox1)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.ButtonRstImprimir)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.Panel2)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.TextBoxRstArmazemDestino)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.TextBoxRstDeposito)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.TextBoxRstQtdSSCC)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.TextBoxRstLoteFor)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstQtdSat)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstQtdPend)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstNumLinha)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstQtdAcomulado)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstQtdEnc)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.DateTimePickerRstDataValidade)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstCodigoArtigo)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelPendente)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelSatisfeito)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelQtdEnc)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelRstLoteInterno)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.Label6)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelDep)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelQtdSSCC)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelAcumulado)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.Label1)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.Label5)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.LabelCodigoArtigo)
        Me.GroupBoxRstNossaEncomenda.Controls.Add(Me.FlowLayoutPanelRstLinhasEncomenda)
        Me.GroupBoxRstNossaEncomenda.Location = New System.Drawing.Point(3, 92)
        Me.GroupBoxRstNossaEncomenda.Name = "GroupBoxRstNossaEncomenda"
        Me.GroupBoxRstNossaEncomenda.Size = New System.Drawing.Size(536, 352)
        Me.GroupBoxRstNossaEncomenda.TabIndex = 6
        Me.GroupBoxRstNossaEncomenda.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(419, 42)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(81, 21)
        Me.ComboBox1.TabIndex = 10
        '
        'ButtonRstImprimir
        '
        Me.ButtonRstImprimir.BackgroundImage = My.Resources.Resources.Properties
        Me.ButtonRstImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstImprimir.Location = New System.Drawing.Point(473, 10)
        Me.ButtonRstImprimir.Name = "ButtonRstImprimir"
        Me.ButtonRstImprimir.Size = New System.Drawing.Size(57, 13)
        Me.ButtonRstImprimir.TabIndex = 3
        Me.ButtonRstImprimir.UseVisualStyleBackColor = True
        Me.ButtonRstImprimir.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Location = New System.Drawing.Point(0, 341)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(83, 50)
        Me.Panel2.TabIndex = 9
        Me.Panel2.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelRstSSCC)
        Me.GroupBox4.Controls.Add(Me.LabelRstArtigoId)
        Me.GroupBox4.Controls.Add(Me.LabelRstNat)
        Me.GroupBox4.Location = New System.Drawing.Point(204, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(199, 182)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dados Ocultos SSCC"
        '
        'LabelRstSSCC
        '
        Me.LabelRstSSCC.Location = New System.Drawing.Point(6, 15)
        Me.LabelRstSSCC.Name = "LabelRstSSCC"
        Me.LabelRstSSCC.Size = New System.Drawing.Size(149, 13)
        Me.LabelRstSSCC.TabIndex = 1
        Me.LabelRstSSCC.Tag = "1"
        Me.LabelRstSSCC.Text = "0"
        Me.LabelRstSSCC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstArtigoId
        '
        Me.LabelRstArtigoId.Location = New System.Drawing.Point(6, 48)
        Me.LabelRstArtigoId.Name = "LabelRstArtigoId"
        Me.LabelRstArtigoId.Size = New System.Drawing.Size(40, 13)
        Me.LabelRstArtigoId.TabIndex = 1
        Me.LabelRstArtigoId.Text = "1"
        Me.LabelRstArtigoId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstNat
        '
        Me.LabelRstNat.Location = New System.Drawing.Point(6, 32)
        Me.LabelRstNat.Name = "LabelRstNat"
        Me.LabelRstNat.Size = New System.Drawing.Size(40, 13)
        Me.LabelRstNat.TabIndex = 1
        Me.LabelRstNat.Text = "Natureza"
        Me.LabelRstNat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelRstDesc1)
        Me.GroupBox3.Controls.Add(Me.LabelRstDesc2)
        Me.GroupBox3.Controls.Add(Me.LabelRstArmazemEntrada)
        Me.GroupBox3.Controls.Add(Me.LabelRstGTIN)
        Me.GroupBox3.Controls.Add(Me.LabelRstDesc3)
        Me.GroupBox3.Controls.Add(Me.LabelRstCodTaxaIva)
        Me.GroupBox3.Controls.Add(Me.LabelRstTaxaIva)
        Me.GroupBox3.Controls.Add(Me.LabelRstIdLinEnc)
        Me.GroupBox3.Controls.Add(Me.LabelRstPreçoUn)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 82)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(199, 103)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dados Ocultos Lin"
        '
        'LabelRstDesc1
        '
        Me.LabelRstDesc1.Location = New System.Drawing.Point(8, 37)
        Me.LabelRstDesc1.Name = "LabelRstDesc1"
        Me.LabelRstDesc1.Size = New System.Drawing.Size(40, 13)
        Me.LabelRstDesc1.TabIndex = 1
        Me.LabelRstDesc1.Text = "0"
        Me.LabelRstDesc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstDesc2
        '
        Me.LabelRstDesc2.Location = New System.Drawing.Point(8, 50)
        Me.LabelRstDesc2.Name = "LabelRstDesc2"
        Me.LabelRstDesc2.Size = New System.Drawing.Size(42, 13)
        Me.LabelRstDesc2.TabIndex = 1
        Me.LabelRstDesc2.Text = "0"
        Me.LabelRstDesc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstArmazemEntrada
        '
        Me.LabelRstArmazemEntrada.AutoSize = True
        Me.LabelRstArmazemEntrada.Location = New System.Drawing.Point(70, 22)
        Me.LabelRstArmazemEntrada.Name = "LabelRstArmazemEntrada"
        Me.LabelRstArmazemEntrada.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstArmazemEntrada.TabIndex = 0
        Me.LabelRstArmazemEntrada.Text = "1"
        '
        'LabelRstGTIN
        '
        Me.LabelRstGTIN.Location = New System.Drawing.Point(8, 76)
        Me.LabelRstGTIN.Name = "LabelRstGTIN"
        Me.LabelRstGTIN.Size = New System.Drawing.Size(40, 13)
        Me.LabelRstGTIN.TabIndex = 1
        Me.LabelRstGTIN.Text = "0"
        Me.LabelRstGTIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstDesc3
        '
        Me.LabelRstDesc3.Location = New System.Drawing.Point(8, 63)
        Me.LabelRstDesc3.Name = "LabelRstDesc3"
        Me.LabelRstDesc3.Size = New System.Drawing.Size(39, 13)
        Me.LabelRstDesc3.TabIndex = 1
        Me.LabelRstDesc3.Text = "0"
        Me.LabelRstDesc3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstCodTaxaIva
        '
        Me.LabelRstCodTaxaIva.Location = New System.Drawing.Point(70, 76)
        Me.LabelRstCodTaxaIva.Name = "LabelRstCodTaxaIva"
        Me.LabelRstCodTaxaIva.Size = New System.Drawing.Size(58, 13)
        Me.LabelRstCodTaxaIva.TabIndex = 1
        Me.LabelRstCodTaxaIva.Text = "0"
        Me.LabelRstCodTaxaIva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstTaxaIva
        '
        Me.LabelRstTaxaIva.Location = New System.Drawing.Point(70, 50)
        Me.LabelRstTaxaIva.Name = "LabelRstTaxaIva"
        Me.LabelRstTaxaIva.Size = New System.Drawing.Size(34, 13)
        Me.LabelRstTaxaIva.TabIndex = 1
        Me.LabelRstTaxaIva.Text = "0"
        Me.LabelRstTaxaIva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstIdLinEnc
        '
        Me.LabelRstIdLinEnc.Location = New System.Drawing.Point(73, 63)
        Me.LabelRstIdLinEnc.Name = "LabelRstIdLinEnc"
        Me.LabelRstIdLinEnc.Size = New System.Drawing.Size(46, 13)
        Me.LabelRstIdLinEnc.TabIndex = 1
        Me.LabelRstIdLinEnc.Text = "0"
        Me.LabelRstIdLinEnc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstPreçoUn
        '
        Me.LabelRstPreçoUn.Location = New System.Drawing.Point(8, 22)
        Me.LabelRstPreçoUn.Name = "LabelRstPreçoUn"
        Me.LabelRstPreçoUn.Size = New System.Drawing.Size(43, 13)
        Me.LabelRstPreçoUn.TabIndex = 1
        Me.LabelRstPreçoUn.Text = "Preço Unit"
        Me.LabelRstPreçoUn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelRstIdDepartamento)
        Me.GroupBox2.Controls.Add(Me.LabelRstIdTipoDocumento)
        Me.GroupBox2.Controls.Add(Me.LabelRstDescCab)
        Me.GroupBox2.Controls.Add(Me.LabelRstCondPag)
        Me.GroupBox2.Controls.Add(Me.LabelRstIdCab)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(199, 75)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados Ocultos Cab"
        '
        'LabelRstIdDepartamento
        '
        Me.LabelRstIdDepartamento.AutoSize = True
        Me.LabelRstIdDepartamento.Location = New System.Drawing.Point(6, 50)
        Me.LabelRstIdDepartamento.Name = "LabelRstIdDepartamento"
        Me.LabelRstIdDepartamento.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstIdDepartamento.TabIndex = 1
        Me.LabelRstIdDepartamento.Text = "0"
        '
        'LabelRstIdTipoDocumento
        '
        Me.LabelRstIdTipoDocumento.AutoSize = True
        Me.LabelRstIdTipoDocumento.Location = New System.Drawing.Point(6, 35)
        Me.LabelRstIdTipoDocumento.Name = "LabelRstIdTipoDocumento"
        Me.LabelRstIdTipoDocumento.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstIdTipoDocumento.TabIndex = 1
        Me.LabelRstIdTipoDocumento.Text = "1"
        '
        'LabelRstDescCab
        '
        Me.LabelRstDescCab.AutoSize = True
        Me.LabelRstDescCab.Location = New System.Drawing.Point(67, 37)
        Me.LabelRstDescCab.Name = "LabelRstDescCab"
        Me.LabelRstDescCab.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstDescCab.TabIndex = 0
        Me.LabelRstDescCab.Text = "0"
        '
        'LabelRstCondPag
        '
        Me.LabelRstCondPag.AutoSize = True
        Me.LabelRstCondPag.Location = New System.Drawing.Point(67, 18)
        Me.LabelRstCondPag.Name = "LabelRstCondPag"
        Me.LabelRstCondPag.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstCondPag.TabIndex = 0
        Me.LabelRstCondPag.Text = "0"
        '
        'LabelRstIdCab
        '
        Me.LabelRstIdCab.AutoSize = True
        Me.LabelRstIdCab.Location = New System.Drawing.Point(6, 18)
        Me.LabelRstIdCab.Name = "LabelRstIdCab"
        Me.LabelRstIdCab.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstIdCab.TabIndex = 0
        Me.LabelRstIdCab.Text = "0"
        '
        'TextBoxRstArmazemDestino
        '
        Me.TextBoxRstArmazemDestino.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstArmazemDestino.Enabled = False
        Me.TextBoxRstArmazemDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstArmazemDestino.Location = New System.Drawing.Point(503, 41)
        Me.TextBoxRstArmazemDestino.Name = "TextBoxRstArmazemDestino"
        Me.TextBoxRstArmazemDestino.Size = New System.Drawing.Size(27, 22)
        Me.TextBoxRstArmazemDestino.TabIndex = 2
        '
        'TextBoxRstDeposito
        '
        Me.TextBoxRstDeposito.Enabled = False
        Me.TextBoxRstDeposito.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstDeposito.Location = New System.Drawing.Point(431, 4)
        Me.TextBoxRstDeposito.Name = "TextBoxRstDeposito"
        Me.TextBoxRstDeposito.Size = New System.Drawing.Size(13, 22)
        Me.TextBoxRstDeposito.TabIndex = 2
        Me.TextBoxRstDeposito.Visible = False
        '
        'TextBoxRstQtdSSCC
        '
        Me.TextBoxRstQtdSSCC.Enabled = False
        Me.TextBoxRstQtdSSCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstQtdSSCC.Location = New System.Drawing.Point(356, 41)
        Me.TextBoxRstQtdSSCC.Name = "TextBoxRstQtdSSCC"
        Me.TextBoxRstQtdSSCC.Size = New System.Drawing.Size(56, 22)
        Me.TextBoxRstQtdSSCC.TabIndex = 2
        '
        'TextBoxRstLoteFor
        '
        Me.TextBoxRstLoteFor.Enabled = False
        Me.TextBoxRstLoteFor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstLoteFor.Location = New System.Drawing.Point(125, 41)
        Me.TextBoxRstLoteFor.Name = "TextBoxRstLoteFor"
        Me.TextBoxRstLoteFor.Size = New System.Drawing.Size(112, 22)
        Me.TextBoxRstLoteFor.TabIndex = 2
        '
        'LabelRstQtdSat
        '
        Me.LabelRstQtdSat.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstQtdSat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtdSat.Location = New System.Drawing.Point(64, 38)
        Me.LabelRstQtdSat.Name = "LabelRstQtdSat"
        Me.LabelRstQtdSat.Size = New System.Drawing.Size(55, 13)
        Me.LabelRstQtdSat.TabIndex = 1
        Me.LabelRstQtdSat.Text = "000000"
        Me.LabelRstQtdSat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRstQtdPend
        '
        Me.LabelRstQtdPend.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstQtdPend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtdPend.Location = New System.Drawing.Point(64, 51)
        Me.LabelRstQtdPend.Name = "LabelRstQtdPend"
        Me.LabelRstQtdPend.Size = New System.Drawing.Size(55, 13)
        Me.LabelRstQtdPend.TabIndex = 1
        Me.LabelRstQtdPend.Text = "000000"
        Me.LabelRstQtdPend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRstNumLinha
        '
        Me.LabelRstNumLinha.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstNumLinha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNumLinha.Location = New System.Drawing.Point(262, 9)
        Me.LabelRstNumLinha.Name = "LabelRstNumLinha"
        Me.LabelRstNumLinha.Size = New System.Drawing.Size(35, 13)
        Me.LabelRstNumLinha.TabIndex = 1
        Me.LabelRstNumLinha.Text = "0"
        Me.LabelRstNumLinha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRstQtdAcomulado
        '
        Me.LabelRstQtdAcomulado.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstQtdAcomulado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtdAcomulado.Location = New System.Drawing.Point(372, 10)
        Me.LabelRstQtdAcomulado.Name = "LabelRstQtdAcomulado"
        Me.LabelRstQtdAcomulado.Size = New System.Drawing.Size(73, 13)
        Me.LabelRstQtdAcomulado.TabIndex = 1
        Me.LabelRstQtdAcomulado.Text = "000000"
        Me.LabelRstQtdAcomulado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstQtdEnc
        '
        Me.LabelRstQtdEnc.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstQtdEnc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtdEnc.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelRstQtdEnc.Location = New System.Drawing.Point(64, 25)
        Me.LabelRstQtdEnc.Name = "LabelRstQtdEnc"
        Me.LabelRstQtdEnc.Size = New System.Drawing.Size(55, 13)
        Me.LabelRstQtdEnc.TabIndex = 1
        Me.LabelRstQtdEnc.Text = "000000"
        Me.LabelRstQtdEnc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePickerRstDataValidade
        '
        Me.DateTimePickerRstDataValidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerRstDataValidade.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerRstDataValidade.Location = New System.Drawing.Point(243, 40)
        Me.DateTimePickerRstDataValidade.Name = "DateTimePickerRstDataValidade"
        Me.DateTimePickerRstDataValidade.Size = New System.Drawing.Size(107, 24)
        Me.DateTimePickerRstDataValidade.TabIndex = 5
        '
        'LabelRstCodigoArtigo
        '
        Me.LabelRstCodigoArtigo.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstCodigoArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCodigoArtigo.Location = New System.Drawing.Point(58, 9)
        Me.LabelRstCodigoArtigo.Name = "LabelRstCodigoArtigo"
        Me.LabelRstCodigoArtigo.Size = New System.Drawing.Size(103, 13)
        Me.LabelRstCodigoArtigo.TabIndex = 1
        Me.LabelRstCodigoArtigo.Text = "CN02AZ0010"
        '
        'LabelPendente
        '
        Me.LabelPendente.AutoSize = True
        Me.LabelPendente.BackColor = System.Drawing.Color.Transparent
        Me.LabelPendente.Location = New System.Drawing.Point(9, 51)
        Me.LabelPendente.Name = "LabelPendente"
        Me.LabelPendente.Size = New System.Drawing.Size(56, 13)
        Me.LabelPendente.TabIndex = 1
        Me.LabelPendente.Text = "Pendente:"
        '
        'LabelSatisfeito
        '
        Me.LabelSatisfeito.AutoSize = True
        Me.LabelSatisfeito.BackColor = System.Drawing.Color.Transparent
        Me.LabelSatisfeito.Location = New System.Drawing.Point(9, 38)
        Me.LabelSatisfeito.Name = "LabelSatisfeito"
        Me.LabelSatisfeito.Size = New System.Drawing.Size(53, 13)
        Me.LabelSatisfeito.TabIndex = 1
        Me.LabelSatisfeito.Text = "Satisfeito:"
        '
        'LabelQtdEnc
        '
        Me.LabelQtdEnc.AutoSize = True
        Me.LabelQtdEnc.Location = New System.Drawing.Point(9, 25)
        Me.LabelQtdEnc.Name = "LabelQtdEnc"
        Me.LabelQtdEnc.Size = New System.Drawing.Size(52, 13)
        Me.LabelQtdEnc.TabIndex = 1
        Me.LabelQtdEnc.Text = "Qtd Enc.:"
        '
        'LabelRstLoteInterno
        '
        Me.LabelRstLoteInterno.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstLoteInterno.Location = New System.Drawing.Point(159, 9)
        Me.LabelRstLoteInterno.Name = "LabelRstLoteInterno"
        Me.LabelRstLoteInterno.Size = New System.Drawing.Size(97, 13)
        Me.LabelRstLoteInterno.TabIndex = 1
        Me.LabelRstLoteInterno.Text = "L0100542007"
        Me.LabelRstLoteInterno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(503, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Armazem:"
        '
        'LabelDep
        '
        Me.LabelDep.AutoSize = True
        Me.LabelDep.BackColor = System.Drawing.Color.Transparent
        Me.LabelDep.Location = New System.Drawing.Point(415, 25)
        Me.LabelDep.Name = "LabelDep"
        Me.LabelDep.Size = New System.Drawing.Size(36, 13)
        Me.LabelDep.TabIndex = 1
        Me.LabelDep.Text = "Local:"
        '
        'LabelQtdSSCC
        '
        Me.LabelQtdSSCC.AutoSize = True
        Me.LabelQtdSSCC.BackColor = System.Drawing.Color.Transparent
        Me.LabelQtdSSCC.Location = New System.Drawing.Point(354, 25)
        Me.LabelQtdSSCC.Name = "LabelQtdSSCC"
        Me.LabelQtdSSCC.Size = New System.Drawing.Size(58, 13)
        Me.LabelQtdSSCC.TabIndex = 1
        Me.LabelQtdSSCC.Text = "Qtd SSCC:"
        '
        'LabelAcumulado
        '
        Me.LabelAcumulado.AutoSize = True
        Me.LabelAcumulado.BackColor = System.Drawing.Color.Transparent
        Me.LabelAcumulado.Location = New System.Drawing.Point(303, 9)
        Me.LabelAcumulado.Name = "LabelAcumulado"
        Me.LabelAcumulado.Size = New System.Drawing.Size(63, 13)
        Me.LabelAcumulado.TabIndex = 1
        Me.LabelAcumulado.Text = "Acumulado:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(240, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Data Validade:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(122, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Lote do Fornecedor:"
        '
        'LabelCodigoArtigo
        '
        Me.LabelCodigoArtigo.AutoSize = True
        Me.LabelCodigoArtigo.BackColor = System.Drawing.Color.Transparent
        Me.LabelCodigoArtigo.Location = New System.Drawing.Point(9, 10)
        Me.LabelCodigoArtigo.Name = "LabelCodigoArtigo"
        Me.LabelCodigoArtigo.Size = New System.Drawing.Size(43, 13)
        Me.LabelCodigoArtigo.TabIndex = 1
        Me.LabelCodigoArtigo.Text = "Código:"
        '
        'FlowLayoutPanelRstLinhasEncomenda
        '
        Me.FlowLayoutPanelRstLinhasEncomenda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelRstLinhasEncomenda.AutoScroll = True
        Me.FlowLayoutPanelRstLinhasEncomenda.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanelRstLinhasEncomenda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelRstLinhasEncomenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlowLayoutPanelRstLinhasEncomenda.Location = New System.Drawing.Point(6, 72)
        Me.FlowLayoutPanelRstLinhasEncomenda.Name = "FlowLayoutPanelRstLinhasEncomenda"
        Me.FlowLayoutPanelRstLinhasEncomenda.Size = New System.Drawing.Size(524, 275)
        Me.FlowLayoutPanelRstLinhasEncomenda.TabIndex = 0
        '
        'LabelRstDataEntrega
        '
        Me.LabelRstDataEntrega.AutoSize = True
        Me.LabelRstDataEntrega.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstDataEntrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDataEntrega.Location = New System.Drawing.Point(21, 64)
        Me.LabelRstDataEntrega.Name = "LabelRstDataEntrega"
        Me.LabelRstDataEntrega.Size = New System.Drawing.Size(71, 13)
        Me.LabelRstDataEntrega.TabIndex = 0
        Me.LabelRstDataEntrega.Text = "07-06-2007"
        Me.LabelRstDataEntrega.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DateTimePickerRst
        '
        Me.DateTimePickerRst.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerRst.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerRst.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerRst.Location = New System.Drawing.Point(608, 35)
        Me.DateTimePickerRst.Name = "DateTimePickerRst"
        Me.DateTimePickerRst.Size = New System.Drawing.Size(101, 24)
        Me.DateTimePickerRst.TabIndex = 5
        '
        'TextBoxRstNumDocumento
        '
        Me.TextBoxRstNumDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstNumDocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstNumDocumento.Location = New System.Drawing.Point(608, 119)
        Me.TextBoxRstNumDocumento.Name = "TextBoxRstNumDocumento"
        Me.TextBoxRstNumDocumento.Size = New System.Drawing.Size(101, 26)
        Me.TextBoxRstNumDocumento.TabIndex = 4
        Me.TextBoxRstNumDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRstMatricula
        '
        Me.TextBoxRstMatricula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstMatricula.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstMatricula.Location = New System.Drawing.Point(608, 63)
        Me.TextBoxRstMatricula.Name = "TextBoxRstMatricula"
        Me.TextBoxRstMatricula.Size = New System.Drawing.Size(101, 26)
        Me.TextBoxRstMatricula.TabIndex = 4
        Me.TextBoxRstMatricula.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LabelRstCodigoPostal)
        Me.Panel1.Controls.Add(Me.LabelRstMoradaLin2)
        Me.Panel1.Controls.Add(Me.LabelRstMoradaLin1)
        Me.Panel1.Controls.Add(Me.LabelRstNomeFornecedor)
        Me.Panel1.Controls.Add(Me.LabelObs)
        Me.Panel1.Controls.Add(Me.LabelRstObs)
        Me.Panel1.Location = New System.Drawing.Point(170, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 84)
        Me.Panel1.TabIndex = 3
        '
        'LabelRstCodigoPostal
        '
        Me.LabelRstCodigoPostal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstCodigoPostal.Location = New System.Drawing.Point(179, 7)
        Me.LabelRstCodigoPostal.Name = "LabelRstCodigoPostal"
        Me.LabelRstCodigoPostal.Size = New System.Drawing.Size(12, 13)
        Me.LabelRstCodigoPostal.TabIndex = 1
        '
        'LabelRstMoradaLin2
        '
        Me.LabelRstMoradaLin2.Location = New System.Drawing.Point(166, 7)
        Me.LabelRstMoradaLin2.Name = "LabelRstMoradaLin2"
        Me.LabelRstMoradaLin2.Size = New System.Drawing.Size(18, 13)
        Me.LabelRstMoradaLin2.TabIndex = 1
        Me.LabelRstMoradaLin2.Visible = False
        '
        'LabelRstMoradaLin1
        '
        Me.LabelRstMoradaLin1.AllowDrop = True
        Me.LabelRstMoradaLin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstMoradaLin1.Location = New System.Drawing.Point(3, 20)
        Me.LabelRstMoradaLin1.Name = "LabelRstMoradaLin1"
        Me.LabelRstMoradaLin1.Size = New System.Drawing.Size(181, 60)
        Me.LabelRstMoradaLin1.TabIndex = 1
        Me.LabelRstMoradaLin1.Text = "Morada"
        '
        'LabelRstNomeFornecedor
        '
        Me.LabelRstNomeFornecedor.AutoSize = True
        Me.LabelRstNomeFornecedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNomeFornecedor.Location = New System.Drawing.Point(4, 4)
        Me.LabelRstNomeFornecedor.Name = "LabelRstNomeFornecedor"
        Me.LabelRstNomeFornecedor.Size = New System.Drawing.Size(155, 16)
        Me.LabelRstNomeFornecedor.TabIndex = 0
        Me.LabelRstNomeFornecedor.Text = "Nome do Fornecedor"
        '
        'LabelObs
        '
        Me.LabelObs.AutoSize = True
        Me.LabelObs.BackColor = System.Drawing.Color.Transparent
        Me.LabelObs.Location = New System.Drawing.Point(191, 26)
        Me.LabelObs.Name = "LabelObs"
        Me.LabelObs.Size = New System.Drawing.Size(32, 13)
        Me.LabelObs.TabIndex = 0
        Me.LabelObs.Text = "Obs.:"
        '
        'LabelRstObs
        '
        Me.LabelRstObs.AllowDrop = True
        Me.LabelRstObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstObs.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstObs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstObs.Location = New System.Drawing.Point(229, 26)
        Me.LabelRstObs.Name = "LabelRstObs"
        Me.LabelRstObs.Size = New System.Drawing.Size(138, 54)
        Me.LabelRstObs.TabIndex = 0
        Me.LabelRstObs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRstNossaEncomenda
        '
        Me.TextBoxRstNossaEncomenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstNossaEncomenda.Location = New System.Drawing.Point(12, 17)
        Me.TextBoxRstNossaEncomenda.Name = "TextBoxRstNossaEncomenda"
        Me.TextBoxRstNossaEncomenda.Size = New System.Drawing.Size(116, 29)
        Me.TextBoxRstNossaEncomenda.TabIndex = 1
        '
        'LabelData
        '
        Me.LabelData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelData.AutoSize = True
        Me.LabelData.BackColor = System.Drawing.Color.Transparent
        Me.LabelData.Location = New System.Drawing.Point(545, 43)
        Me.LabelData.Name = "LabelData"
        Me.LabelData.Size = New System.Drawing.Size(33, 13)
        Me.LabelData.TabIndex = 0
        Me.LabelData.Text = "Data:"
        '
        'LabelTipoDocumento
        '
        Me.LabelTipoDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTipoDocumento.AutoSize = True
        Me.LabelTipoDocumento.BackColor = System.Drawing.Color.Transparent
        Me.LabelTipoDocumento.Location = New System.Drawing.Point(545, 92)
        Me.LabelTipoDocumento.Name = "LabelTipoDocumento"
        Me.LabelTipoDocumento.Size = New System.Drawing.Size(65, 26)
        Me.LabelTipoDocumento.TabIndex = 0
        Me.LabelTipoDocumento.Text = "Tipo de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Documento:"
        '
        'LabelNumDocumento
        '
        Me.LabelNumDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelNumDocumento.AutoSize = True
        Me.LabelNumDocumento.BackColor = System.Drawing.Color.Transparent
        Me.LabelNumDocumento.Location = New System.Drawing.Point(544, 127)
        Me.LabelNumDocumento.Name = "LabelNumDocumento"
        Me.LabelNumDocumento.Size = New System.Drawing.Size(64, 13)
        Me.LabelNumDocumento.TabIndex = 0
        Me.LabelNumDocumento.Text = "Num. Doc. :"
        '
        'LabelRstMatricula
        '
        Me.LabelRstMatricula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstMatricula.AutoSize = True
        Me.LabelRstMatricula.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstMatricula.Location = New System.Drawing.Point(545, 71)
        Me.LabelRstMatricula.Name = "LabelRstMatricula"
        Me.LabelRstMatricula.Size = New System.Drawing.Size(53, 13)
        Me.LabelRstMatricula.TabIndex = 0
        Me.LabelRstMatricula.Text = "Matricula:"
        '
        'LabelRstDocEntrada
        '
        Me.LabelRstDocEntrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDocEntrada.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstDocEntrada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDocEntrada.Location = New System.Drawing.Point(546, 9)
        Me.LabelRstDocEntrada.Name = "LabelRstDocEntrada"
        Me.LabelRstDocEntrada.Size = New System.Drawing.Size(97, 23)
        Me.LabelRstDocEntrada.TabIndex = 0
        Me.LabelRstDocEntrada.Tag = "1"
        Me.LabelRstDocEntrada.Text = "G_Entrada:"
        Me.LabelRstDocEntrada.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRstNumEntrada
        '
        Me.LabelRstNumEntrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstNumEntrada.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstNumEntrada.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNumEntrada.Location = New System.Drawing.Point(649, 9)
        Me.LabelRstNumEntrada.Name = "LabelRstNumEntrada"
        Me.LabelRstNumEntrada.Size = New System.Drawing.Size(60, 23)
        Me.LabelRstNumEntrada.TabIndex = 0
        Me.LabelRstNumEntrada.Text = "0"
        Me.LabelRstNumEntrada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstNossaEncomenda
        '
        Me.LabelRstNossaEncomenda.AutoSize = True
        Me.LabelRstNossaEncomenda.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstNossaEncomenda.Location = New System.Drawing.Point(12, 2)
        Me.LabelRstNossaEncomenda.Name = "LabelRstNossaEncomenda"
        Me.LabelRstNossaEncomenda.Size = New System.Drawing.Size(80, 13)
        Me.LabelRstNossaEncomenda.TabIndex = 0
        Me.LabelRstNossaEncomenda.Text = "N/ Encomenda"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.LabelRstDescrição)
        Me.SplitContainer3.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.LabelRstMensagemBD)
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBoxRstConfirmaEncomenda)
        Me.SplitContainer3.Size = New System.Drawing.Size(714, 30)
        Me.SplitContainer3.SplitterDistance = 533
        Me.SplitContainer3.TabIndex = 0
        '
        'LabelRstDescrição
        '
        Me.LabelRstDescrição.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDescrição.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDescrição.Location = New System.Drawing.Point(44, 0)
        Me.LabelRstDescrição.Name = "LabelRstDescrição"
        Me.LabelRstDescrição.Size = New System.Drawing.Size(495, 27)
        Me.LabelRstDescrição.TabIndex = 1
        Me.LabelRstDescrição.Text = "Descrição"
        Me.LabelRstDescrição.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstMensagemBD
        '
        Me.LabelRstMensagemBD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstMensagemBD.AutoSize = True
        Me.LabelRstMensagemBD.Location = New System.Drawing.Point(8, 14)
        Me.LabelRstMensagemBD.Name = "LabelRstMensagemBD"
        Me.LabelRstMensagemBD.Size = New System.Drawing.Size(16, 13)
        Me.LabelRstMensagemBD.TabIndex = 0
        Me.LabelRstMensagemBD.Text = "..."
        Me.LabelRstMensagemBD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelRstMensagemBD.Visible = False
        '
        'CheckBoxRstConfirmaEncomenda
        '
        Me.CheckBoxRstConfirmaEncomenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRstConfirmaEncomenda.AutoSize = True
        Me.CheckBoxRstConfirmaEncomenda.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxRstConfirmaEncomenda.Checked = True
        Me.CheckBoxRstConfirmaEncomenda.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRstConfirmaEncomenda.Location = New System.Drawing.Point(34, 0)
        Me.CheckBoxRstConfirmaEncomenda.Name = "CheckBoxRstConfirmaEncomenda"
        Me.CheckBoxRstConfirmaEncomenda.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxRstConfirmaEncomenda.Size = New System.Drawing.Size(140, 17)
        Me.CheckBoxRstConfirmaEncomenda.TabIndex = 9
        Me.CheckBoxRstConfirmaEncomenda.Text = "Confirma Mudança Enc."
        Me.CheckBoxRstConfirmaEncomenda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxRstConfirmaEncomenda.UseVisualStyleBackColor = False
        Me.CheckBoxRstConfirmaEncomenda.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstGrava, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonCancela, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstSair, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstTools, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstPesquisa, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstUser, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstEncomenda, 0, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(71, 480)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ButtonRstGrava
        '
        Me.ButtonRstGrava.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstGrava.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonRstGrava.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstGrava.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstGrava.Location = New System.Drawing.Point(3, 291)
        Me.ButtonRstGrava.Name = "ButtonRstGrava"
        Me.ButtonRstGrava.Size = New System.Drawing.Size(65, 42)
        Me.ButtonRstGrava.TabIndex = 2
        Me.ButtonRstGrava.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = My.Resources.Resources.Forward___Next
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(3, 51)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 42)
        Me.Button2.TabIndex = 5
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ButtonCancela
        '
        Me.ButtonCancela.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCancela.BackgroundImage = My.Resources.Resources.Stop_2
        Me.ButtonCancela.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonCancela.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancela.Location = New System.Drawing.Point(3, 339)
        Me.ButtonCancela.Name = "ButtonCancela"
        Me.ButtonCancela.Size = New System.Drawing.Size(65, 42)
        Me.ButtonCancela.TabIndex = 3
        Me.ButtonCancela.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.compfile
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(3, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 42)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ButtonRstSair
        '
        Me.ButtonRstSair.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstSair.BackgroundImage = My.Resources.Resources.Shutdown
        Me.ButtonRstSair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstSair.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstSair.Location = New System.Drawing.Point(3, 435)
        Me.ButtonRstSair.Name = "ButtonRstSair"
        Me.ButtonRstSair.Size = New System.Drawing.Size(65, 42)
        Me.ButtonRstSair.TabIndex = 4
        Me.ButtonRstSair.UseVisualStyleBackColor = False
        '
        'ButtonRstTools
        '
        Me.ButtonRstTools.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstTools.BackgroundImage = My.Resources.Resources._Stop
        Me.ButtonRstTools.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstTools.Location = New System.Drawing.Point(3, 195)
        Me.ButtonRstTools.Name = "ButtonRstTools"
        Me.ButtonRstTools.Size = New System.Drawing.Size(65, 42)
        Me.ButtonRstTools.TabIndex = 5
        Me.ButtonRstTools.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = My.Resources.Resources.Back___Previous
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(3, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(65, 42)
        Me.Button3.TabIndex = 5
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ButtonRstPesquisa
        '
        Me.ButtonRstPesquisa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstPesquisa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstPesquisa.Image = My.Resources.Resources.folder_works
        Me.ButtonRstPesquisa.Location = New System.Drawing.Point(3, 147)
        Me.ButtonRstPesquisa.Name = "ButtonRstPesquisa"
        Me.ButtonRstPesquisa.Size = New System.Drawing.Size(65, 42)
        Me.ButtonRstPesquisa.TabIndex = 2
        Me.ButtonRstPesquisa.UseVisualStyleBackColor = True
        '
        'ButtonRstUser
        '
        Me.ButtonRstUser.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstUser.Location = New System.Drawing.Point(3, 387)
        Me.ButtonRstUser.Name = "ButtonRstUser"
        Me.ButtonRstUser.Size = New System.Drawing.Size(65, 42)
        Me.ButtonRstUser.TabIndex = 5
        Me.ButtonRstUser.UseVisualStyleBackColor = False
        '
        'ButtonRstEncomenda
        '
        Me.ButtonRstEncomenda.BackgroundImage = My.Resources.Resources.Add_Card
        Me.ButtonRstEncomenda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstEncomenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstEncomenda.Location = New System.Drawing.Point(3, 243)
        Me.ButtonRstEncomenda.Name = "ButtonRstEncomenda"
        Me.ButtonRstEncomenda.Size = New System.Drawing.Size(65, 42)
        Me.ButtonRstEncomenda.TabIndex = 2
        Me.ButtonRstEncomenda.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'TimerPrint
        '
        Me.TimerPrint.Interval = 2000
        '
        'Timeretiquetapequena
        '
        Me.Timeretiquetapequena.Interval = 2000
        '
        'FormRst1Entradas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(787, 478)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(793, 500)
        Me.Name = "FormRst1Entradas"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "2.01"
        Me.Text = "Recepção - Entradas Mat.Primas"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.PanelRSTParametrosSSCC.ResumeLayout(False)
        Me.PanelRSTParametrosSSCC.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxRstNossaEncomenda.ResumeLayout(False)
        Me.GroupBoxRstNossaEncomenda.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBoxNumFornecedor As System.Windows.Forms.TextBox
    Friend WithEvents PanelRSTParametrosSSCC As System.Windows.Forms.Panel
    Friend WithEvents LabelRstGeralSSCCMisto As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral04 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral03 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral17DataMaxValidade As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral15DataMinValidade As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral30Quantidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral22HIBCC As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral21NumeroSerie As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral20VarianteProduto As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral37QtdUnidades As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralNatureza As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralEstadoSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralTipoSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralLinhaProducao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralContemLinhasSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralUser As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDataRegisto As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralPeso As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodTipoMovimento As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQtdUnPorCaixa As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidadeEmUnidades As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidadeActual As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidadeReservada As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidadeInicial As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralModulo As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral422PaisOrigem As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral403CodRota As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral402NumEncomenda As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral401NumConsignacao As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral400NumRequesicao As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral18 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral16 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral13DataEmbalagem As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral11DataProducao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral10Lote As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral02EAN As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral01GTIN As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral00SSCC As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralArtigoId As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDescrição As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodigoArtigo As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstDepartamento As System.Windows.Forms.TextBox
    Friend WithEvents LabelRstDepartamento As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanelRstSSCCRecepcionados As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelDataEntrega As System.Windows.Forms.Label
    Friend WithEvents GroupBoxRstNossaEncomenda As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRstImprimir As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstNat As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstDesc1 As System.Windows.Forms.Label
    Friend WithEvents LabelRstDesc2 As System.Windows.Forms.Label
    Friend WithEvents LabelRstArmazemEntrada As System.Windows.Forms.Label
    Friend WithEvents LabelRstDesc3 As System.Windows.Forms.Label
    Friend WithEvents LabelRstCodTaxaIva As System.Windows.Forms.Label
    Friend WithEvents LabelRstTaxaIva As System.Windows.Forms.Label
    Friend WithEvents LabelRstPreçoUn As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstDescCab As System.Windows.Forms.Label
    Friend WithEvents LabelRstCondPag As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtdSat As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtdAcomulado As System.Windows.Forms.Label
    Friend WithEvents LabelPendente As System.Windows.Forms.Label
    Friend WithEvents LabelSatisfeito As System.Windows.Forms.Label
    Friend WithEvents LabelQtdEnc As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelDep As System.Windows.Forms.Label
    Friend WithEvents LabelQtdSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelAcumulado As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelCodigoArtigo As System.Windows.Forms.Label
    Friend WithEvents LabelRstDataEntrega As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelRstCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents LabelRstMoradaLin2 As System.Windows.Forms.Label
    Friend WithEvents LabelObs As System.Windows.Forms.Label
    Friend WithEvents LabelData As System.Windows.Forms.Label
    Friend WithEvents LabelTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents LabelNumDocumento As System.Windows.Forms.Label
    Friend WithEvents LabelRstMatricula As System.Windows.Forms.Label
    Friend WithEvents LabelRstDocEntrada As System.Windows.Forms.Label
    Friend WithEvents LabelRstNossaEncomenda As System.Windows.Forms.Label
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents LabelRstMensagemBD As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonRstGrava As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonCancela As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonRstSair As System.Windows.Forms.Button
    Friend WithEvents ButtonRstTools As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonRstPesquisa As System.Windows.Forms.Button
    Friend WithEvents ButtonRstUser As System.Windows.Forms.Button
    Friend WithEvents ButtonRstEncomenda As System.Windows.Forms.Button
End Class

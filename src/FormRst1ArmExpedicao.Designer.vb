Partial Class FormRst1ArmExpedicao
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst1ArmExpedicao))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBoxRst2Serie = New System.Windows.Forms.ComboBox
        Me.LabelFacturaReserva = New System.Windows.Forms.Label
        Me.CheckBoxFacturaReserva = New System.Windows.Forms.CheckBox
        Me.PanelRstParametrosSSCCMisto = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.LabelRstGeralenc = New System.Windows.Forms.Label
        Me.LabelRstGeralDirecao = New System.Windows.Forms.Label
        Me.LabelRstGeralEncCliCabIdEnc = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LabelRstIdDepartamento = New System.Windows.Forms.Label
        Me.LabelRstIdTipoDocumento = New System.Windows.Forms.Label
        Me.LabelRstIdCab = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Bonus = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.LabelRstGeralIdLinhaBonus = New System.Windows.Forms.Label
        Me.LabelRstGeralArmazem = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LabelRstGeralQuantAnulada = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.LabelRstGeralQtdSat = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.LabelRstGeralQtdPend = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.LabelRstGeralIdLinha = New System.Windows.Forms.Label
        Me.LabelRstGeralIdArtigo = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.LabelRstGeralCodIva = New System.Windows.Forms.Label
        Me.LabelRstGeralDesc3 = New System.Windows.Forms.Label
        Me.LabelRstGeralTipoLinha = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.LabelRstGeralPrecoUn = New System.Windows.Forms.Label
        Me.LabelRstGeralDesc2 = New System.Windows.Forms.Label
        Me.LabelRstGeralTaxaIva = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.LabelRstGeralDesc1 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelRstGeralIdLinhaEnc = New System.Windows.Forms.Label
        Me.LabelRstGeralQuantidade = New System.Windows.Forms.Label
        Me.LabelRstGeralLote = New System.Windows.Forms.Label
        Me.LabelRstGeralCodArtigo = New System.Windows.Forms.Label
        Me.LabelRstGeralArtigoId = New System.Windows.Forms.Label
        Me.LabelRstGeralNumItemMovimento = New System.Windows.Forms.Label
        Me.LabelRstGeralNumItem = New System.Windows.Forms.Label
        Me.LabelRstGeralEstadoSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralTipoSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralCodTipoMovimento = New System.Windows.Forms.Label
        Me.LabelRstGeralIdCabSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralIdLinhaSSCC = New System.Windows.Forms.Label
        Me.LabelRstGeralUser = New System.Windows.Forms.Label
        Me.LabelRstGeralDataRegisto = New System.Windows.Forms.Label
        Me.LabelRstGeralPeso = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.LabelRstGeralModulo = New System.Windows.Forms.Label
        Me.LabelRstGeral422PaisOrigem = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.LabelRstGeral403CodRota = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.LabelRstGeral402NumEncomenda = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.LabelRstGeral400NumRequesicao = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.LabelRstGeral00SSCC = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.CheckBoxRstPaletes = New System.Windows.Forms.CheckBox
        Me.TextBoxRstQtdPalete = New System.Windows.Forms.TextBox
        Me.LabelRstPalete = New System.Windows.Forms.Label
        Me.PanelEliminaLinSSCC = New System.Windows.Forms.Panel
        Me.LabelRstEliminaDescricao = New System.Windows.Forms.Label
        Me.LabelRstEliminaIdLinhasscclin = New System.Windows.Forms.Label
        Me.LabelRstEliminaIdLinha = New System.Windows.Forms.Label
        Me.LabelRstEliminaSSCC = New System.Windows.Forms.Label
        Me.LabelRstEliminaqtdunidades = New System.Windows.Forms.Label
        Me.LabelRstEliminaqtdcx = New System.Windows.Forms.Label
        Me.LabelRstEliminaQTD = New System.Windows.Forms.Label
        Me.LabelRstEliminaCodigoart = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.FlowLayoutPanelSSCCLin = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.TableLayoutPanelGrava = New System.Windows.Forms.TableLayoutPanel
        Me.TextBoxMatricula = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FlowLayoutPanelRstSSCCExpedidos = New System.Windows.Forms.FlowLayoutPanel
        Me.TextBoxRstDepartamento = New System.Windows.Forms.TextBox
        Me.PanelSSCCActivo = New System.Windows.Forms.Panel
        Me.Button9 = New System.Windows.Forms.Button
        Me.LabelSSCCActivoValidade = New System.Windows.Forms.Label
        Me.LabelRstSSCCActivoStock = New System.Windows.Forms.Label
        Me.LabelRstSSCCAcomulado = New System.Windows.Forms.Label
        Me.LabelSSCCActivoLote = New System.Windows.Forms.Label
        Me.LabelRstSSCCActivo = New System.Windows.Forms.Label
        Me.TextBoxRstQtdRetirada = New System.Windows.Forms.TextBox
        Me.LabelRstDepartamento = New System.Windows.Forms.Label
        Me.CheckBoxGravar = New System.Windows.Forms.CheckBox
        Me.FlowLayoutPanelSSCC = New System.Windows.Forms.FlowLayoutPanel
        Me.LabelRstDocSaida = New System.Windows.Forms.Label
        Me.LabelRstNumExpedicao = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabelRstQtdEmFalta = New System.Windows.Forms.Label
        Me.LabelRstQtd = New System.Windows.Forms.Label
        Me.LabelRstQtdBonus = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LabelRstQtdEnc = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelRstStockSSCCAberto = New System.Windows.Forms.Label
        Me.LabelRstStockArm = New System.Windows.Forms.Label
        Me.LabelRstDataEntrega = New System.Windows.Forms.Label
        Me.LabelDataEntrega = New System.Windows.Forms.Label
        Me.CheckBoxRstUrgente = New System.Windows.Forms.CheckBox
        Me.FlowLayoutPanelRstSCCStock = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanelRstLinEnc = New System.Windows.Forms.FlowLayoutPanel
        Me.LabelRstObs = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelRstCodigoPostal = New System.Windows.Forms.Label
        Me.LabelRstEstado = New System.Windows.Forms.Label
        Me.LabelRstMoradaLin2 = New System.Windows.Forms.Label
        Me.LabelRstMoradaLin1 = New System.Windows.Forms.Label
        Me.LabelRstNumCliente = New System.Windows.Forms.Label
        Me.LabelRstNomeCliente = New System.Windows.Forms.Label
        Me.TextBoxRstNumEncomenda = New System.Windows.Forms.TextBox
        Me.DateTimePickerRstPaletizacao = New System.Windows.Forms.DateTimePicker
        Me.PanelGoogleMaps = New System.Windows.Forms.Panel
        Me.Button12 = New System.Windows.Forms.Button
        Me.LabelRstSSCCCab = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LabelRstDescricao = New System.Windows.Forms.Label
        Me.LabelRstCodArtigo = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonRstSair = New System.Windows.Forms.Button
        Me.ButtonRstSeguinte = New System.Windows.Forms.Button
        Me.ButtonRstAnterior = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonRstGravar = New System.Windows.Forms.Button
        Me.ButtonTiposPalete = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TimerPrint = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelRstParametrosSSCCMisto.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelEliminaLinSSCC.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanelGrava.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelSSCCActivo.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelGoogleMaps.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(787, 478)
        Me.SplitContainer1.SplitterDistance = 714
        Me.SplitContainer1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.00418!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.995816!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(714, 478)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBoxRst2Serie)
        Me.Panel1.Controls.Add(Me.LabelFacturaReserva)
        Me.Panel1.Controls.Add(Me.CheckBoxFacturaReserva)
        Me.Panel1.Controls.Add(Me.PanelRstParametrosSSCCMisto)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.PanelEliminaLinSSCC)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanelRstSSCCExpedidos)
        Me.Panel1.Controls.Add(Me.TextBoxRstDepartamento)
        Me.Panel1.Controls.Add(Me.PanelSSCCActivo)
        Me.Panel1.Controls.Add(Me.LabelRstDepartamento)
        Me.Panel1.Controls.Add(Me.CheckBoxGravar)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanelSSCC)
        Me.Panel1.Controls.Add(Me.LabelRstDocSaida)
        Me.Panel1.Controls.Add(Me.LabelRstNumExpedicao)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.LabelRstDataEntrega)
        Me.Panel1.Controls.Add(Me.LabelDataEntrega)
        Me.Panel1.Controls.Add(Me.CheckBoxRstUrgente)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanelRstSCCStock)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanelRstLinEnc)
        Me.Panel1.Controls.Add(Me.LabelRstObs)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.TextBoxRstNumEncomenda)
        Me.Panel1.Controls.Add(Me.DateTimePickerRstPaletizacao)
        Me.Panel1.Controls.Add(Me.PanelGoogleMaps)
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(708, 428)
        Me.Panel1.TabIndex = 10
        '
        'ComboBoxRst2Serie
        '
        Me.ComboBoxRst2Serie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxRst2Serie.FormattingEnabled = True
        Me.ComboBoxRst2Serie.Location = New System.Drawing.Point(521, 20)
        Me.ComboBoxRst2Serie.Name = "ComboBoxRst2Serie"
        Me.ComboBoxRst2Serie.Size = New System.Drawing.Size(82, 21)
        Me.ComboBoxRst2Serie.TabIndex = 2
        '
        'LabelFacturaReserva
        '
        Me.LabelFacturaReserva.BackColor = System.Drawing.Color.Transparent
        Me.LabelFacturaReserva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFacturaReserva.ForeColor = System.Drawing.Color.Red
        Me.LabelFacturaReserva.Location = New System.Drawing.Point(324, 64)
        Me.LabelFacturaReserva.Name = "LabelFacturaReserva"
        Me.LabelFacturaReserva.Size = New System.Drawing.Size(91, 33)
        Me.LabelFacturaReserva.TabIndex = 6
        Me.LabelFacturaReserva.Text = "FACTURA RESERVA"
        Me.LabelFacturaReserva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelFacturaReserva.Visible = False
        '
        'CheckBoxFacturaReserva
        '
        Me.CheckBoxFacturaReserva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFacturaReserva.AutoSize = True
        Me.CheckBoxFacturaReserva.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxFacturaReserva.Enabled = False
        Me.CheckBoxFacturaReserva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxFacturaReserva.Location = New System.Drawing.Point(484, 60)
        Me.CheckBoxFacturaReserva.Name = "CheckBoxFacturaReserva"
        Me.CheckBoxFacturaReserva.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxFacturaReserva.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxFacturaReserva.TabIndex = 39
        Me.CheckBoxFacturaReserva.Text = "Factura Reserva"
        Me.CheckBoxFacturaReserva.UseVisualStyleBackColor = False
        Me.CheckBoxFacturaReserva.Visible = False
        '
        'PanelRstParametrosSSCCMisto
        '
        Me.PanelRstParametrosSSCCMisto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelRstParametrosSSCCMisto.BackColor = System.Drawing.Color.LightGreen
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.GroupBox2)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Button8)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.GroupBox5)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.GroupBox1)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label5)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label14)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label11)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label18)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label9)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label33)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label7)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label34)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label32)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label15)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label6)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label4)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label12)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralIdLinhaEnc)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralQuantidade)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralLote)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralCodArtigo)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralArtigoId)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralNumItemMovimento)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralNumItem)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralEstadoSSCC)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralTipoSSCC)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralCodTipoMovimento)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralIdCabSSCC)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralIdLinhaSSCC)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralUser)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralDataRegisto)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralPeso)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label55)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label54)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label53)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeralModulo)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeral422PaisOrigem)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label45)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeral403CodRota)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label44)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeral402NumEncomenda)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label43)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label42)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeral400NumRequesicao)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label40)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.LabelRstGeral00SSCC)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label3)
        Me.PanelRstParametrosSSCCMisto.Controls.Add(Me.Label2)
        Me.PanelRstParametrosSSCCMisto.Location = New System.Drawing.Point(6, 85)
        Me.PanelRstParametrosSSCCMisto.Name = "PanelRstParametrosSSCCMisto"
        Me.PanelRstParametrosSSCCMisto.Size = New System.Drawing.Size(84, 64)
        Me.PanelRstParametrosSSCCMisto.TabIndex = 19
        Me.PanelRstParametrosSSCCMisto.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.LabelRstGeralenc)
        Me.GroupBox2.Controls.Add(Me.LabelRstGeralDirecao)
        Me.GroupBox2.Controls.Add(Me.LabelRstGeralEncCliCabIdEnc)
        Me.GroupBox2.Location = New System.Drawing.Point(250, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(257, 55)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Encomenda Cliente Cab"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label13.Location = New System.Drawing.Point(6, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "IntDireção"
        '
        'LabelRstGeralenc
        '
        Me.LabelRstGeralenc.AutoSize = True
        Me.LabelRstGeralenc.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LabelRstGeralenc.Location = New System.Drawing.Point(6, 18)
        Me.LabelRstGeralenc.Name = "LabelRstGeralenc"
        Me.LabelRstGeralenc.Size = New System.Drawing.Size(73, 13)
        Me.LabelRstGeralenc.TabIndex = 1
        Me.LabelRstGeralenc.Text = "IdEncomenda"
        '
        'LabelRstGeralDirecao
        '
        Me.LabelRstGeralDirecao.AutoSize = True
        Me.LabelRstGeralDirecao.Location = New System.Drawing.Point(89, 34)
        Me.LabelRstGeralDirecao.Name = "LabelRstGeralDirecao"
        Me.LabelRstGeralDirecao.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralDirecao.TabIndex = 2
        Me.LabelRstGeralDirecao.Text = "0"
        '
        'LabelRstGeralEncCliCabIdEnc
        '
        Me.LabelRstGeralEncCliCabIdEnc.AutoSize = True
        Me.LabelRstGeralEncCliCabIdEnc.Location = New System.Drawing.Point(89, 18)
        Me.LabelRstGeralEncCliCabIdEnc.Name = "LabelRstGeralEncCliCabIdEnc"
        Me.LabelRstGeralEncCliCabIdEnc.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralEncCliCabIdEnc.TabIndex = 2
        Me.LabelRstGeralEncCliCabIdEnc.Text = "0"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(243, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(21, 18)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "X"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelRstIdDepartamento)
        Me.GroupBox5.Controls.Add(Me.LabelRstIdTipoDocumento)
        Me.GroupBox5.Controls.Add(Me.LabelRstIdCab)
        Me.GroupBox5.Location = New System.Drawing.Point(250, 246)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(199, 75)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dados Ocultos Cab"
        '
        'LabelRstIdDepartamento
        '
        Me.LabelRstIdDepartamento.AutoSize = True
        Me.LabelRstIdDepartamento.Location = New System.Drawing.Point(9, 48)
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
        Me.LabelRstIdTipoDocumento.Text = "0"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Bonus)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralIdLinhaBonus)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralArmazem)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralQuantAnulada)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralQtdSat)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralQtdPend)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralIdLinha)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralIdArtigo)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralCodIva)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralDesc3)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralTipoLinha)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralPrecoUn)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralDesc2)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralTaxaIva)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.LabelRstGeralDesc1)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(250, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 126)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Encomenda Cliente Lin"
        '
        'Bonus
        '
        Me.Bonus.AutoSize = True
        Me.Bonus.Location = New System.Drawing.Point(152, 100)
        Me.Bonus.Name = "Bonus"
        Me.Bonus.Size = New System.Drawing.Size(56, 17)
        Me.Bonus.TabIndex = 3
        Me.Bonus.Text = "Bonus"
        Me.Bonus.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label23.Location = New System.Drawing.Point(149, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "CodIva:"
        '
        'LabelRstGeralIdLinhaBonus
        '
        Me.LabelRstGeralIdLinhaBonus.AutoSize = True
        Me.LabelRstGeralIdLinhaBonus.Location = New System.Drawing.Point(199, 83)
        Me.LabelRstGeralIdLinhaBonus.Name = "LabelRstGeralIdLinhaBonus"
        Me.LabelRstGeralIdLinhaBonus.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralIdLinhaBonus.TabIndex = 2
        Me.LabelRstGeralIdLinhaBonus.Text = "0"
        '
        'LabelRstGeralArmazem
        '
        Me.LabelRstGeralArmazem.AutoSize = True
        Me.LabelRstGeralArmazem.Location = New System.Drawing.Point(58, 57)
        Me.LabelRstGeralArmazem.Name = "LabelRstGeralArmazem"
        Me.LabelRstGeralArmazem.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralArmazem.TabIndex = 2
        Me.LabelRstGeralArmazem.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label24.Location = New System.Drawing.Point(118, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "IdLinhaBonus:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label17.Location = New System.Drawing.Point(147, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "ArtigoId:"
        '
        'LabelRstGeralQuantAnulada
        '
        Me.LabelRstGeralQuantAnulada.AutoSize = True
        Me.LabelRstGeralQuantAnulada.Location = New System.Drawing.Point(58, 110)
        Me.LabelRstGeralQuantAnulada.Name = "LabelRstGeralQuantAnulada"
        Me.LabelRstGeralQuantAnulada.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralQuantAnulada.TabIndex = 2
        Me.LabelRstGeralQuantAnulada.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label26.Location = New System.Drawing.Point(136, 36)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "TipoLinha:"
        '
        'LabelRstGeralQtdSat
        '
        Me.LabelRstGeralQtdSat.AutoSize = True
        Me.LabelRstGeralQtdSat.Location = New System.Drawing.Point(58, 97)
        Me.LabelRstGeralQtdSat.Name = "LabelRstGeralQtdSat"
        Me.LabelRstGeralQtdSat.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralQtdSat.TabIndex = 2
        Me.LabelRstGeralQtdSat.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label27.Location = New System.Drawing.Point(141, 49)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "PreçoUn:"
        '
        'LabelRstGeralQtdPend
        '
        Me.LabelRstGeralQtdPend.AutoSize = True
        Me.LabelRstGeralQtdPend.Location = New System.Drawing.Point(58, 84)
        Me.LabelRstGeralQtdPend.Name = "LabelRstGeralQtdPend"
        Me.LabelRstGeralQtdPend.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralQtdPend.TabIndex = 2
        Me.LabelRstGeralQtdPend.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label29.Location = New System.Drawing.Point(144, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "TaxaIva:"
        '
        'LabelRstGeralIdLinha
        '
        Me.LabelRstGeralIdLinha.AutoSize = True
        Me.LabelRstGeralIdLinha.Location = New System.Drawing.Point(58, 70)
        Me.LabelRstGeralIdLinha.Name = "LabelRstGeralIdLinha"
        Me.LabelRstGeralIdLinha.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralIdLinha.TabIndex = 2
        Me.LabelRstGeralIdLinha.Text = "0"
        '
        'LabelRstGeralIdArtigo
        '
        Me.LabelRstGeralIdArtigo.AutoSize = True
        Me.LabelRstGeralIdArtigo.Location = New System.Drawing.Point(199, 8)
        Me.LabelRstGeralIdArtigo.Name = "LabelRstGeralIdArtigo"
        Me.LabelRstGeralIdArtigo.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralIdArtigo.TabIndex = 2
        Me.LabelRstGeralIdArtigo.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label30.Location = New System.Drawing.Point(6, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "QtdAnul"
        '
        'LabelRstGeralCodIva
        '
        Me.LabelRstGeralCodIva.AutoSize = True
        Me.LabelRstGeralCodIva.Location = New System.Drawing.Point(199, 23)
        Me.LabelRstGeralCodIva.Name = "LabelRstGeralCodIva"
        Me.LabelRstGeralCodIva.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralCodIva.TabIndex = 2
        Me.LabelRstGeralCodIva.Text = "0"
        '
        'LabelRstGeralDesc3
        '
        Me.LabelRstGeralDesc3.AutoSize = True
        Me.LabelRstGeralDesc3.Location = New System.Drawing.Point(58, 44)
        Me.LabelRstGeralDesc3.Name = "LabelRstGeralDesc3"
        Me.LabelRstGeralDesc3.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralDesc3.TabIndex = 2
        Me.LabelRstGeralDesc3.Text = "0"
        '
        'LabelRstGeralTipoLinha
        '
        Me.LabelRstGeralTipoLinha.AutoSize = True
        Me.LabelRstGeralTipoLinha.Location = New System.Drawing.Point(199, 36)
        Me.LabelRstGeralTipoLinha.Name = "LabelRstGeralTipoLinha"
        Me.LabelRstGeralTipoLinha.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralTipoLinha.TabIndex = 2
        Me.LabelRstGeralTipoLinha.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label28.Location = New System.Drawing.Point(6, 97)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "QtdSat"
        '
        'LabelRstGeralPrecoUn
        '
        Me.LabelRstGeralPrecoUn.AutoSize = True
        Me.LabelRstGeralPrecoUn.Location = New System.Drawing.Point(199, 49)
        Me.LabelRstGeralPrecoUn.Name = "LabelRstGeralPrecoUn"
        Me.LabelRstGeralPrecoUn.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralPrecoUn.TabIndex = 2
        Me.LabelRstGeralPrecoUn.Text = "0"
        '
        'LabelRstGeralDesc2
        '
        Me.LabelRstGeralDesc2.AutoSize = True
        Me.LabelRstGeralDesc2.Location = New System.Drawing.Point(58, 31)
        Me.LabelRstGeralDesc2.Name = "LabelRstGeralDesc2"
        Me.LabelRstGeralDesc2.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralDesc2.TabIndex = 2
        Me.LabelRstGeralDesc2.Text = "0"
        '
        'LabelRstGeralTaxaIva
        '
        Me.LabelRstGeralTaxaIva.AutoSize = True
        Me.LabelRstGeralTaxaIva.Location = New System.Drawing.Point(199, 62)
        Me.LabelRstGeralTaxaIva.Name = "LabelRstGeralTaxaIva"
        Me.LabelRstGeralTaxaIva.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralTaxaIva.TabIndex = 2
        Me.LabelRstGeralTaxaIva.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label25.Location = New System.Drawing.Point(6, 84)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "QtdPend"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label16.Location = New System.Drawing.Point(6, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Desc1:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label19.Location = New System.Drawing.Point(6, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Desc2:"
        '
        'LabelRstGeralDesc1
        '
        Me.LabelRstGeralDesc1.AutoSize = True
        Me.LabelRstGeralDesc1.Location = New System.Drawing.Point(58, 16)
        Me.LabelRstGeralDesc1.Name = "LabelRstGeralDesc1"
        Me.LabelRstGeralDesc1.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstGeralDesc1.TabIndex = 2
        Me.LabelRstGeralDesc1.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label20.Location = New System.Drawing.Point(6, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Desc3:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label22.Location = New System.Drawing.Point(6, 70)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "IdLinha"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label21.Location = New System.Drawing.Point(6, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Arm:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label5.Location = New System.Drawing.Point(5, 334)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "IdLinhaEnc"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label14.Location = New System.Drawing.Point(6, 321)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Quantidade"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label11.Location = New System.Drawing.Point(6, 308)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Lote"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label18.Location = New System.Drawing.Point(6, 282)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "CodArtigo"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label9.Location = New System.Drawing.Point(6, 295)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "ArtigoId"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label33.Location = New System.Drawing.Point(318, 218)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "NumItem"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.Location = New System.Drawing.Point(6, 269)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "NumItem"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label34.Location = New System.Drawing.Point(2, 186)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 13)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "EstadoSSCC"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label32.Location = New System.Drawing.Point(2, 173)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 13)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "TipoSSCC"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label15.Location = New System.Drawing.Point(5, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "codTipoMov"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label6.Location = New System.Drawing.Point(5, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Id_CabSSCC"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label4.Location = New System.Drawing.Point(6, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Id_LinhaSSCC"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label12.Location = New System.Drawing.Point(5, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "00-SSCC"
        '
        'LabelRstGeralIdLinhaEnc
        '
        Me.LabelRstGeralIdLinhaEnc.AutoSize = True
        Me.LabelRstGeralIdLinhaEnc.Location = New System.Drawing.Point(131, 334)
        Me.LabelRstGeralIdLinhaEnc.Name = "LabelRstGeralIdLinhaEnc"
        Me.LabelRstGeralIdLinhaEnc.Size = New System.Drawing.Size(61, 13)
        Me.LabelRstGeralIdLinhaEnc.TabIndex = 13
        Me.LabelRstGeralIdLinhaEnc.Text = "IdLinhaEnc"
        '
        'LabelRstGeralQuantidade
        '
        Me.LabelRstGeralQuantidade.AutoSize = True
        Me.LabelRstGeralQuantidade.Location = New System.Drawing.Point(131, 321)
        Me.LabelRstGeralQuantidade.Name = "LabelRstGeralQuantidade"
        Me.LabelRstGeralQuantidade.Size = New System.Drawing.Size(62, 13)
        Me.LabelRstGeralQuantidade.TabIndex = 13
        Me.LabelRstGeralQuantidade.Text = "Quantidade"
        '
        'LabelRstGeralLote
        '
        Me.LabelRstGeralLote.AutoSize = True
        Me.LabelRstGeralLote.Location = New System.Drawing.Point(131, 308)
        Me.LabelRstGeralLote.Name = "LabelRstGeralLote"
        Me.LabelRstGeralLote.Size = New System.Drawing.Size(28, 13)
        Me.LabelRstGeralLote.TabIndex = 13
        Me.LabelRstGeralLote.Text = "Lote"
        '
        'LabelRstGeralCodArtigo
        '
        Me.LabelRstGeralCodArtigo.AutoSize = True
        Me.LabelRstGeralCodArtigo.Location = New System.Drawing.Point(131, 282)
        Me.LabelRstGeralCodArtigo.Name = "LabelRstGeralCodArtigo"
        Me.LabelRstGeralCodArtigo.Size = New System.Drawing.Size(53, 13)
        Me.LabelRstGeralCodArtigo.TabIndex = 13
        Me.LabelRstGeralCodArtigo.Text = "CodArtigo"
        '
        'LabelRstGeralArtigoId
        '
        Me.LabelRstGeralArtigoId.AutoSize = True
        Me.LabelRstGeralArtigoId.Location = New System.Drawing.Point(131, 295)
        Me.LabelRstGeralArtigoId.Name = "LabelRstGeralArtigoId"
        Me.LabelRstGeralArtigoId.Size = New System.Drawing.Size(43, 13)
        Me.LabelRstGeralArtigoId.TabIndex = 13
        Me.LabelRstGeralArtigoId.Text = "ArtigoId"
        '
        'LabelRstGeralNumItemMovimento
        '
        Me.LabelRstGeralNumItemMovimento.AutoSize = True
        Me.LabelRstGeralNumItemMovimento.Location = New System.Drawing.Point(368, 218)
        Me.LabelRstGeralNumItemMovimento.Name = "LabelRstGeralNumItemMovimento"
        Me.LabelRstGeralNumItemMovimento.Size = New System.Drawing.Size(101, 13)
        Me.LabelRstGeralNumItemMovimento.TabIndex = 13
        Me.LabelRstGeralNumItemMovimento.Text = "NumItemMovimento"
        '
        'LabelRstGeralNumItem
        '
        Me.LabelRstGeralNumItem.AutoSize = True
        Me.LabelRstGeralNumItem.Location = New System.Drawing.Point(131, 269)
        Me.LabelRstGeralNumItem.Name = "LabelRstGeralNumItem"
        Me.LabelRstGeralNumItem.Size = New System.Drawing.Size(49, 13)
        Me.LabelRstGeralNumItem.TabIndex = 13
        Me.LabelRstGeralNumItem.Text = "NumItem"
        '
        'LabelRstGeralEstadoSSCC
        '
        Me.LabelRstGeralEstadoSSCC.AutoSize = True
        Me.LabelRstGeralEstadoSSCC.Location = New System.Drawing.Point(128, 186)
        Me.LabelRstGeralEstadoSSCC.Name = "LabelRstGeralEstadoSSCC"
        Me.LabelRstGeralEstadoSSCC.Size = New System.Drawing.Size(68, 13)
        Me.LabelRstGeralEstadoSSCC.TabIndex = 13
        Me.LabelRstGeralEstadoSSCC.Text = "EstadoSSCC"
        '
        'LabelRstGeralTipoSSCC
        '
        Me.LabelRstGeralTipoSSCC.AutoSize = True
        Me.LabelRstGeralTipoSSCC.Location = New System.Drawing.Point(128, 173)
        Me.LabelRstGeralTipoSSCC.Name = "LabelRstGeralTipoSSCC"
        Me.LabelRstGeralTipoSSCC.Size = New System.Drawing.Size(56, 13)
        Me.LabelRstGeralTipoSSCC.TabIndex = 13
        Me.LabelRstGeralTipoSSCC.Text = "TipoSSCC"
        '
        'LabelRstGeralCodTipoMovimento
        '
        Me.LabelRstGeralCodTipoMovimento.AutoSize = True
        Me.LabelRstGeralCodTipoMovimento.Location = New System.Drawing.Point(131, 160)
        Me.LabelRstGeralCodTipoMovimento.Name = "LabelRstGeralCodTipoMovimento"
        Me.LabelRstGeralCodTipoMovimento.Size = New System.Drawing.Size(68, 13)
        Me.LabelRstGeralCodTipoMovimento.TabIndex = 13
        Me.LabelRstGeralCodTipoMovimento.Text = "CodTipoMov"
        '
        'LabelRstGeralIdCabSSCC
        '
        Me.LabelRstGeralIdCabSSCC.AutoSize = True
        Me.LabelRstGeralIdCabSSCC.Location = New System.Drawing.Point(130, 145)
        Me.LabelRstGeralIdCabSSCC.Name = "LabelRstGeralIdCabSSCC"
        Me.LabelRstGeralIdCabSSCC.Size = New System.Drawing.Size(69, 13)
        Me.LabelRstGeralIdCabSSCC.TabIndex = 13
        Me.LabelRstGeralIdCabSSCC.Text = "Id_CabSSCC"
        '
        'LabelRstGeralIdLinhaSSCC
        '
        Me.LabelRstGeralIdLinhaSSCC.AutoSize = True
        Me.LabelRstGeralIdLinhaSSCC.Location = New System.Drawing.Point(131, 256)
        Me.LabelRstGeralIdLinhaSSCC.Name = "LabelRstGeralIdLinhaSSCC"
        Me.LabelRstGeralIdLinhaSSCC.Size = New System.Drawing.Size(76, 13)
        Me.LabelRstGeralIdLinhaSSCC.TabIndex = 13
        Me.LabelRstGeralIdLinhaSSCC.Text = "Id_LinhaSSCC"
        '
        'LabelRstGeralUser
        '
        Me.LabelRstGeralUser.AutoSize = True
        Me.LabelRstGeralUser.Location = New System.Drawing.Point(130, 132)
        Me.LabelRstGeralUser.Name = "LabelRstGeralUser"
        Me.LabelRstGeralUser.Size = New System.Drawing.Size(29, 13)
        Me.LabelRstGeralUser.TabIndex = 13
        Me.LabelRstGeralUser.Text = "User"
        '
        'LabelRstGeralDataRegisto
        '
        Me.LabelRstGeralDataRegisto.AutoSize = True
        Me.LabelRstGeralDataRegisto.Location = New System.Drawing.Point(130, 119)
        Me.LabelRstGeralDataRegisto.Name = "LabelRstGeralDataRegisto"
        Me.LabelRstGeralDataRegisto.Size = New System.Drawing.Size(66, 13)
        Me.LabelRstGeralDataRegisto.TabIndex = 10
        Me.LabelRstGeralDataRegisto.Text = "DataRegisto"
        '
        'LabelRstGeralPeso
        '
        Me.LabelRstGeralPeso.AutoSize = True
        Me.LabelRstGeralPeso.Location = New System.Drawing.Point(130, 106)
        Me.LabelRstGeralPeso.Name = "LabelRstGeralPeso"
        Me.LabelRstGeralPeso.Size = New System.Drawing.Size(31, 13)
        Me.LabelRstGeralPeso.TabIndex = 11
        Me.LabelRstGeralPeso.Text = "Peso"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label55.Location = New System.Drawing.Point(5, 132)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 13)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "User"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label54.Location = New System.Drawing.Point(4, 119)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 13)
        Me.Label54.TabIndex = 17
        Me.Label54.Text = "DataRegisto"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label53.Location = New System.Drawing.Point(5, 106)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 13)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "Peso"
        '
        'LabelRstGeralModulo
        '
        Me.LabelRstGeralModulo.AutoSize = True
        Me.LabelRstGeralModulo.Location = New System.Drawing.Point(130, 93)
        Me.LabelRstGeralModulo.Name = "LabelRstGeralModulo"
        Me.LabelRstGeralModulo.Size = New System.Drawing.Size(42, 13)
        Me.LabelRstGeralModulo.TabIndex = 15
        Me.LabelRstGeralModulo.Text = "Modulo"
        '
        'LabelRstGeral422PaisOrigem
        '
        Me.LabelRstGeral422PaisOrigem.AutoSize = True
        Me.LabelRstGeral422PaisOrigem.Location = New System.Drawing.Point(130, 80)
        Me.LabelRstGeral422PaisOrigem.Name = "LabelRstGeral422PaisOrigem"
        Me.LabelRstGeral422PaisOrigem.Size = New System.Drawing.Size(81, 13)
        Me.LabelRstGeral422PaisOrigem.TabIndex = 16
        Me.LabelRstGeral422PaisOrigem.Text = "422-PaisOrigem"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label45.Location = New System.Drawing.Point(5, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(42, 13)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Modulo"
        '
        'LabelRstGeral403CodRota
        '
        Me.LabelRstGeral403CodRota.AutoSize = True
        Me.LabelRstGeral403CodRota.Location = New System.Drawing.Point(130, 67)
        Me.LabelRstGeral403CodRota.Name = "LabelRstGeral403CodRota"
        Me.LabelRstGeral403CodRota.Size = New System.Drawing.Size(70, 13)
        Me.LabelRstGeral403CodRota.TabIndex = 4
        Me.LabelRstGeral403CodRota.Text = "403-CodRota"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label44.Location = New System.Drawing.Point(5, 80)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(81, 13)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "422-PaisOrigem"
        '
        'LabelRstGeral402NumEncomenda
        '
        Me.LabelRstGeral402NumEncomenda.AutoSize = True
        Me.LabelRstGeral402NumEncomenda.Location = New System.Drawing.Point(130, 54)
        Me.LabelRstGeral402NumEncomenda.Name = "LabelRstGeral402NumEncomenda"
        Me.LabelRstGeral402NumEncomenda.Size = New System.Drawing.Size(107, 13)
        Me.LabelRstGeral402NumEncomenda.TabIndex = 2
        Me.LabelRstGeral402NumEncomenda.Text = "402-NumEncomenda"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label43.Location = New System.Drawing.Point(5, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 13)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "403-CodRota"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label42.Location = New System.Drawing.Point(5, 54)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 13)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "402-NumEncomenda"
        '
        'LabelRstGeral400NumRequesicao
        '
        Me.LabelRstGeral400NumRequesicao.AutoSize = True
        Me.LabelRstGeral400NumRequesicao.Location = New System.Drawing.Point(130, 41)
        Me.LabelRstGeral400NumRequesicao.Name = "LabelRstGeral400NumRequesicao"
        Me.LabelRstGeral400NumRequesicao.Size = New System.Drawing.Size(107, 13)
        Me.LabelRstGeral400NumRequesicao.TabIndex = 9
        Me.LabelRstGeral400NumRequesicao.Text = "400-NumRequesicao"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label40.Location = New System.Drawing.Point(5, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(107, 13)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "400-NumRequesicao"
        '
        'LabelRstGeral00SSCC
        '
        Me.LabelRstGeral00SSCC.AutoSize = True
        Me.LabelRstGeral00SSCC.Location = New System.Drawing.Point(130, 28)
        Me.LabelRstGeral00SSCC.Name = "LabelRstGeral00SSCC"
        Me.LabelRstGeral00SSCC.Size = New System.Drawing.Size(35, 13)
        Me.LabelRstGeral00SSCC.TabIndex = 7
        Me.LabelRstGeral00SSCC.Text = "SSCC"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 236)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(235, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Parametros SSCC Misto LIN"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(243, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Parametros SSCC Misto CAB"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel7.Controls.Add(Me.CheckBoxRstPaletes)
        Me.Panel7.Controls.Add(Me.TextBoxRstQtdPalete)
        Me.Panel7.Controls.Add(Me.LabelRstPalete)
        Me.Panel7.Location = New System.Drawing.Point(438, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(81, 56)
        Me.Panel7.TabIndex = 38
        '
        'CheckBoxRstPaletes
        '
        Me.CheckBoxRstPaletes.AutoSize = True
        Me.CheckBoxRstPaletes.Location = New System.Drawing.Point(7, 34)
        Me.CheckBoxRstPaletes.Name = "CheckBoxRstPaletes"
        Me.CheckBoxRstPaletes.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRstPaletes.TabIndex = 7
        Me.CheckBoxRstPaletes.UseVisualStyleBackColor = True
        '
        'TextBoxRstQtdPalete
        '
        Me.TextBoxRstQtdPalete.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstQtdPalete.Location = New System.Drawing.Point(26, 27)
        Me.TextBoxRstQtdPalete.Name = "TextBoxRstQtdPalete"
        Me.TextBoxRstQtdPalete.Size = New System.Drawing.Size(52, 26)
        Me.TextBoxRstQtdPalete.TabIndex = 6
        Me.TextBoxRstQtdPalete.Text = "0"
        Me.TextBoxRstQtdPalete.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRstPalete
        '
        Me.LabelRstPalete.Location = New System.Drawing.Point(4, 3)
        Me.LabelRstPalete.Name = "LabelRstPalete"
        Me.LabelRstPalete.Size = New System.Drawing.Size(74, 21)
        Me.LabelRstPalete.TabIndex = 5
        Me.LabelRstPalete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEliminaLinSSCC
        '
        Me.PanelEliminaLinSSCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEliminaLinSSCC.BackColor = System.Drawing.Color.PeachPuff
        Me.PanelEliminaLinSSCC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaDescricao)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaIdLinhasscclin)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaIdLinha)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaSSCC)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaqtdunidades)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaqtdcx)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaQTD)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.LabelRstEliminaCodigoart)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.Button14)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.Button13)
        Me.PanelEliminaLinSSCC.Controls.Add(Me.FlowLayoutPanelSSCCLin)
        Me.PanelEliminaLinSSCC.Location = New System.Drawing.Point(234, 99)
        Me.PanelEliminaLinSSCC.Name = "PanelEliminaLinSSCC"
        Me.PanelEliminaLinSSCC.Size = New System.Drawing.Size(343, 264)
        Me.PanelEliminaLinSSCC.TabIndex = 37
        Me.PanelEliminaLinSSCC.Visible = False
        '
        'LabelRstEliminaDescricao
        '
        Me.LabelRstEliminaDescricao.Location = New System.Drawing.Point(72, 21)
        Me.LabelRstEliminaDescricao.Name = "LabelRstEliminaDescricao"
        Me.LabelRstEliminaDescricao.Size = New System.Drawing.Size(267, 34)
        Me.LabelRstEliminaDescricao.TabIndex = 29
        Me.LabelRstEliminaDescricao.Text = "Descrição"
        '
        'LabelRstEliminaIdLinhasscclin
        '
        Me.LabelRstEliminaIdLinhasscclin.AutoSize = True
        Me.LabelRstEliminaIdLinhasscclin.Location = New System.Drawing.Point(3, 21)
        Me.LabelRstEliminaIdLinhasscclin.Name = "LabelRstEliminaIdLinhasscclin"
        Me.LabelRstEliminaIdLinhasscclin.Size = New System.Drawing.Size(69, 13)
        Me.LabelRstEliminaIdLinhasscclin.TabIndex = 29
        Me.LabelRstEliminaIdLinhasscclin.Text = "idlinhasscclin"
        '
        'LabelRstEliminaIdLinha
        '
        Me.LabelRstEliminaIdLinha.AutoSize = True
        Me.LabelRstEliminaIdLinha.Location = New System.Drawing.Point(3, 3)
        Me.LabelRstEliminaIdLinha.Name = "LabelRstEliminaIdLinha"
        Me.LabelRstEliminaIdLinha.Size = New System.Drawing.Size(59, 13)
        Me.LabelRstEliminaIdLinha.TabIndex = 29
        Me.LabelRstEliminaIdLinha.Text = "idlinhasscc"
        '
        'LabelRstEliminaSSCC
        '
        Me.LabelRstEliminaSSCC.AutoSize = True
        Me.LabelRstEliminaSSCC.Location = New System.Drawing.Point(72, 56)
        Me.LabelRstEliminaSSCC.Name = "LabelRstEliminaSSCC"
        Me.LabelRstEliminaSSCC.Size = New System.Drawing.Size(35, 13)
        Me.LabelRstEliminaSSCC.TabIndex = 29
        Me.LabelRstEliminaSSCC.Text = "SSCC"
        '
        'LabelRstEliminaqtdunidades
        '
        Me.LabelRstEliminaqtdunidades.AutoSize = True
        Me.LabelRstEliminaqtdunidades.Location = New System.Drawing.Point(281, 57)
        Me.LabelRstEliminaqtdunidades.Name = "LabelRstEliminaqtdunidades"
        Me.LabelRstEliminaqtdunidades.Size = New System.Drawing.Size(61, 13)
        Me.LabelRstEliminaqtdunidades.TabIndex = 29
        Me.LabelRstEliminaqtdunidades.Text = "QtdEmUnid"
        Me.LabelRstEliminaqtdunidades.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRstEliminaqtdcx
        '
        Me.LabelRstEliminaqtdcx.AutoSize = True
        Me.LabelRstEliminaqtdcx.Location = New System.Drawing.Point(233, 57)
        Me.LabelRstEliminaqtdcx.Name = "LabelRstEliminaqtdcx"
        Me.LabelRstEliminaqtdcx.Size = New System.Drawing.Size(39, 13)
        Me.LabelRstEliminaqtdcx.TabIndex = 29
        Me.LabelRstEliminaqtdcx.Text = "Qtd Cx"
        Me.LabelRstEliminaqtdcx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRstEliminaQTD
        '
        Me.LabelRstEliminaQTD.AutoSize = True
        Me.LabelRstEliminaQTD.Location = New System.Drawing.Point(183, 57)
        Me.LabelRstEliminaQTD.Name = "LabelRstEliminaQTD"
        Me.LabelRstEliminaQTD.Size = New System.Drawing.Size(24, 13)
        Me.LabelRstEliminaQTD.TabIndex = 29
        Me.LabelRstEliminaQTD.Text = "Qtd"
        Me.LabelRstEliminaQTD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRstEliminaCodigoart
        '
        Me.LabelRstEliminaCodigoart.AutoSize = True
        Me.LabelRstEliminaCodigoart.Location = New System.Drawing.Point(72, 5)
        Me.LabelRstEliminaCodigoart.Name = "LabelRstEliminaCodigoart"
        Me.LabelRstEliminaCodigoart.Size = New System.Drawing.Size(40, 13)
        Me.LabelRstEliminaCodigoart.TabIndex = 29
        Me.LabelRstEliminaCodigoart.Text = "Codigo"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button14.Image = My.Resources.Resources.Stop_2
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.Location = New System.Drawing.Point(9, 136)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(57, 52)
        Me.Button14.TabIndex = 28
        Me.Button14.Text = "Cancelar"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Honeydew
        Me.Button13.Image = My.Resources.Resources.Delete
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.Location = New System.Drawing.Point(9, 73)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(57, 52)
        Me.Button13.TabIndex = 28
        Me.Button13.Text = "Eliminar"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button13.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanelSSCCLin
        '
        Me.FlowLayoutPanelSSCCLin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelSSCCLin.AutoScroll = True
        Me.FlowLayoutPanelSSCCLin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanelSSCCLin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelSSCCLin.Location = New System.Drawing.Point(71, 72)
        Me.FlowLayoutPanelSSCCLin.Name = "FlowLayoutPanelSSCCLin"
        Me.FlowLayoutPanelSSCCLin.Size = New System.Drawing.Size(267, 185)
        Me.FlowLayoutPanelSSCCLin.TabIndex = 27
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.TableLayoutPanelGrava)
        Me.Panel5.Location = New System.Drawing.Point(234, 200)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(343, 162)
        Me.Panel5.TabIndex = 35
        Me.Panel5.Visible = False
        '
        'TableLayoutPanelGrava
        '
        Me.TableLayoutPanelGrava.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelGrava.ColumnCount = 3
        Me.TableLayoutPanelGrava.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelGrava.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanelGrava.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelGrava.Controls.Add(Me.TextBoxMatricula, 1, 2)
        Me.TableLayoutPanelGrava.Controls.Add(Me.Panel6, 1, 1)
        Me.TableLayoutPanelGrava.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanelGrava.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelGrava.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelGrava.Name = "TableLayoutPanelGrava"
        Me.TableLayoutPanelGrava.RowCount = 3
        Me.TableLayoutPanelGrava.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelGrava.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanelGrava.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelGrava.Size = New System.Drawing.Size(343, 162)
        Me.TableLayoutPanelGrava.TabIndex = 0
        '
        'TextBoxMatricula
        '
        Me.TextBoxMatricula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxMatricula.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMatricula.Location = New System.Drawing.Point(74, 134)
        Me.TextBoxMatricula.Name = "TextBoxMatricula"
        Me.TextBoxMatricula.Size = New System.Drawing.Size(194, 26)
        Me.TextBoxMatricula.TabIndex = 0
        Me.TextBoxMatricula.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Lavender
        Me.Panel6.Controls.Add(Me.Button11)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(74, 34)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(194, 94)
        Me.Panel6.TabIndex = 1
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.MistyRose
        Me.Button11.Location = New System.Drawing.Point(112, 64)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Cancelar"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Honeydew
        Me.Button4.Location = New System.Drawing.Point(7, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Gravar"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(188, 53)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Pretende Gravar e enviar para Facturação?"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(3, 131)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 31)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Matricula"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LightYellow
        Me.Button10.Location = New System.Drawing.Point(511, 173)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(58, 23)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "OK"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(390, 172)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(185, 26)
        Me.TextBox1.TabIndex = 34
        Me.TextBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(593, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Nº Enc. :"
        '
        'FlowLayoutPanelRstSSCCExpedidos
        '
        Me.FlowLayoutPanelRstSSCCExpedidos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelRstSSCCExpedidos.AutoScroll = True
        Me.FlowLayoutPanelRstSSCCExpedidos.BackColor = System.Drawing.Color.OldLace
        Me.FlowLayoutPanelRstSSCCExpedidos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlowLayoutPanelRstSSCCExpedidos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelRstSSCCExpedidos.Location = New System.Drawing.Point(233, 204)
        Me.FlowLayoutPanelRstSSCCExpedidos.Name = "FlowLayoutPanelRstSSCCExpedidos"
        Me.FlowLayoutPanelRstSSCCExpedidos.Size = New System.Drawing.Size(342, 157)
        Me.FlowLayoutPanelRstSSCCExpedidos.TabIndex = 33
        '
        'TextBoxRstDepartamento
        '
        Me.TextBoxRstDepartamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstDepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstDepartamento.Location = New System.Drawing.Point(415, 5)
        Me.TextBoxRstDepartamento.Name = "TextBoxRstDepartamento"
        Me.TextBoxRstDepartamento.Size = New System.Drawing.Size(17, 26)
        Me.TextBoxRstDepartamento.TabIndex = 32
        Me.TextBoxRstDepartamento.Tag = "1"
        Me.TextBoxRstDepartamento.Text = "Expedição"
        Me.TextBoxRstDepartamento.Visible = False
        '
        'PanelSSCCActivo
        '
        Me.PanelSSCCActivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSSCCActivo.BackColor = System.Drawing.Color.Honeydew
        Me.PanelSSCCActivo.Controls.Add(Me.Button9)
        Me.PanelSSCCActivo.Controls.Add(Me.LabelSSCCActivoValidade)
        Me.PanelSSCCActivo.Controls.Add(Me.LabelRstSSCCActivoStock)
        Me.PanelSSCCActivo.Controls.Add(Me.LabelRstSSCCAcomulado)
        Me.PanelSSCCActivo.Controls.Add(Me.LabelSSCCActivoLote)
        Me.PanelSSCCActivo.Controls.Add(Me.LabelRstSSCCActivo)
        Me.PanelSSCCActivo.Controls.Add(Me.TextBoxRstQtdRetirada)
        Me.PanelSSCCActivo.Location = New System.Drawing.Point(388, 99)
        Me.PanelSSCCActivo.Name = "PanelSSCCActivo"
        Me.PanelSSCCActivo.Size = New System.Drawing.Size(189, 100)
        Me.PanelSSCCActivo.TabIndex = 29
        Me.PanelSSCCActivo.Visible = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackgroundImage = My.Resources.Resources.Spell
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.Location = New System.Drawing.Point(126, 25)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 45)
        Me.Button9.TabIndex = 2
        Me.Button9.UseVisualStyleBackColor = True
        '
        'LabelSSCCActivoValidade
        '
        Me.LabelSSCCActivoValidade.Location = New System.Drawing.Point(85, 22)
        Me.LabelSSCCActivoValidade.Name = "LabelSSCCActivoValidade"
        Me.LabelSSCCActivoValidade.Size = New System.Drawing.Size(59, 13)
        Me.LabelSSCCActivoValidade.TabIndex = 1
        Me.LabelSSCCActivoValidade.Text = "0"
        '
        'LabelRstSSCCActivoStock
        '
        Me.LabelRstSSCCActivoStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstSSCCActivoStock.Location = New System.Drawing.Point(12, 3)
        Me.LabelRstSSCCActivoStock.Name = "LabelRstSSCCActivoStock"
        Me.LabelRstSSCCActivoStock.Size = New System.Drawing.Size(55, 16)
        Me.LabelRstSSCCActivoStock.TabIndex = 1
        Me.LabelRstSSCCActivoStock.Text = "0"
        Me.LabelRstSSCCActivoStock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRstSSCCAcomulado
        '
        Me.LabelRstSSCCAcomulado.Location = New System.Drawing.Point(85, 53)
        Me.LabelRstSSCCAcomulado.Name = "LabelRstSSCCAcomulado"
        Me.LabelRstSSCCAcomulado.Size = New System.Drawing.Size(60, 13)
        Me.LabelRstSSCCAcomulado.TabIndex = 1
        Me.LabelRstSSCCAcomulado.Text = "0"
        '
        'LabelSSCCActivoLote
        '
        Me.LabelSSCCActivoLote.Location = New System.Drawing.Point(85, 37)
        Me.LabelSSCCActivoLote.Name = "LabelSSCCActivoLote"
        Me.LabelSSCCActivoLote.Size = New System.Drawing.Size(57, 13)
        Me.LabelSSCCActivoLote.TabIndex = 1
        Me.LabelSSCCActivoLote.Text = "0"
        '
        'LabelRstSSCCActivo
        '
        Me.LabelRstSSCCActivo.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelRstSSCCActivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstSSCCActivo.Location = New System.Drawing.Point(88, 5)
        Me.LabelRstSSCCActivo.Name = "LabelRstSSCCActivo"
        Me.LabelRstSSCCActivo.Size = New System.Drawing.Size(147, 16)
        Me.LabelRstSSCCActivo.TabIndex = 1
        Me.LabelRstSSCCActivo.Text = "0"
        Me.LabelRstSSCCActivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRstQtdRetirada
        '
        Me.TextBoxRstQtdRetirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstQtdRetirada.Location = New System.Drawing.Point(9, 22)
        Me.TextBoxRstQtdRetirada.Name = "TextBoxRstQtdRetirada"
        Me.TextBoxRstQtdRetirada.Size = New System.Drawing.Size(75, 29)
        Me.TextBoxRstQtdRetirada.TabIndex = 0
        Me.TextBoxRstQtdRetirada.Text = "0"
        Me.TextBoxRstQtdRetirada.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRstDepartamento
        '
        Me.LabelRstDepartamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDepartamento.AutoSize = True
        Me.LabelRstDepartamento.Location = New System.Drawing.Point(460, 34)
        Me.LabelRstDepartamento.Name = "LabelRstDepartamento"
        Me.LabelRstDepartamento.Size = New System.Drawing.Size(45, 13)
        Me.LabelRstDepartamento.TabIndex = 31
        Me.LabelRstDepartamento.Tag = ""
        Me.LabelRstDepartamento.Text = "Depart.:"
        Me.LabelRstDepartamento.Visible = False
        '
        'CheckBoxGravar
        '
        Me.CheckBoxGravar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGravar.AutoSize = True
        Me.CheckBoxGravar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxGravar.Enabled = False
        Me.CheckBoxGravar.Location = New System.Drawing.Point(519, 2)
        Me.CheckBoxGravar.Name = "CheckBoxGravar"
        Me.CheckBoxGravar.Size = New System.Drawing.Size(68, 17)
        Me.CheckBoxGravar.TabIndex = 30
        Me.CheckBoxGravar.Text = "A Gravar"
        Me.CheckBoxGravar.UseVisualStyleBackColor = True
        Me.CheckBoxGravar.Visible = False
        '
        'FlowLayoutPanelSSCC
        '
        Me.FlowLayoutPanelSSCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelSSCC.AutoScroll = True
        Me.FlowLayoutPanelSSCC.BackColor = System.Drawing.Color.AliceBlue
        Me.FlowLayoutPanelSSCC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelSSCC.Location = New System.Drawing.Point(581, 121)
        Me.FlowLayoutPanelSSCC.Name = "FlowLayoutPanelSSCC"
        Me.FlowLayoutPanelSSCC.Size = New System.Drawing.Size(128, 241)
        Me.FlowLayoutPanelSSCC.TabIndex = 27
        '
        'LabelRstDocSaida
        '
        Me.LabelRstDocSaida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDocSaida.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstDocSaida.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDocSaida.Location = New System.Drawing.Point(586, 2)
        Me.LabelRstDocSaida.Name = "LabelRstDocSaida"
        Me.LabelRstDocSaida.Size = New System.Drawing.Size(64, 16)
        Me.LabelRstDocSaida.TabIndex = 26
        Me.LabelRstDocSaida.Tag = "2"
        Me.LabelRstDocSaida.Text = "G_Exp:"
        Me.LabelRstDocSaida.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRstNumExpedicao
        '
        Me.LabelRstNumExpedicao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstNumExpedicao.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstNumExpedicao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNumExpedicao.Location = New System.Drawing.Point(656, 2)
        Me.LabelRstNumExpedicao.Name = "LabelRstNumExpedicao"
        Me.LabelRstNumExpedicao.Size = New System.Drawing.Size(46, 16)
        Me.LabelRstNumExpedicao.TabIndex = 25
        Me.LabelRstNumExpedicao.Tag = "0"
        Me.LabelRstNumExpedicao.Text = "0"
        Me.LabelRstNumExpedicao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Honeydew
        Me.Panel3.Controls.Add(Me.LabelRstQtdEmFalta)
        Me.Panel3.Controls.Add(Me.LabelRstQtd)
        Me.Panel3.Controls.Add(Me.LabelRstQtdBonus)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.LabelRstQtdEnc)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.LabelRstStockSSCCAberto)
        Me.Panel3.Controls.Add(Me.LabelRstStockArm)
        Me.Panel3.Location = New System.Drawing.Point(234, 99)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 100)
        Me.Panel3.TabIndex = 21
        '
        'LabelRstQtdEmFalta
        '
        Me.LabelRstQtdEmFalta.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelRstQtdEmFalta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRstQtdEmFalta.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtdEmFalta.Location = New System.Drawing.Point(6, 23)
        Me.LabelRstQtdEmFalta.Name = "LabelRstQtdEmFalta"
        Me.LabelRstQtdEmFalta.Size = New System.Drawing.Size(142, 37)
        Me.LabelRstQtdEmFalta.TabIndex = 20
        Me.LabelRstQtdEmFalta.Text = "0"
        Me.LabelRstQtdEmFalta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstQtd
        '
        Me.LabelRstQtd.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelRstQtd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRstQtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtd.Location = New System.Drawing.Point(33, 4)
        Me.LabelRstQtd.Name = "LabelRstQtd"
        Me.LabelRstQtd.Size = New System.Drawing.Size(115, 17)
        Me.LabelRstQtd.TabIndex = 20
        Me.LabelRstQtd.Text = "0"
        Me.LabelRstQtd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstQtdBonus
        '
        Me.LabelRstQtdBonus.AutoSize = True
        Me.LabelRstQtdBonus.ForeColor = System.Drawing.Color.Red
        Me.LabelRstQtdBonus.Location = New System.Drawing.Point(44, 19)
        Me.LabelRstQtdBonus.Name = "LabelRstQtdBonus"
        Me.LabelRstQtdBonus.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstQtdBonus.TabIndex = 20
        Me.LabelRstQtdBonus.Text = "0"
        Me.LabelRstQtdBonus.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Qtd"
        '
        'LabelRstQtdEnc
        '
        Me.LabelRstQtdEnc.AutoSize = True
        Me.LabelRstQtdEnc.Location = New System.Drawing.Point(3, 19)
        Me.LabelRstQtdEnc.Name = "LabelRstQtdEnc"
        Me.LabelRstQtdEnc.Size = New System.Drawing.Size(13, 13)
        Me.LabelRstQtdEnc.TabIndex = 20
        Me.LabelRstQtdEnc.Text = "0"
        Me.LabelRstQtdEnc.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Stock"
        '
        'LabelRstStockSSCCAberto
        '
        Me.LabelRstStockSSCCAberto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstStockSSCCAberto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstStockSSCCAberto.Location = New System.Drawing.Point(3, 80)
        Me.LabelRstStockSSCCAberto.Name = "LabelRstStockSSCCAberto"
        Me.LabelRstStockSSCCAberto.Size = New System.Drawing.Size(74, 17)
        Me.LabelRstStockSSCCAberto.TabIndex = 24
        Me.LabelRstStockSSCCAberto.Text = "0"
        Me.LabelRstStockSSCCAberto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRstStockArm
        '
        Me.LabelRstStockArm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstStockArm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstStockArm.ForeColor = System.Drawing.Color.Green
        Me.LabelRstStockArm.Location = New System.Drawing.Point(76, 79)
        Me.LabelRstStockArm.Name = "LabelRstStockArm"
        Me.LabelRstStockArm.Size = New System.Drawing.Size(74, 17)
        Me.LabelRstStockArm.TabIndex = 24
        Me.LabelRstStockArm.Text = "0"
        Me.LabelRstStockArm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRstDataEntrega
        '
        Me.LabelRstDataEntrega.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDataEntrega.AutoSize = True
        Me.LabelRstDataEntrega.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstDataEntrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDataEntrega.Location = New System.Drawing.Point(412, 82)
        Me.LabelRstDataEntrega.Name = "LabelRstDataEntrega"
        Me.LabelRstDataEntrega.Size = New System.Drawing.Size(71, 13)
        Me.LabelRstDataEntrega.TabIndex = 16
        Me.LabelRstDataEntrega.Text = "07-06-2007"
        Me.LabelRstDataEntrega.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelDataEntrega
        '
        Me.LabelDataEntrega.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDataEntrega.AutoSize = True
        Me.LabelDataEntrega.BackColor = System.Drawing.Color.Transparent
        Me.LabelDataEntrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataEntrega.Location = New System.Drawing.Point(412, 64)
        Me.LabelDataEntrega.Name = "LabelDataEntrega"
        Me.LabelDataEntrega.Size = New System.Drawing.Size(73, 13)
        Me.LabelDataEntrega.TabIndex = 18
        Me.LabelDataEntrega.Text = "Data Entrega:"
        '
        'CheckBoxRstUrgente
        '
        Me.CheckBoxRstUrgente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRstUrgente.AutoSize = True
        Me.CheckBoxRstUrgente.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxRstUrgente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxRstUrgente.Location = New System.Drawing.Point(519, 79)
        Me.CheckBoxRstUrgente.Name = "CheckBoxRstUrgente"
        Me.CheckBoxRstUrgente.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxRstUrgente.Size = New System.Drawing.Size(70, 19)
        Me.CheckBoxRstUrgente.TabIndex = 17
        Me.CheckBoxRstUrgente.Text = "Urgente"
        Me.CheckBoxRstUrgente.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxRstUrgente.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanelRstSCCStock
        '
        Me.FlowLayoutPanelRstSCCStock.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelRstSCCStock.AutoScroll = True
        Me.FlowLayoutPanelRstSCCStock.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanelRstSCCStock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelRstSCCStock.Location = New System.Drawing.Point(233, 367)
        Me.FlowLayoutPanelRstSCCStock.Name = "FlowLayoutPanelRstSCCStock"
        Me.FlowLayoutPanelRstSCCStock.Size = New System.Drawing.Size(472, 58)
        Me.FlowLayoutPanelRstSCCStock.TabIndex = 15
        '
        'FlowLayoutPanelRstLinEnc
        '
        Me.FlowLayoutPanelRstLinEnc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelRstLinEnc.AutoScroll = True
        Me.FlowLayoutPanelRstLinEnc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanelRstLinEnc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelRstLinEnc.Location = New System.Drawing.Point(9, 99)
        Me.FlowLayoutPanelRstLinEnc.Name = "FlowLayoutPanelRstLinEnc"
        Me.FlowLayoutPanelRstLinEnc.Size = New System.Drawing.Size(219, 326)
        Me.FlowLayoutPanelRstLinEnc.TabIndex = 14
        '
        'LabelRstObs
        '
        Me.LabelRstObs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstObs.Location = New System.Drawing.Point(9, 62)
        Me.LabelRstObs.Name = "LabelRstObs"
        Me.LabelRstObs.Size = New System.Drawing.Size(309, 35)
        Me.LabelRstObs.TabIndex = 13
        Me.LabelRstObs.Text = "Obs"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelRstCodigoPostal)
        Me.Panel2.Controls.Add(Me.LabelRstEstado)
        Me.Panel2.Controls.Add(Me.LabelRstMoradaLin2)
        Me.Panel2.Controls.Add(Me.LabelRstMoradaLin1)
        Me.Panel2.Controls.Add(Me.LabelRstNumCliente)
        Me.Panel2.Controls.Add(Me.LabelRstNomeCliente)
        Me.Panel2.Location = New System.Drawing.Point(9, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(427, 53)
        Me.Panel2.TabIndex = 12
        '
        'LabelRstCodigoPostal
        '
        Me.LabelRstCodigoPostal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstCodigoPostal.Location = New System.Drawing.Point(3, 38)
        Me.LabelRstCodigoPostal.Name = "LabelRstCodigoPostal"
        Me.LabelRstCodigoPostal.Size = New System.Drawing.Size(300, 13)
        Me.LabelRstCodigoPostal.TabIndex = 3
        Me.LabelRstCodigoPostal.Text = "Codigo Postal"
        '
        'LabelRstEstado
        '
        Me.LabelRstEstado.Location = New System.Drawing.Point(319, 37)
        Me.LabelRstEstado.Name = "LabelRstEstado"
        Me.LabelRstEstado.Size = New System.Drawing.Size(59, 13)
        Me.LabelRstEstado.TabIndex = 5
        Me.LabelRstEstado.Text = "Portugal"
        Me.LabelRstEstado.Visible = False
        '
        'LabelRstMoradaLin2
        '
        Me.LabelRstMoradaLin2.Location = New System.Drawing.Point(222, 25)
        Me.LabelRstMoradaLin2.Name = "LabelRstMoradaLin2"
        Me.LabelRstMoradaLin2.Size = New System.Drawing.Size(202, 13)
        Me.LabelRstMoradaLin2.TabIndex = 5
        Me.LabelRstMoradaLin2.Text = "MoradaL2"
        Me.LabelRstMoradaLin2.Visible = False
        '
        'LabelRstMoradaLin1
        '
        Me.LabelRstMoradaLin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstMoradaLin1.Location = New System.Drawing.Point(3, 25)
        Me.LabelRstMoradaLin1.Name = "LabelRstMoradaLin1"
        Me.LabelRstMoradaLin1.Size = New System.Drawing.Size(213, 13)
        Me.LabelRstMoradaLin1.TabIndex = 4
        Me.LabelRstMoradaLin1.Text = "Morada"
        '
        'LabelRstNumCliente
        '
        Me.LabelRstNumCliente.AutoSize = True
        Me.LabelRstNumCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNumCliente.Location = New System.Drawing.Point(384, 35)
        Me.LabelRstNumCliente.Name = "LabelRstNumCliente"
        Me.LabelRstNumCliente.Size = New System.Drawing.Size(40, 16)
        Me.LabelRstNumCliente.TabIndex = 2
        Me.LabelRstNumCliente.Text = "1025"
        Me.LabelRstNumCliente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRstNomeCliente
        '
        Me.LabelRstNomeCliente.AutoSize = True
        Me.LabelRstNomeCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNomeCliente.Location = New System.Drawing.Point(3, 3)
        Me.LabelRstNomeCliente.Name = "LabelRstNomeCliente"
        Me.LabelRstNomeCliente.Size = New System.Drawing.Size(123, 16)
        Me.LabelRstNomeCliente.TabIndex = 2
        Me.LabelRstNomeCliente.Text = "Nome do Cliente"
        '
        'TextBoxRstNumEncomenda
        '
        Me.TextBoxRstNumEncomenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstNumEncomenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstNumEncomenda.Location = New System.Drawing.Point(593, 68)
        Me.TextBoxRstNumEncomenda.Name = "TextBoxRstNumEncomenda"
        Me.TextBoxRstNumEncomenda.Size = New System.Drawing.Size(111, 26)
        Me.TextBoxRstNumEncomenda.TabIndex = 10
        Me.TextBoxRstNumEncomenda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePickerRstPaletizacao
        '
        Me.DateTimePickerRstPaletizacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerRstPaletizacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerRstPaletizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerRstPaletizacao.Location = New System.Drawing.Point(609, 20)
        Me.DateTimePickerRstPaletizacao.Name = "DateTimePickerRstPaletizacao"
        Me.DateTimePickerRstPaletizacao.Size = New System.Drawing.Size(95, 21)
        Me.DateTimePickerRstPaletizacao.TabIndex = 9
        '
        'PanelGoogleMaps
        '
        Me.PanelGoogleMaps.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelGoogleMaps.Controls.Add(Me.Button12)
        Me.PanelGoogleMaps.Controls.Add(Me.LabelRstSSCCCab)
        Me.PanelGoogleMaps.Location = New System.Drawing.Point(0, 100)
        Me.PanelGoogleMaps.Name = "PanelGoogleMaps"
        Me.PanelGoogleMaps.Size = New System.Drawing.Size(708, 328)
        Me.PanelGoogleMaps.TabIndex = 36
        Me.PanelGoogleMaps.Visible = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.Location = New System.Drawing.Point(641, 281)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(63, 42)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Fechar"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'LabelRstSSCCCab
        '
        Me.LabelRstSSCCCab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstSSCCCab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstSSCCCab.Location = New System.Drawing.Point(583, 5)
        Me.LabelRstSSCCCab.Name = "LabelRstSSCCCab"
        Me.LabelRstSSCCCab.Size = New System.Drawing.Size(121, 15)
        Me.LabelRstSSCCCab.TabIndex = 28
        Me.LabelRstSSCCCab.Text = "0"
        Me.LabelRstSSCCCab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 99)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(574, 329)
        Me.WebBrowser1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel4.Controls.Add(Me.LabelRstDescricao)
        Me.Panel4.Controls.Add(Me.LabelRstCodArtigo)
        Me.Panel4.Location = New System.Drawing.Point(3, 437)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(708, 38)
        Me.Panel4.TabIndex = 22
        '
        'LabelRstDescricao
        '
        Me.LabelRstDescricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRstDescricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDescricao.Location = New System.Drawing.Point(119, 5)
        Me.LabelRstDescricao.Name = "LabelRstDescricao"
        Me.LabelRstDescricao.Size = New System.Drawing.Size(585, 31)
        Me.LabelRstDescricao.TabIndex = 0
        Me.LabelRstDescricao.Text = "Descrição"
        '
        'LabelRstCodArtigo
        '
        Me.LabelRstCodArtigo.AutoSize = True
        Me.LabelRstCodArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCodArtigo.Location = New System.Drawing.Point(3, 11)
        Me.LabelRstCodArtigo.Name = "LabelRstCodArtigo"
        Me.LabelRstCodArtigo.Size = New System.Drawing.Size(58, 16)
        Me.LabelRstCodArtigo.TabIndex = 0
        Me.LabelRstCodArtigo.Text = "Código"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstSair, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstSeguinte, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstAnterior, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstGravar, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonTiposPalete, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 0, 8)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(69, 478)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ButtonRstSair
        '
        Me.ButtonRstSair.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstSair.BackgroundImage = My.Resources.Resources.Shutdown
        Me.ButtonRstSair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstSair.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstSair.Location = New System.Drawing.Point(3, 426)
        Me.ButtonRstSair.Name = "ButtonRstSair"
        Me.ButtonRstSair.Size = New System.Drawing.Size(63, 49)
        Me.ButtonRstSair.TabIndex = 8
        Me.ButtonRstSair.UseVisualStyleBackColor = False
        '
        'ButtonRstSeguinte
        '
        Me.ButtonRstSeguinte.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstSeguinte.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstSeguinte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstSeguinte.Enabled = False
        Me.ButtonRstSeguinte.Location = New System.Drawing.Point(3, 3)
        Me.ButtonRstSeguinte.Name = "ButtonRstSeguinte"
        Me.ButtonRstSeguinte.Size = New System.Drawing.Size(63, 41)
        Me.ButtonRstSeguinte.TabIndex = 7
        Me.ButtonRstSeguinte.UseVisualStyleBackColor = False
        '
        'ButtonRstAnterior
        '
        Me.ButtonRstAnterior.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstAnterior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRstAnterior.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstAnterior.Location = New System.Drawing.Point(3, 50)
        Me.ButtonRstAnterior.Name = "ButtonRstAnterior"
        Me.ButtonRstAnterior.Size = New System.Drawing.Size(63, 41)
        Me.ButtonRstAnterior.TabIndex = 6
        Me.ButtonRstAnterior.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.Box_Empty
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(3, 97)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 41)
        Me.Button1.TabIndex = 6
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = My.Resources.Resources.Stuff_1
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(3, 144)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 41)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = My.Resources.Resources.Misc_Printer_Floppy_Default_icon
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(3, 191)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(63, 41)
        Me.Button3.TabIndex = 6
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ButtonRstGravar
        '
        Me.ButtonRstGravar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstGravar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstGravar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstGravar.Image = My.Resources.Resources.Save
        Me.ButtonRstGravar.Location = New System.Drawing.Point(3, 238)
        Me.ButtonRstGravar.Name = "ButtonRstGravar"
        Me.ButtonRstGravar.Size = New System.Drawing.Size(63, 41)
        Me.ButtonRstGravar.TabIndex = 6
        Me.ButtonRstGravar.UseVisualStyleBackColor = False
        '
        'ButtonTiposPalete
        '
        Me.ButtonTiposPalete.BackColor = System.Drawing.Color.Transparent
        Me.ButtonTiposPalete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonTiposPalete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTiposPalete.Image = My.Resources.Resources.H__Line
        Me.ButtonTiposPalete.Location = New System.Drawing.Point(3, 285)
        Me.ButtonTiposPalete.Name = "ButtonTiposPalete"
        Me.ButtonTiposPalete.Size = New System.Drawing.Size(63, 41)
        Me.ButtonTiposPalete.TabIndex = 6
        Me.ButtonTiposPalete.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.Extensions
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Location = New System.Drawing.Point(3, 332)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(63, 41)
        Me.Button6.TabIndex = 6
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = My.Resources.Resources.Map
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(3, 379)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(63, 41)
        Me.Button7.TabIndex = 6
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TimerPrint
        '
        Me.TimerPrint.Interval = 2000
        '
        'FormRst1ArmExpedicao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(787, 478)
        Me.Controls.Add(Me.SplitContainer1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRst1ArmExpedicao"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Tag = "6.01"
        Me.Text = "Preparação de Expedicao"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelRstParametrosSSCCMisto.ResumeLayout(False)
        Me.PanelRstParametrosSSCCMisto.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PanelEliminaLinSSCC.ResumeLayout(False)
        Me.PanelEliminaLinSSCC.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanelGrava.ResumeLayout(False)
        Me.TableLayoutPanelGrava.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.PanelSSCCActivo.ResumeLayout(False)
        Me.PanelSSCCActivo.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PanelGoogleMaps.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelFacturaReserva As System.Windows.Forms.Label
    Friend WithEvents PanelRstParametrosSSCCMisto As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralenc As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDirecao As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralEncCliCabIdEnc As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstIdDepartamento As System.Windows.Forms.Label
    Friend WithEvents LabelRstIdTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents LabelRstIdCab As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralIdLinhaBonus As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralArmazem As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantAnulada As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQtdSat As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQtdPend As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralIdLinha As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralIdArtigo As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodIva As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDesc3 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralTipoLinha As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralPrecoUn As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDesc2 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralTaxaIva As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDesc1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralIdLinhaEnc As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralQuantidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralLote As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodArtigo As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralArtigoId As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralNumItemMovimento As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralNumItem As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralEstadoSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralTipoSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralCodTipoMovimento As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralIdCabSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralIdLinhaSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralUser As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralDataRegisto As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralPeso As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeralModulo As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral422PaisOrigem As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral403CodRota As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral402NumEncomenda As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral400NumRequesicao As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents LabelRstGeral00SSCC As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LabelRstEliminaIdLinhasscclin As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanelSSCCLin As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanelGrava As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstDepartamento As System.Windows.Forms.TextBox
    Friend WithEvents PanelSSCCActivo As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents LabelSSCCActivoValidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstSSCCActivoStock As System.Windows.Forms.Label
    Friend WithEvents LabelRstSSCCAcomulado As System.Windows.Forms.Label
    Friend WithEvents LabelSSCCActivoLote As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstQtdRetirada As System.Windows.Forms.TextBox
    Friend WithEvents LabelRstDepartamento As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGravar As System.Windows.Forms.CheckBox
    Friend WithEvents LabelRstDocSaida As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelRstQtdEmFalta As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtd As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtdBonus As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtdEnc As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelRstStockSSCCAberto As System.Windows.Forms.Label
    Friend WithEvents LabelRstStockArm As System.Windows.Forms.Label
    Friend WithEvents LabelRstDataEntrega As System.Windows.Forms.Label
    Friend WithEvents LabelDataEntrega As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRstUrgente As System.Windows.Forms.CheckBox
    Friend WithEvents LabelRstObs As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelRstCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents LabelRstEstado As System.Windows.Forms.Label
    Friend WithEvents LabelRstMoradaLin2 As System.Windows.Forms.Label
    Friend WithEvents LabelRstMoradaLin1 As System.Windows.Forms.Label
    Friend WithEvents LabelRstNumCliente As System.Windows.Forms.Label
    Friend WithEvents LabelRstNomeCliente As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerRstPaletizacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelRstDescricao As System.Windows.Forms.Label
    Friend WithEvents LabelRstCodArtigo As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonRstSair As System.Windows.Forms.Button
    Friend WithEvents ButtonRstSeguinte As System.Windows.Forms.Button
    Friend WithEvents ButtonRstAnterior As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonRstGravar As System.Windows.Forms.Button
    Friend WithEvents ButtonTiposPalete As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TimerPrint As System.Windows.Forms.Timer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class

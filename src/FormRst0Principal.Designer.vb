<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst0Principal
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst0Principal))
        Dim TableLayoutPanelRst As System.Windows.Forms.TableLayoutPanel
        Me.LabelRstUtilizador = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelRstData = New System.Windows.Forms.Label
        Me.LabelRstNomeApp = New System.Windows.Forms.Label
        Me.LabelRstPrincipalServer = New System.Windows.Forms.Label
        Me.LabelRstPrincipalbd = New System.Windows.Forms.Label
        Me.LabelRstPrincipalEmpresa = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu_Administracao = New System.Windows.Forms.ToolStripMenuItem
        Me.TestesDesenvolvimento = New System.Windows.Forms.ToolStripMenuItem
        Me.TestesDev_TreeView = New System.Windows.Forms.ToolStripMenuItem
        Me.TestesDev_EANUCC128 = New System.Windows.Forms.ToolStripMenuItem
        Me.TestesDev_DataGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.Adm_Utilizadores = New System.Windows.Forms.ToolStripMenuItem
        Me.Adm_AlterarPassword = New System.Windows.Forms.ToolStripMenuItem
        Me.Adm_LogOff = New System.Windows.Forms.ToolStripMenuItem
        Me.Adm_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Recepcao = New System.Windows.Forms.ToolStripMenuItem
        Me.Rec_Entradas = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Armazem = New System.Windows.Forms.ToolStripMenuItem
        Me.Arm_ConsultaStocks = New System.Windows.Forms.ToolStripMenuItem
        Me.Arm_TransferenciasArmazem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Planeamento = New System.Windows.Forms.ToolStripMenuItem
        Me.Plan_ProducaoExpedicao = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Producao = New System.Windows.Forms.ToolStripMenuItem
        Me.Prod_Paletizacao = New System.Windows.Forms.ToolStripMenuItem
        Me.Prod_Producao = New System.Windows.Forms.ToolStripMenuItem
        Me.ListasDeMateriaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VinagreiraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Expedicao = New System.Windows.Forms.ToolStripMenuItem
        Me.Exp_Expedicao = New System.Windows.Forms.ToolStripMenuItem
        Me.DevoluçoesAFornecedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Qualidade = New System.Windows.Forms.ToolStripMenuItem
        Me.TabelasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalisesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TiposDeParametrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParametrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GruposDeArtigosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EspecificaçõesFQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TiposDeProdutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ValidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConformidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalisesFQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Utilitarios = New System.Windows.Forms.ToolStripMenuItem
        Me.Util_Lembretes = New System.Windows.Forms.ToolStripMenuItem
        Me.Util_Mensagens = New System.Windows.Forms.ToolStripMenuItem
        Me.Util_Calculadora = New System.Windows.Forms.ToolStripMenuItem
        Me.Util_X64 = New System.Windows.Forms.ToolStripMenuItem
        Me.Util_SelectImpressora = New System.Windows.Forms.ToolStripMenuItem
        Me.TimerRstDataHora = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripEntradas = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonRstArmExpedicao = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripToutch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonLigaGestao = New System.Windows.Forms.ToolStripButton
        Me.TimerRstLembretes = New System.Windows.Forms.Timer(Me.components)
        TableLayoutPanelRst = New System.Windows.Forms.TableLayoutPanel
        TableLayoutPanelRst.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelRst
        '
        TableLayoutPanelRst.BackColor = System.Drawing.Color.WhiteSmoke
        TableLayoutPanelRst.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        TableLayoutPanelRst.ColumnCount = 7
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanelRst.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
        TableLayoutPanelRst.Controls.Add(Me.LabelRstUtilizador, 1, 0)
        TableLayoutPanelRst.Controls.Add(Me.PictureBox1, 0, 0)
        TableLayoutPanelRst.Controls.Add(Me.LabelRstData, 6, 0)
        TableLayoutPanelRst.Controls.Add(Me.LabelRstNomeApp, 5, 0)
        TableLayoutPanelRst.Controls.Add(Me.LabelRstPrincipalServer, 2, 0)
        TableLayoutPanelRst.Controls.Add(Me.LabelRstPrincipalbd, 3, 0)
        TableLayoutPanelRst.Controls.Add(Me.LabelRstPrincipalEmpresa, 4, 0)
        TableLayoutPanelRst.Dock = System.Windows.Forms.DockStyle.Bottom
        TableLayoutPanelRst.ForeColor = System.Drawing.Color.Black
        TableLayoutPanelRst.Location = New System.Drawing.Point(0, 576)
        TableLayoutPanelRst.Name = "TableLayoutPanelRst"
        TableLayoutPanelRst.RowCount = 1
        TableLayoutPanelRst.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanelRst.Size = New System.Drawing.Size(800, 24)
        TableLayoutPanelRst.TabIndex = 2
        '
        'LabelRstUtilizador
        '
        Me.LabelRstUtilizador.AutoSize = True
        Me.LabelRstUtilizador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRstUtilizador.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstUtilizador.Location = New System.Drawing.Point(28, 2)
        Me.LabelRstUtilizador.Name = "LabelRstUtilizador"
        Me.LabelRstUtilizador.Size = New System.Drawing.Size(66, 20)
        Me.LabelRstUtilizador.TabIndex = 0
        Me.LabelRstUtilizador.Text = "Utilizador"
        Me.LabelRstUtilizador.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'LabelRstData
        '
        Me.LabelRstData.AutoSize = True
        Me.LabelRstData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRstData.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstData.Location = New System.Drawing.Point(586, 2)
        Me.LabelRstData.Name = "LabelRstData"
        Me.LabelRstData.Size = New System.Drawing.Size(209, 20)
        Me.LabelRstData.TabIndex = 1
        Me.LabelRstData.Text = "Relogio"
        Me.LabelRstData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstNomeApp
        '
        Me.LabelRstNomeApp.AutoSize = True
        Me.LabelRstNomeApp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRstNomeApp.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNomeApp.Location = New System.Drawing.Point(399, 2)
        Me.LabelRstNomeApp.Name = "LabelRstNomeApp"
        Me.LabelRstNomeApp.Size = New System.Drawing.Size(179, 20)
        Me.LabelRstNomeApp.TabIndex = 2
        Me.LabelRstNomeApp.Text = "Sistema Integrado de Rastreabilidade - Versão 2.1.103"
        Me.LabelRstNomeApp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstPrincipalServer
        '
        Me.LabelRstPrincipalServer.AutoSize = True
        Me.LabelRstPrincipalServer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRstPrincipalServer.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstPrincipalServer.Location = New System.Drawing.Point(102, 2)
        Me.LabelRstPrincipalServer.Name = "LabelRstPrincipalServer"
        Me.LabelRstPrincipalServer.Size = New System.Drawing.Size(138, 20)
        Me.LabelRstPrincipalServer.TabIndex = 0
        Me.LabelRstPrincipalServer.Text = "Server"
        Me.LabelRstPrincipalServer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstPrincipalbd
        '
        Me.LabelRstPrincipalbd.AutoSize = True
        Me.LabelRstPrincipalbd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRstPrincipalbd.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstPrincipalbd.Location = New System.Drawing.Point(248, 2)
        Me.LabelRstPrincipalbd.Name = "LabelRstPrincipalbd"
        Me.LabelRstPrincipalbd.Size = New System.Drawing.Size(92, 20)
        Me.LabelRstPrincipalbd.TabIndex = 0
        Me.LabelRstPrincipalbd.Text = "BD"
        Me.LabelRstPrincipalbd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstPrincipalEmpresa
        '
        Me.LabelRstPrincipalEmpresa.AutoSize = True
        Me.LabelRstPrincipalEmpresa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRstPrincipalEmpresa.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstPrincipalEmpresa.Location = New System.Drawing.Point(348, 2)
        Me.LabelRstPrincipalEmpresa.Name = "LabelRstPrincipalEmpresa"
        Me.LabelRstPrincipalEmpresa.Size = New System.Drawing.Size(43, 20)
        Me.LabelRstPrincipalEmpresa.TabIndex = 0
        Me.LabelRstPrincipalEmpresa.Text = "Empresa"
        Me.LabelRstPrincipalEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Administracao, Me.Menu_Recepcao, Me.Menu_Armazem, Me.Menu_Planeamento, Me.Menu_Producao, Me.Menu_Expedicao, Me.Menu_Qualidade, Me.Menu_Utilitarios})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Menu_Administracao
        '
        Me.Menu_Administracao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestesDesenvolvimento, Me.Adm_Utilizadores, Me.Adm_AlterarPassword, Me.Adm_LogOff, Me.Adm_Exit})
        Me.Menu_Administracao.Name = "Menu_Administracao"
        Me.Menu_Administracao.Size = New System.Drawing.Size(86, 20)
        Me.Menu_Administracao.Text = "&Administração"
        '
        'TestesDesenvolvimento
        '
        Me.TestesDesenvolvimento.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestesDev_TreeView, Me.TestesDev_EANUCC128, Me.TestesDev_DataGrid})
        Me.TestesDesenvolvimento.Image = My.Resources.Utilities
        Me.TestesDesenvolvimento.Name = "TestesDesenvolvimento"
        Me.TestesDesenvolvimento.Size = New System.Drawing.Size(192, 22)
        Me.TestesDesenvolvimento.Tag = "ToolStripButton1"
        Me.TestesDesenvolvimento.Text = "Testes Developer"
        Me.TestesDesenvolvimento.Visible = False
        '
        'TestesDev_TreeView
        '
        Me.TestesDev_TreeView.Name = "TestesDev_TreeView"
        Me.TestesDev_TreeView.Size = New System.Drawing.Size(144, 22)
        Me.TestesDev_TreeView.Text = "Treeview"
        '
        'TestesDev_EANUCC128
        '
        Me.TestesDev_EANUCC128.Image = My.Resources.my_pictures
        Me.TestesDev_EANUCC128.Name = "TestesDev_EANUCC128"
        Me.TestesDev_EANUCC128.Size = New System.Drawing.Size(144, 22)
        Me.TestesDev_EANUCC128.Text = "EANUCC128"
        '
        'TestesDev_DataGrid
        '
        Me.TestesDev_DataGrid.Name = "TestesDev_DataGrid"
        Me.TestesDev_DataGrid.Size = New System.Drawing.Size(144, 22)
        Me.TestesDev_DataGrid.Text = "DataGrid"
        '
        'Adm_Utilizadores
        '
        Me.Adm_Utilizadores.Image = CType(resources.GetObject("Adm_Utilizadores.Image"), System.Drawing.Image)
        Me.Adm_Utilizadores.Name = "Adm_Utilizadores"
        Me.Adm_Utilizadores.Size = New System.Drawing.Size(192, 22)
        Me.Adm_Utilizadores.Text = "Gestão de Utilizadores"
        '
        'Adm_AlterarPassword
        '
        Me.Adm_AlterarPassword.Image = CType(resources.GetObject("Adm_AlterarPassword.Image"), System.Drawing.Image)
        Me.Adm_AlterarPassword.Name = "Adm_AlterarPassword"
        Me.Adm_AlterarPassword.Size = New System.Drawing.Size(192, 22)
        Me.Adm_AlterarPassword.Text = "Alterar Palavra Passe"
        '
        'Adm_LogOff
        '
        Me.Adm_LogOff.Image = CType(resources.GetObject("Adm_LogOff.Image"), System.Drawing.Image)
        Me.Adm_LogOff.Name = "Adm_LogOff"
        Me.Adm_LogOff.Size = New System.Drawing.Size(192, 22)
        Me.Adm_LogOff.Tag = "ToolStripButton2"
        Me.Adm_LogOff.Text = "Log-Off"
        '
        'Adm_Exit
        '
        Me.Adm_Exit.Image = CType(resources.GetObject("Adm_Exit.Image"), System.Drawing.Image)
        Me.Adm_Exit.Name = "Adm_Exit"
        Me.Adm_Exit.Size = New System.Drawing.Size(192, 22)
        Me.Adm_Exit.Tag = "ToolStripButton5"
        Me.Adm_Exit.Text = "Exit"
        '
        'Menu_Recepcao
        '
        Me.Menu_Recepcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Rec_Entradas})
        Me.Menu_Recepcao.Name = "Menu_Recepcao"
        Me.Menu_Recepcao.Size = New System.Drawing.Size(66, 20)
        Me.Menu_Recepcao.Text = "&Recepção"
        '
        'Rec_Entradas
        '
        Me.Rec_Entradas.Image = My.Resources.Folder_Yellow_Stuff
        Me.Rec_Entradas.Name = "Rec_Entradas"
        Me.Rec_Entradas.Size = New System.Drawing.Size(128, 22)
        Me.Rec_Entradas.Tag = "ToolStripEntradas"
        Me.Rec_Entradas.Text = "Entradas"
        '
        'Menu_Armazem
        '
        Me.Menu_Armazem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Arm_ConsultaStocks, Me.Arm_TransferenciasArmazem})
        Me.Menu_Armazem.Name = "Menu_Armazem"
        Me.Menu_Armazem.Size = New System.Drawing.Size(63, 20)
        Me.Menu_Armazem.Text = "A&rmazem"
        '
        'Arm_ConsultaStocks
        '
        Me.Arm_ConsultaStocks.Image = My.Resources.tutorials_folder
        Me.Arm_ConsultaStocks.Name = "Arm_ConsultaStocks"
        Me.Arm_ConsultaStocks.Size = New System.Drawing.Size(203, 22)
        Me.Arm_ConsultaStocks.Tag = "ToolStripButton3"
        Me.Arm_ConsultaStocks.Text = " Consultas Stocks"
        '
        'Arm_TransferenciasArmazem
        '
        Me.Arm_TransferenciasArmazem.Image = CType(resources.GetObject("Arm_TransferenciasArmazem.Image"), System.Drawing.Image)
        Me.Arm_TransferenciasArmazem.Name = "Arm_TransferenciasArmazem"
        Me.Arm_TransferenciasArmazem.Size = New System.Drawing.Size(203, 22)
        Me.Arm_TransferenciasArmazem.Tag = "ToolStripButton11"
        Me.Arm_TransferenciasArmazem.Text = "Transferencias Armazem"
        Me.Arm_TransferenciasArmazem.ToolTipText = "Transferencias de Armazem"
        '
        'Menu_Planeamento
        '
        Me.Menu_Planeamento.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Plan_ProducaoExpedicao})
        Me.Menu_Planeamento.Name = "Menu_Planeamento"
        Me.Menu_Planeamento.Size = New System.Drawing.Size(81, 20)
        Me.Menu_Planeamento.Text = "P&laneamento"
        '
        'Plan_ProducaoExpedicao
        '
        Me.Plan_ProducaoExpedicao.Image = My.Resources.statistics
        Me.Plan_ProducaoExpedicao.Name = "Plan_ProducaoExpedicao"
        Me.Plan_ProducaoExpedicao.Size = New System.Drawing.Size(183, 22)
        Me.Plan_ProducaoExpedicao.Tag = "ToolStripButton10"
        Me.Plan_ProducaoExpedicao.Text = "Produção/Expedição"
        '
        'Menu_Producao
        '
        Me.Menu_Producao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Prod_Paletizacao, Me.Prod_Producao, Me.ListasDeMateriaisToolStripMenuItem, Me.VinagreiraToolStripMenuItem})
        Me.Menu_Producao.Name = "Menu_Producao"
        Me.Menu_Producao.Size = New System.Drawing.Size(64, 20)
        Me.Menu_Producao.Text = "&Produção"
        '
        'Prod_Paletizacao
        '
        Me.Prod_Paletizacao.Image = My.Resources.Download
        Me.Prod_Paletizacao.Name = "Prod_Paletizacao"
        Me.Prod_Paletizacao.Size = New System.Drawing.Size(183, 22)
        Me.Prod_Paletizacao.Tag = "ToolStripButton4"
        Me.Prod_Paletizacao.Text = "Paletização"
        '
        'Prod_Producao
        '
        Me.Prod_Producao.Image = CType(resources.GetObject("Prod_Producao.Image"), System.Drawing.Image)
        Me.Prod_Producao.Name = "Prod_Producao"
        Me.Prod_Producao.Size = New System.Drawing.Size(183, 22)
        Me.Prod_Producao.Text = "Produção"
        '
        'ListasDeMateriaisToolStripMenuItem
        '
        Me.ListasDeMateriaisToolStripMenuItem.Image = My.Resources.Properties
        Me.ListasDeMateriaisToolStripMenuItem.Name = "ListasDeMateriaisToolStripMenuItem"
        Me.ListasDeMateriaisToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ListasDeMateriaisToolStripMenuItem.Text = "Formulas e Materiais"
        '
        'VinagreiraToolStripMenuItem
        '
        Me.VinagreiraToolStripMenuItem.Image = CType(resources.GetObject("VinagreiraToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VinagreiraToolStripMenuItem.Name = "VinagreiraToolStripMenuItem"
        Me.VinagreiraToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.VinagreiraToolStripMenuItem.Text = "Vinagreira"
        '
        'Menu_Expedicao
        '
        Me.Menu_Expedicao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Exp_Expedicao, Me.DevoluçoesAFornecedorToolStripMenuItem})
        Me.Menu_Expedicao.Name = "Menu_Expedicao"
        Me.Menu_Expedicao.Size = New System.Drawing.Size(68, 20)
        Me.Menu_Expedicao.Text = "&Expedição"
        '
        'Exp_Expedicao
        '
        Me.Exp_Expedicao.Image = My.Resources.Stuff_1
        Me.Exp_Expedicao.Name = "Exp_Expedicao"
        Me.Exp_Expedicao.Size = New System.Drawing.Size(207, 22)
        Me.Exp_Expedicao.Tag = "ToolStripButtonRstArmExpedicao"
        Me.Exp_Expedicao.Text = "Preparação Expedição"
        Me.Exp_Expedicao.ToolTipText = "Preparação Expedição"
        '
        'DevoluçoesAFornecedorToolStripMenuItem
        '
        Me.DevoluçoesAFornecedorToolStripMenuItem.Image = My.Resources.Go
        Me.DevoluçoesAFornecedorToolStripMenuItem.Name = "DevoluçoesAFornecedorToolStripMenuItem"
        Me.DevoluçoesAFornecedorToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DevoluçoesAFornecedorToolStripMenuItem.Text = "Devoluçoes a Fornecedor"
        '
        'Menu_Qualidade
        '
        Me.Menu_Qualidade.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabelasToolStripMenuItem, Me.LaboratorioToolStripMenuItem})
        Me.Menu_Qualidade.Name = "Menu_Qualidade"
        Me.Menu_Qualidade.Size = New System.Drawing.Size(67, 20)
        Me.Menu_Qualidade.Text = "&Qualidade"
        '
        'TabelasToolStripMenuItem
        '
        Me.TabelasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalisesToolStripMenuItem, Me.ValidaToolStripMenuItem})
        Me.TabelasToolStripMenuItem.Image = CType(resources.GetObject("TabelasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TabelasToolStripMenuItem.Name = "TabelasToolStripMenuItem"
        Me.TabelasToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TabelasToolStripMenuItem.Text = "Tabelas"
        '
        'AnalisesToolStripMenuItem
        '
        Me.AnalisesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiposDeParametrosToolStripMenuItem, Me.ParametrosToolStripMenuItem, Me.GruposDeArtigosToolStripMenuItem, Me.EspecificaçõesFQToolStripMenuItem, Me.TiposDeProdutoToolStripMenuItem})
        Me.AnalisesToolStripMenuItem.Name = "AnalisesToolStripMenuItem"
        Me.AnalisesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AnalisesToolStripMenuItem.Text = "Analises"
        '
        'TiposDeParametrosToolStripMenuItem
        '
        Me.TiposDeParametrosToolStripMenuItem.Name = "TiposDeParametrosToolStripMenuItem"
        Me.TiposDeParametrosToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.TiposDeParametrosToolStripMenuItem.Text = "Tipos de Parametros"
        '
        'ParametrosToolStripMenuItem
        '
        Me.ParametrosToolStripMenuItem.Name = "ParametrosToolStripMenuItem"
        Me.ParametrosToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ParametrosToolStripMenuItem.Text = "Parametros de Analise"
        '
        'GruposDeArtigosToolStripMenuItem
        '
        Me.GruposDeArtigosToolStripMenuItem.Name = "GruposDeArtigosToolStripMenuItem"
        Me.GruposDeArtigosToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GruposDeArtigosToolStripMenuItem.Text = "Grupos de Artigos"
        '
        'EspecificaçõesFQToolStripMenuItem
        '
        Me.EspecificaçõesFQToolStripMenuItem.Name = "EspecificaçõesFQToolStripMenuItem"
        Me.EspecificaçõesFQToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EspecificaçõesFQToolStripMenuItem.Text = "Especificações FQ"
        '
        'TiposDeProdutoToolStripMenuItem
        '
        Me.TiposDeProdutoToolStripMenuItem.Name = "TiposDeProdutoToolStripMenuItem"
        Me.TiposDeProdutoToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.TiposDeProdutoToolStripMenuItem.Text = "Tipos de Produto"
        '
        'ValidaToolStripMenuItem
        '
        Me.ValidaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConformidadesToolStripMenuItem})
        Me.ValidaToolStripMenuItem.Name = "ValidaToolStripMenuItem"
        Me.ValidaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ValidaToolStripMenuItem.Text = "Validação"
        '
        'ConformidadesToolStripMenuItem
        '
        Me.ConformidadesToolStripMenuItem.Name = "ConformidadesToolStripMenuItem"
        Me.ConformidadesToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ConformidadesToolStripMenuItem.Text = "Conformidades"
        '
        'LaboratorioToolStripMenuItem
        '
        Me.LaboratorioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalisesFQToolStripMenuItem})
        Me.LaboratorioToolStripMenuItem.Name = "LaboratorioToolStripMenuItem"
        Me.LaboratorioToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LaboratorioToolStripMenuItem.Text = "Laboratorio"
        '
        'AnalisesFQToolStripMenuItem
        '
        Me.AnalisesFQToolStripMenuItem.Name = "AnalisesFQToolStripMenuItem"
        Me.AnalisesFQToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.AnalisesFQToolStripMenuItem.Text = "Analises FQ"
        '
        'Menu_Utilitarios
        '
        Me.Menu_Utilitarios.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Util_Lembretes, Me.Util_Mensagens, Me.Util_Calculadora, Me.Util_X64, Me.Util_SelectImpressora})
        Me.Menu_Utilitarios.Name = "Menu_Utilitarios"
        Me.Menu_Utilitarios.Size = New System.Drawing.Size(63, 20)
        Me.Menu_Utilitarios.Text = "&Utilitários"
        '
        'Util_Lembretes
        '
        Me.Util_Lembretes.Image = My.Resources.Notes
        Me.Util_Lembretes.Name = "Util_Lembretes"
        Me.Util_Lembretes.Size = New System.Drawing.Size(191, 22)
        Me.Util_Lembretes.Text = "Lembretes"
        '
        'Util_Mensagens
        '
        Me.Util_Mensagens.Image = My.Resources.Email_App_Icon
        Me.Util_Mensagens.Name = "Util_Mensagens"
        Me.Util_Mensagens.Size = New System.Drawing.Size(191, 22)
        Me.Util_Mensagens.Text = "Mensagens"
        '
        'Util_Calculadora
        '
        Me.Util_Calculadora.Image = My.Resources.calculator1
        Me.Util_Calculadora.Name = "Util_Calculadora"
        Me.Util_Calculadora.Size = New System.Drawing.Size(191, 22)
        Me.Util_Calculadora.Tag = "ToolStripButton7"
        Me.Util_Calculadora.Text = "Calculadora"
        '
        'Util_X64
        '
        Me.Util_X64.Image = CType(resources.GetObject("Util_X64.Image"), System.Drawing.Image)
        Me.Util_X64.Name = "Util_X64"
        Me.Util_X64.Size = New System.Drawing.Size(191, 22)
        Me.Util_X64.Text = "X64 Comunicações"
        '
        'Util_SelectImpressora
        '
        Me.Util_SelectImpressora.Name = "Util_SelectImpressora"
        Me.Util_SelectImpressora.Size = New System.Drawing.Size(191, 22)
        Me.Util_SelectImpressora.Text = "Selecionar Impressora"
        '
        'TimerRstDataHora
        '
        Me.TimerRstDataHora.Enabled = True
        Me.TimerRstDataHora.Interval = 1000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripEntradas, Me.ToolStripButton4, Me.ToolStripButton12, Me.ToolStripButton10, Me.ToolStripButtonRstArmExpedicao, Me.ToolStripButton3, Me.ToolStripButton1, Me.ToolStripButton11, Me.ToolStripSeparator2, Me.ToolStripButton8, Me.ToolStripSeparator3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator4, Me.ToolStripProgressBar1, Me.ToolStripSeparator5, Me.ToolStripToutch, Me.ToolStripButton9, Me.ToolStripButtonLigaGestao})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 45)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoSize = False
        Me.ToolStripButton5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Shutdown
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Fechar Aplicação"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Switch_User
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Log Off"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 45)
        '
        'ToolStripEntradas
        '
        Me.ToolStripEntradas.AutoSize = False
        Me.ToolStripEntradas.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripEntradas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripEntradas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripEntradas.Image = My.Resources.Folder_Yellow_Stuff
        Me.ToolStripEntradas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripEntradas.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripEntradas.Name = "ToolStripEntradas"
        Me.ToolStripEntradas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripEntradas.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripEntradas.Text = "ToolStripEntradas"
        Me.ToolStripEntradas.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripEntradas.ToolTipText = "Entradas"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AutoSize = False
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Download
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Paletização"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.AutoSize = False
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.ToolTipText = "Produção"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.AutoSize = False
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.statistics
        Me.ToolStripButton10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.ToolTipText = "Planeamento"
        '
        'ToolStripButtonRstArmExpedicao
        '
        Me.ToolStripButtonRstArmExpedicao.AutoSize = False
        Me.ToolStripButtonRstArmExpedicao.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonRstArmExpedicao.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButtonRstArmExpedicao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonRstArmExpedicao.Image = My.Resources.Stuff_1
        Me.ToolStripButtonRstArmExpedicao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRstArmExpedicao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRstArmExpedicao.Name = "ToolStripButtonRstArmExpedicao"
        Me.ToolStripButtonRstArmExpedicao.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButtonRstArmExpedicao.Text = "ToolStripButton2"
        Me.ToolStripButtonRstArmExpedicao.ToolTipText = "Preparação Expedição"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.tutorials_folder
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton3.Text = "Movimentos SSCC"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Vinagreira"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.AutoSize = False
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.ToolTipText = "Transferencias Armazem"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 45)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = False
        Me.ToolStripButton8.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.ToolTipText = "Utilitarios"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 45)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = False
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(40, 40)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoSize = False
        Me.ToolStripButton7.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "Calculadora"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 45)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.BackColor = System.Drawing.Color.Linen
        Me.ToolStripProgressBar1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 15)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 45)
        '
        'ToolStripToutch
        '
        Me.ToolStripToutch.AutoSize = False
        Me.ToolStripToutch.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripToutch.BackgroundImage = CType(resources.GetObject("ToolStripToutch.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripToutch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripToutch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripToutch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripToutch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripToutch.Name = "ToolStripToutch"
        Me.ToolStripToutch.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripToutch.Text = "ToolStripButton10"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.AutoSize = False
        Me.ToolStripButton9.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(45, 45)
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.ToolTipText = "Lembrete"
        Me.ToolStripButton9.Visible = False
        '
        'ToolStripButtonLigaGestao
        '
        Me.ToolStripButtonLigaGestao.AutoSize = False
        Me.ToolStripButtonLigaGestao.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonLigaGestao.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripButtonLigaGestao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonLigaGestao.Enabled = False
        Me.ToolStripButtonLigaGestao.Image = CType(resources.GetObject("ToolStripButtonLigaGestao.Image"), System.Drawing.Image)
        Me.ToolStripButtonLigaGestao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonLigaGestao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLigaGestao.Name = "ToolStripButtonLigaGestao"
        Me.ToolStripButtonLigaGestao.Size = New System.Drawing.Size(40, 40)
        Me.ToolStripButtonLigaGestao.Text = "ToolStripButton11"
        Me.ToolStripButtonLigaGestao.Visible = False
        '
        'TimerRstLembretes
        '
        Me.TimerRstLembretes.Enabled = True
        Me.TimerRstLembretes.Interval = 30000
        '
        'FormRst0Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.BackgroundImage = My.Resources.be_trace_quadrado_branco2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(TableLayoutPanelRst)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FormRst0Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BE TRACE - Software Integrado de Rastreabilidade"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        TableLayoutPanelRst.ResumeLayout(False)
        TableLayoutPanelRst.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_Administracao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestesDesenvolvimento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Recepcao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rec_Entradas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestesDev_TreeView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelRstUtilizador As System.Windows.Forms.Label
    Friend WithEvents LabelRstData As System.Windows.Forms.Label
    Friend WithEvents LabelRstNomeApp As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TimerRstDataHora As System.Windows.Forms.Timer
    Friend WithEvents Adm_LogOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Adm_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Adm_Utilizadores As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Adm_AlterarPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Armazem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Producao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Planeamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Expedicao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Qualidade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripEntradas As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRstArmExpedicao As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TestesDev_EANUCC128 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Prod_Paletizacao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Utilitarios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Util_Lembretes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Util_Mensagens As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Util_Calculadora As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimerRstLembretes As System.Windows.Forms.Timer
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripToutch As System.Windows.Forms.ToolStripButton
    Friend WithEvents Exp_Expedicao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelRstPrincipalServer As System.Windows.Forms.Label
    Friend WithEvents LabelRstPrincipalbd As System.Windows.Forms.Label
    Friend WithEvents LabelRstPrincipalEmpresa As System.Windows.Forms.Label
    Friend WithEvents Arm_ConsultaStocks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestesDev_DataGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Plan_ProducaoExpedicao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Util_X64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonLigaGestao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Prod_Producao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Arm_TransferenciasArmazem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Util_SelectImpressora As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevoluçoesAFornecedorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListasDeMateriaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VinagreiraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabelasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDeParametrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GruposDeArtigosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspecificaçõesFQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDeProdutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaboratorioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisesFQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConformidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class

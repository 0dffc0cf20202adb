<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst2QualidadeBA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst2QualidadeBA))
        Me.TextBoxStrLote = New System.Windows.Forms.TextBox()
        Me.ComboBoxTipoProduto = New System.Windows.Forms.ComboBox()
        Me.CheckBoxBA = New System.Windows.Forms.CheckBox()
        Me.DateTimePickerDataAnalise = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxLote = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridViewListaAnalises = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.ButtonNova = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonElimina = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridViewListaParametrosAnalise = New System.Windows.Forms.DataGridView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonLimpaParametro = New System.Windows.Forms.Button()
        Me.ButtonGravaParametro = New System.Windows.Forms.Button()
        Me.TextBoxObs = New System.Windows.Forms.TextBox()
        Me.TextBoxMax = New System.Windows.Forms.TextBox()
        Me.TextBoxMin = New System.Windows.Forms.TextBox()
        Me.TextBoxDescricao = New System.Windows.Forms.TextBox()
        Me.TextBoxValor = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBoxParametro = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelDescricao = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelValidade = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelMascaraLote = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelIdAnalise = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridViewListaAnalises, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridViewListaParametrosAnalise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxStrLote
        '
        Me.TextBoxStrLote.Enabled = False
        Me.TextBoxStrLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStrLote.Location = New System.Drawing.Point(369, 27)
        Me.TextBoxStrLote.Name = "TextBoxStrLote"
        Me.TextBoxStrLote.Size = New System.Drawing.Size(118, 22)
        Me.TextBoxStrLote.TabIndex = 0
        '
        'ComboBoxTipoProduto
        '
        Me.ComboBoxTipoProduto.FormattingEnabled = True
        Me.ComboBoxTipoProduto.Location = New System.Drawing.Point(12, 27)
        Me.ComboBoxTipoProduto.Name = "ComboBoxTipoProduto"
        Me.ComboBoxTipoProduto.Size = New System.Drawing.Size(225, 21)
        Me.ComboBoxTipoProduto.TabIndex = 1
        '
        'CheckBoxBA
        '
        Me.CheckBoxBA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBA.AutoSize = True
        Me.CheckBoxBA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxBA.Location = New System.Drawing.Point(542, 76)
        Me.CheckBoxBA.Name = "CheckBoxBA"
        Me.CheckBoxBA.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxBA.TabIndex = 2
        Me.CheckBoxBA.Text = "BA"
        Me.CheckBoxBA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxBA.UseVisualStyleBackColor = True
        '
        'DateTimePickerDataAnalise
        '
        Me.DateTimePickerDataAnalise.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerDataAnalise.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerDataAnalise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerDataAnalise.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerDataAnalise.Location = New System.Drawing.Point(493, 27)
        Me.DateTimePickerDataAnalise.Name = "DateTimePickerDataAnalise"
        Me.DateTimePickerDataAnalise.Size = New System.Drawing.Size(89, 22)
        Me.DateTimePickerDataAnalise.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Tipo de Produto:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(240, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Lote / Ano:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBoxLote
        '
        Me.ComboBoxLote.FormattingEnabled = True
        Me.ComboBoxLote.Location = New System.Drawing.Point(243, 28)
        Me.ComboBoxLote.Name = "ComboBoxLote"
        Me.ComboBoxLote.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxLote.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(470, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Data Analise:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DataGridViewListaAnalises)
        Me.GroupBox1.Location = New System.Drawing.Point(439, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(146, 376)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analises"
        '
        'DataGridViewListaAnalises
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewListaAnalises.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewListaAnalises.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewListaAnalises.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewListaAnalises.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewListaAnalises.Location = New System.Drawing.Point(3, 16)
        Me.DataGridViewListaAnalises.Name = "DataGridViewListaAnalises"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewListaAnalises.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewListaAnalises.Size = New System.Drawing.Size(140, 357)
        Me.DataGridViewListaAnalises.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(591, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(115, 482)
        Me.Panel1.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Honeydew
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRefresh, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonNova, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonElimina, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonFechar, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(115, 482)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRefresh.Location = New System.Drawing.Point(3, 3)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(109, 62)
        Me.ButtonRefresh.TabIndex = 0
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'ButtonNova
        '
        Me.ButtonNova.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonNova.Location = New System.Drawing.Point(3, 71)
        Me.ButtonNova.Name = "ButtonNova"
        Me.ButtonNova.Size = New System.Drawing.Size(109, 62)
        Me.ButtonNova.TabIndex = 0
        Me.ButtonNova.Text = "Nova Analise"
        Me.ButtonNova.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(3, 139)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(109, 62)
        Me.Button3.TabIndex = 0
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Location = New System.Drawing.Point(3, 207)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 62)
        Me.Button4.TabIndex = 0
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonElimina
        '
        Me.ButtonElimina.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonElimina.Location = New System.Drawing.Point(3, 275)
        Me.ButtonElimina.Name = "ButtonElimina"
        Me.ButtonElimina.Size = New System.Drawing.Size(109, 62)
        Me.ButtonElimina.TabIndex = 0
        Me.ButtonElimina.Text = "Elimina Analise"
        Me.ButtonElimina.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Location = New System.Drawing.Point(3, 343)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(109, 62)
        Me.Button6.TabIndex = 0
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ButtonFechar
        '
        Me.ButtonFechar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFechar.Location = New System.Drawing.Point(3, 411)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(109, 68)
        Me.ButtonFechar.TabIndex = 0
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.DataGridViewListaParametrosAnalise)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 233)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(421, 238)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parametros de Analise"
        '
        'DataGridViewListaParametrosAnalise
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewListaParametrosAnalise.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewListaParametrosAnalise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewListaParametrosAnalise.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewListaParametrosAnalise.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewListaParametrosAnalise.Location = New System.Drawing.Point(3, 16)
        Me.DataGridViewListaParametrosAnalise.Name = "DataGridViewListaParametrosAnalise"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewListaParametrosAnalise.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewListaParametrosAnalise.Size = New System.Drawing.Size(415, 219)
        Me.DataGridViewListaParametrosAnalise.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.ButtonLimpaParametro)
        Me.GroupBox3.Controls.Add(Me.ButtonGravaParametro)
        Me.GroupBox3.Controls.Add(Me.TextBoxObs)
        Me.GroupBox3.Controls.Add(Me.TextBoxMax)
        Me.GroupBox3.Controls.Add(Me.TextBoxMin)
        Me.GroupBox3.Controls.Add(Me.TextBoxDescricao)
        Me.GroupBox3.Controls.Add(Me.TextBoxValor)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.ComboBoxParametro)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(421, 132)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        '
        'ButtonLimpaParametro
        '
        Me.ButtonLimpaParametro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLimpaParametro.Location = New System.Drawing.Point(342, 13)
        Me.ButtonLimpaParametro.Name = "ButtonLimpaParametro"
        Me.ButtonLimpaParametro.Size = New System.Drawing.Size(73, 41)
        Me.ButtonLimpaParametro.TabIndex = 6
        Me.ButtonLimpaParametro.Text = "Limpa Parametro"
        Me.ButtonLimpaParametro.UseVisualStyleBackColor = True
        '
        'ButtonGravaParametro
        '
        Me.ButtonGravaParametro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGravaParametro.Location = New System.Drawing.Point(342, 60)
        Me.ButtonGravaParametro.Name = "ButtonGravaParametro"
        Me.ButtonGravaParametro.Size = New System.Drawing.Size(73, 41)
        Me.ButtonGravaParametro.TabIndex = 6
        Me.ButtonGravaParametro.Text = "Grava Parametro"
        Me.ButtonGravaParametro.UseVisualStyleBackColor = True
        '
        'TextBoxObs
        '
        Me.TextBoxObs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxObs.Location = New System.Drawing.Point(66, 89)
        Me.TextBoxObs.Multiline = True
        Me.TextBoxObs.Name = "TextBoxObs"
        Me.TextBoxObs.Size = New System.Drawing.Size(270, 37)
        Me.TextBoxObs.TabIndex = 5
        '
        'TextBoxMax
        '
        Me.TextBoxMax.Enabled = False
        Me.TextBoxMax.Location = New System.Drawing.Point(283, 40)
        Me.TextBoxMax.Name = "TextBoxMax"
        Me.TextBoxMax.Size = New System.Drawing.Size(53, 20)
        Me.TextBoxMax.TabIndex = 5
        '
        'TextBoxMin
        '
        Me.TextBoxMin.Enabled = False
        Me.TextBoxMin.Location = New System.Drawing.Point(186, 40)
        Me.TextBoxMin.Name = "TextBoxMin"
        Me.TextBoxMin.Size = New System.Drawing.Size(53, 20)
        Me.TextBoxMin.TabIndex = 5
        '
        'TextBoxDescricao
        '
        Me.TextBoxDescricao.Location = New System.Drawing.Point(66, 63)
        Me.TextBoxDescricao.Name = "TextBoxDescricao"
        Me.TextBoxDescricao.Size = New System.Drawing.Size(270, 20)
        Me.TextBoxDescricao.TabIndex = 5
        '
        'TextBoxValor
        '
        Me.TextBoxValor.Location = New System.Drawing.Point(66, 40)
        Me.TextBoxValor.Name = "TextBoxValor"
        Me.TextBoxValor.Size = New System.Drawing.Size(76, 20)
        Me.TextBoxValor.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 21)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Obs:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 21)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Descrição:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBoxParametro
        '
        Me.ComboBoxParametro.FormattingEnabled = True
        Me.ComboBoxParametro.Location = New System.Drawing.Point(66, 13)
        Me.ComboBoxParametro.Name = "ComboBoxParametro"
        Me.ComboBoxParametro.Size = New System.Drawing.Size(270, 21)
        Me.ComboBoxParametro.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 21)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Valor:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(245, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 21)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Max:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(148, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 21)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Min:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Parametro:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelDescricao
        '
        Me.LabelDescricao.Location = New System.Drawing.Point(12, 51)
        Me.LabelDescricao.Name = "LabelDescricao"
        Me.LabelDescricao.Size = New System.Drawing.Size(421, 17)
        Me.LabelDescricao.TabIndex = 4
        Me.LabelDescricao.Text = "Descricao"
        Me.LabelDescricao.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 17)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Validade:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelValidade
        '
        Me.LabelValidade.Location = New System.Drawing.Point(86, 74)
        Me.LabelValidade.Name = "LabelValidade"
        Me.LabelValidade.Size = New System.Drawing.Size(110, 17)
        Me.LabelValidade.TabIndex = 4
        Me.LabelValidade.Text = "Validade"
        Me.LabelValidade.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(202, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 17)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Mascara de Lote:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelMascaraLote
        '
        Me.LabelMascaraLote.Location = New System.Drawing.Point(319, 74)
        Me.LabelMascaraLote.Name = "LabelMascaraLote"
        Me.LabelMascaraLote.Size = New System.Drawing.Size(114, 17)
        Me.LabelMascaraLote.TabIndex = 4
        Me.LabelMascaraLote.Text = "LXXXXYY1010"
        Me.LabelMascaraLote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(366, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 20)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Lote Produção:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(447, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "ID Analise:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelIdAnalise
        '
        Me.LabelIdAnalise.Location = New System.Drawing.Point(532, 51)
        Me.LabelIdAnalise.Name = "LabelIdAnalise"
        Me.LabelIdAnalise.Size = New System.Drawing.Size(50, 17)
        Me.LabelIdAnalise.TabIndex = 4
        Me.LabelIdAnalise.Text = "0"
        Me.LabelIdAnalise.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'FormRst2QualidadeBA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(705, 483)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePickerDataAnalise)
        Me.Controls.Add(Me.CheckBoxBA)
        Me.Controls.Add(Me.ComboBoxLote)
        Me.Controls.Add(Me.LabelIdAnalise)
        Me.Controls.Add(Me.LabelMascaraLote)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LabelValidade)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LabelDescricao)
        Me.Controls.Add(Me.ComboBoxTipoProduto)
        Me.Controls.Add(Me.TextBoxStrLote)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRst2QualidadeBA"
        Me.Text = "Analises Fisicas e Quimicas"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridViewListaAnalises, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridViewListaParametrosAnalise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxStrLote As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxTipoProduto As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxBA As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePickerDataAnalise As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLote As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents ButtonNova As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonElimina As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ButtonFechar As System.Windows.Forms.Button
    Friend WithEvents DataGridViewListaAnalises As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewListaParametrosAnalise As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxParametro As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonGravaParametro As System.Windows.Forms.Button
    Friend WithEvents TextBoxObs As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValor As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMin As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLimpaParametro As System.Windows.Forms.Button
    Friend WithEvents LabelDescricao As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelValidade As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelMascaraLote As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelIdAnalise As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescricao As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class

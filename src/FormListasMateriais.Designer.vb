<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListasMateriais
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBoxRst2CodArtigo = New System.Windows.Forms.TextBox()
        Me.DataGridViewComponentes = New System.Windows.Forms.DataGridView()
        Me.LabelCod = New System.Windows.Forms.Label()
        Me.LabelDescArtigo = New System.Windows.Forms.Label()
        Me.ButtonSair = New System.Windows.Forms.Button()
        Me.ButtonUtil = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBoxDetalhes = New System.Windows.Forms.TextBox()
        Me.LabelQtd = New System.Windows.Forms.Label()
        Me.LabelDataActializacao = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelCodArtigo = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        CType(Me.DataGridViewComponentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxRst2CodArtigo
        '
        Me.TextBoxRst2CodArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRst2CodArtigo.Location = New System.Drawing.Point(12, 290)
        Me.TextBoxRst2CodArtigo.Name = "TextBoxRst2CodArtigo"
        Me.TextBoxRst2CodArtigo.Size = New System.Drawing.Size(140, 26)
        Me.TextBoxRst2CodArtigo.TabIndex = 0
        '
        'DataGridViewComponentes
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComponentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewComponentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewComponentes.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewComponentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewComponentes.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewComponentes.Name = "DataGridViewComponentes"
        Me.DataGridViewComponentes.Size = New System.Drawing.Size(607, 373)
        Me.DataGridViewComponentes.TabIndex = 0
        '
        'LabelCod
        '
        Me.LabelCod.AutoSize = True
        Me.LabelCod.Location = New System.Drawing.Point(12, 274)
        Me.LabelCod.Name = "LabelCod"
        Me.LabelCod.Size = New System.Drawing.Size(70, 13)
        Me.LabelCod.TabIndex = 2
        Me.LabelCod.Text = "Código Artigo"
        '
        'LabelDescArtigo
        '
        Me.LabelDescArtigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDescArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescArtigo.Location = New System.Drawing.Point(12, 9)
        Me.LabelDescArtigo.Name = "LabelDescArtigo"
        Me.LabelDescArtigo.Size = New System.Drawing.Size(770, 41)
        Me.LabelDescArtigo.TabIndex = 3
        Me.LabelDescArtigo.Text = "Descrição Artigo"
        Me.LabelDescArtigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonSair
        '
        Me.ButtonSair.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSair.Image = My.Resources.Resources.Shutdown
        Me.ButtonSair.Location = New System.Drawing.Point(82, 416)
        Me.ButtonSair.Name = "ButtonSair"
        Me.ButtonSair.Size = New System.Drawing.Size(70, 47)
        Me.ButtonSair.TabIndex = 4
        Me.ButtonSair.UseVisualStyleBackColor = True
        '
        'ButtonUtil
        '
        Me.ButtonUtil.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonUtil.Image = My.Resources.Resources.calculator
        Me.ButtonUtil.Location = New System.Drawing.Point(12, 416)
        Me.ButtonUtil.Name = "ButtonUtil"
        Me.ButtonUtil.Size = New System.Drawing.Size(70, 47)
        Me.ButtonUtil.TabIndex = 5
        Me.ButtonUtil.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Image = My.Resources.Resources.Spell
        Me.Button3.Location = New System.Drawing.Point(82, 369)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 47)
        Me.Button3.TabIndex = 6
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Image = My.Resources.Resources.Refresh
        Me.Button4.Location = New System.Drawing.Point(12, 369)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 47)
        Me.Button4.TabIndex = 7
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBoxDetalhes
        '
        Me.TextBoxDetalhes.AcceptsReturn = True
        Me.TextBoxDetalhes.AcceptsTab = True
        Me.TextBoxDetalhes.AllowDrop = True
        Me.TextBoxDetalhes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDetalhes.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxDetalhes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDetalhes.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxDetalhes.Multiline = True
        Me.TextBoxDetalhes.Name = "TextBoxDetalhes"
        Me.TextBoxDetalhes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxDetalhes.Size = New System.Drawing.Size(607, 373)
        Me.TextBoxDetalhes.TabIndex = 10
        '
        'LabelQtd
        '
        Me.LabelQtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQtd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelQtd.Location = New System.Drawing.Point(6, 16)
        Me.LabelQtd.Name = "LabelQtd"
        Me.LabelQtd.Size = New System.Drawing.Size(134, 30)
        Me.LabelQtd.TabIndex = 11
        Me.LabelQtd.Text = "0000"
        Me.LabelQtd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDataActializacao
        '
        Me.LabelDataActializacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataActializacao.Location = New System.Drawing.Point(6, 16)
        Me.LabelDataActializacao.Name = "LabelDataActializacao"
        Me.LabelDataActializacao.Size = New System.Drawing.Size(134, 30)
        Me.LabelDataActializacao.TabIndex = 11
        Me.LabelDataActializacao.Text = "00-00-0000"
        Me.LabelDataActializacao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelDataActializacao)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 153)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(143, 50)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data Actualização"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelQtd)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 104)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(143, 48)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Quantidade a Produzir"
        '
        'LabelCodArtigo
        '
        Me.LabelCodArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCodArtigo.Location = New System.Drawing.Point(12, 60)
        Me.LabelCodArtigo.Name = "LabelCodArtigo"
        Me.LabelCodArtigo.Size = New System.Drawing.Size(143, 41)
        Me.LabelCodArtigo.TabIndex = 2
        Me.LabelCodArtigo.Text = "Código Artigo"
        Me.LabelCodArtigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(200, 35)
        Me.TabControl1.Location = New System.Drawing.Point(161, 53)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(621, 422)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewComponentes)
        Me.TabPage1.Location = New System.Drawing.Point(4, 39)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(613, 379)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Componentes"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBoxDetalhes)
        Me.TabPage2.Location = New System.Drawing.Point(4, 39)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(613, 379)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dados do Processo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'FormListasMateriais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 478)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ButtonUtil)
        Me.Controls.Add(Me.ButtonSair)
        Me.Controls.Add(Me.LabelDescArtigo)
        Me.Controls.Add(Me.LabelCodArtigo)
        Me.Controls.Add(Me.LabelCod)
        Me.Controls.Add(Me.TextBoxRst2CodArtigo)
        Me.Name = "FormListasMateriais"
        Me.Text = "Listas de Materiais"
        CType(Me.DataGridViewComponentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxRst2CodArtigo As System.Windows.Forms.TextBox
    Friend WithEvents LabelCod As System.Windows.Forms.Label
    Friend WithEvents LabelDescArtigo As System.Windows.Forms.Label
    Friend WithEvents DataGridViewComponentes As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonSair As System.Windows.Forms.Button
    Friend WithEvents ButtonUtil As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBoxDetalhes As System.Windows.Forms.TextBox
    Friend WithEvents LabelQtd As System.Windows.Forms.Label
    Friend WithEvents LabelDataActializacao As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCodArtigo As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
End Class

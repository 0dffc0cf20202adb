<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst2TranfArmazem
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanelArmazens = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBoxSSCC = New System.Windows.Forms.TextBox()
        Me.LabelRstCodArtigo = New System.Windows.Forms.Label()
        Me.LabelDescArtigo = New System.Windows.Forms.Label()
        Me.LabelRstLote = New System.Windows.Forms.Label()
        Me.LabelRstQuantidade = New System.Windows.Forms.Label()
        Me.LabelRstArmazemOrigem = New System.Windows.Forms.Label()
        Me.LabelRstArmazemDestino = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelRstCusto = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridViewSSCCTransferir = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridViewSSCCTransferir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(4, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'FlowLayoutPanelArmazens
        '
        Me.FlowLayoutPanelArmazens.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelArmazens.AutoScroll = True
        Me.FlowLayoutPanelArmazens.Location = New System.Drawing.Point(12, 362)
        Me.FlowLayoutPanelArmazens.Name = "FlowLayoutPanelArmazens"
        Me.FlowLayoutPanelArmazens.Size = New System.Drawing.Size(678, 114)
        Me.FlowLayoutPanelArmazens.TabIndex = 1
        '
        'TextBoxSSCC
        '
        Me.TextBoxSSCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSSCC.Location = New System.Drawing.Point(12, 35)
        Me.TextBoxSSCC.Name = "TextBoxSSCC"
        Me.TextBoxSSCC.Size = New System.Drawing.Size(219, 26)
        Me.TextBoxSSCC.TabIndex = 2
        '
        'LabelRstCodArtigo
        '
        Me.LabelRstCodArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCodArtigo.Location = New System.Drawing.Point(261, 15)
        Me.LabelRstCodArtigo.Name = "LabelRstCodArtigo"
        Me.LabelRstCodArtigo.Size = New System.Drawing.Size(100, 23)
        Me.LabelRstCodArtigo.TabIndex = 3
        Me.LabelRstCodArtigo.Text = "Codigo"
        '
        'LabelDescArtigo
        '
        Me.LabelDescArtigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDescArtigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescArtigo.Location = New System.Drawing.Point(367, 15)
        Me.LabelDescArtigo.Name = "LabelDescArtigo"
        Me.LabelDescArtigo.Size = New System.Drawing.Size(419, 23)
        Me.LabelDescArtigo.TabIndex = 3
        Me.LabelDescArtigo.Text = "Descricao"
        '
        'LabelRstLote
        '
        Me.LabelRstLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstLote.Location = New System.Drawing.Point(367, 38)
        Me.LabelRstLote.Name = "LabelRstLote"
        Me.LabelRstLote.Size = New System.Drawing.Size(219, 23)
        Me.LabelRstLote.TabIndex = 3
        Me.LabelRstLote.Text = "Lote"
        '
        'LabelRstQuantidade
        '
        Me.LabelRstQuantidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQuantidade.Location = New System.Drawing.Point(365, 61)
        Me.LabelRstQuantidade.Name = "LabelRstQuantidade"
        Me.LabelRstQuantidade.Size = New System.Drawing.Size(154, 35)
        Me.LabelRstQuantidade.TabIndex = 3
        Me.LabelRstQuantidade.Text = "Quantidade"
        '
        'LabelRstArmazemOrigem
        '
        Me.LabelRstArmazemOrigem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstArmazemOrigem.ForeColor = System.Drawing.Color.Red
        Me.LabelRstArmazemOrigem.Location = New System.Drawing.Point(159, 82)
        Me.LabelRstArmazemOrigem.Name = "LabelRstArmazemOrigem"
        Me.LabelRstArmazemOrigem.Size = New System.Drawing.Size(141, 23)
        Me.LabelRstArmazemOrigem.TabIndex = 3
        '
        'LabelRstArmazemDestino
        '
        Me.LabelRstArmazemDestino.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelRstArmazemDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstArmazemDestino.ForeColor = System.Drawing.Color.Red
        Me.LabelRstArmazemDestino.Location = New System.Drawing.Point(159, 336)
        Me.LabelRstArmazemDestino.Name = "LabelRstArmazemDestino"
        Me.LabelRstArmazemDestino.Size = New System.Drawing.Size(141, 23)
        Me.LabelRstArmazemDestino.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = My.Resources.Resources.Shutdown
        Me.Button1.Location = New System.Drawing.Point(696, 422)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 54)
        Me.Button1.TabIndex = 4
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = My.Resources.Resources.Spell
        Me.Button2.Location = New System.Drawing.Point(696, 362)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 54)
        Me.Button2.TabIndex = 4
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LabelRstCusto
        '
        Me.LabelRstCusto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCusto.Location = New System.Drawing.Point(237, 15)
        Me.LabelRstCusto.Name = "LabelRstCusto"
        Me.LabelRstCusto.Size = New System.Drawing.Size(100, 23)
        Me.LabelRstCusto.TabIndex = 5
        Me.LabelRstCusto.Text = "0"
        Me.LabelRstCusto.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Armazem Destino"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Armazem Origem"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewSSCCTransferir
        '
        Me.DataGridViewSSCCTransferir.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewSSCCTransferir.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSSCCTransferir.Location = New System.Drawing.Point(16, 108)
        Me.DataGridViewSSCCTransferir.Name = "DataGridViewSSCCTransferir"
        Me.DataGridViewSSCCTransferir.Size = New System.Drawing.Size(674, 225)
        Me.DataGridViewSSCCTransferir.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "SSCC:"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(696, 282)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 54)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "CANCELAR"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormRst2TranfArmazem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.ClientSize = New System.Drawing.Size(787, 478)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LabelRstCodArtigo)
        Me.Controls.Add(Me.DataGridViewSSCCTransferir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelRstCusto)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelRstArmazemDestino)
        Me.Controls.Add(Me.LabelRstArmazemOrigem)
        Me.Controls.Add(Me.LabelRstQuantidade)
        Me.Controls.Add(Me.LabelRstLote)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelDescArtigo)
        Me.Controls.Add(Me.TextBoxSSCC)
        Me.Controls.Add(Me.FlowLayoutPanelArmazens)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "FormRst2TranfArmazem"
        Me.Text = "Transferencias de Armazem"
        CType(Me.DataGridViewSSCCTransferir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanelArmazens As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TextBoxSSCC As System.Windows.Forms.TextBox
    Friend WithEvents LabelRstCodArtigo As System.Windows.Forms.Label
    Friend WithEvents LabelDescArtigo As System.Windows.Forms.Label
    Friend WithEvents LabelRstLote As System.Windows.Forms.Label
    Friend WithEvents LabelRstQuantidade As System.Windows.Forms.Label
    Friend WithEvents LabelRstArmazemOrigem As System.Windows.Forms.Label
    Friend WithEvents LabelRstArmazemDestino As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LabelRstCusto As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewSSCCTransferir As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst2ArtigosEAN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst2ArtigosEAN))
        Me.FlowLayoutPanelRstArtigosEAN = New System.Windows.Forms.FlowLayoutPanel()
        Me.ButtonRstCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'FlowLayoutPanelRstArtigosEAN
        '
        Me.FlowLayoutPanelRstArtigosEAN.AutoScroll = True
        Me.FlowLayoutPanelRstArtigosEAN.Location = New System.Drawing.Point(12, 69)
        Me.FlowLayoutPanelRstArtigosEAN.Name = "FlowLayoutPanelRstArtigosEAN"
        Me.FlowLayoutPanelRstArtigosEAN.Size = New System.Drawing.Size(400, 351)
        Me.FlowLayoutPanelRstArtigosEAN.TabIndex = 0
        '
        'ButtonRstCancel
        '
        Me.ButtonRstCancel.Image = Global.LORRAVIA.My.Resources.Resources._Stop
        Me.ButtonRstCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonRstCancel.Location = New System.Drawing.Point(297, 12)
        Me.ButtonRstCancel.Name = "ButtonRstCancel"
        Me.ButtonRstCancel.Size = New System.Drawing.Size(115, 50)
        Me.ButtonRstCancel.TabIndex = 1
        Me.ButtonRstCancel.Text = "Cancel"
        Me.ButtonRstCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonRstCancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Por Favor:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Escolha o Tipo de Artigo"
        '
        'FormRst2ArtigosEAN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(424, 432)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonRstCancel)
        Me.Controls.Add(Me.FlowLayoutPanelRstArtigosEAN)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRst2ArtigosEAN"
        Me.Text = "Artigos EAN13 Comum"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanelRstArtigosEAN As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ButtonRstCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

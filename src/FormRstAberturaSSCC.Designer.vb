<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRstAberturaSSCC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRstAberturaSSCC))
        Me.TextBoxRstSSCCAbrir = New System.Windows.Forms.TextBox
        Me.TextBoxRstListaSSCCAbertos = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBoxRstSSCCAbrir
        '
        Me.TextBoxRstSSCCAbrir.Location = New System.Drawing.Point(13, 40)
        Me.TextBoxRstSSCCAbrir.Name = "TextBoxRstSSCCAbrir"
        Me.TextBoxRstSSCCAbrir.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxRstSSCCAbrir.TabIndex = 0
        '
        'TextBoxRstListaSSCCAbertos
        '
        Me.TextBoxRstListaSSCCAbertos.Enabled = False
        Me.TextBoxRstListaSSCCAbertos.Location = New System.Drawing.Point(13, 66)
        Me.TextBoxRstListaSSCCAbertos.Multiline = True
        Me.TextBoxRstListaSSCCAbertos.Name = "TextBoxRstListaSSCCAbertos"
        Me.TextBoxRstListaSSCCAbertos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRstListaSSCCAbertos.Size = New System.Drawing.Size(184, 300)
        Me.TextBoxRstListaSSCCAbertos.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Abertura de Paletes"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Shutdown
        Me.Button1.Location = New System.Drawing.Point(203, 304)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 62)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormRstAberturaSSCC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(290, 377)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxRstListaSSCCAbertos)
        Me.Controls.Add(Me.TextBoxRstSSCCAbrir)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRstAberturaSSCC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormRstAberturaSSCC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxRstSSCCAbrir As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstListaSSCCAbertos As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

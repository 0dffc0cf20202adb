Partial Class FormRst1MovimentosArmazem
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.DataGridViewRstMovimentos = New System.Windows.Forms.DataGridView
        CType(Me.DataGridViewRstMovimentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewRstMovimentos
        '
        Me.DataGridViewRstMovimentos.AllowUserToAddRows = False
        Me.DataGridViewRstMovimentos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewRstMovimentos.Name = "DataGridViewRstMovimentos"
        Me.DataGridViewRstMovimentos.ReadOnly = True
        Me.DataGridViewRstMovimentos.TabIndex = 0
        '
        'FormRst1MovimentosArmazem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.DataGridViewRstMovimentos)
        Me.Name = "FormRst1MovimentosArmazem"
        Me.Text = "Movimentos de Armazém"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridViewRstMovimentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewRstMovimentos As System.Windows.Forms.DataGridView

End Class

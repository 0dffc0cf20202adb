<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst9Etiqueta2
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst9Etiqueta2))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LabelRstCodBarSSCC = New System.Windows.Forms.Label
        Me.AxBarCodeSSCC = New AxATLCONTROLLib.AxBarCode
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.GroupBox4.SuspendLayout()
        CType(Me.AxBarCodeSSCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelRstCodBarSSCC)
        Me.GroupBox4.Controls.Add(Me.AxBarCodeSSCC)
        Me.GroupBox4.Location = New System.Drawing.Point(1, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(237, 84)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'LabelRstCodBarSSCC
        '
        Me.LabelRstCodBarSSCC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCodBarSSCC.Location = New System.Drawing.Point(6, 62)
        Me.LabelRstCodBarSSCC.Name = "LabelRstCodBarSSCC"
        Me.LabelRstCodBarSSCC.Size = New System.Drawing.Size(189, 20)
        Me.LabelRstCodBarSSCC.TabIndex = 1
        Me.LabelRstCodBarSSCC.Text = " 560151700000001515"
        Me.LabelRstCodBarSSCC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxBarCodeSSCC
        '
        Me.AxBarCodeSSCC.Location = New System.Drawing.Point(6, 12)
        Me.AxBarCodeSSCC.Name = "AxBarCodeSSCC"
        Me.AxBarCodeSSCC.OcxState = CType(resources.GetObject("AxBarCodeSSCC.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBarCodeSSCC.Size = New System.Drawing.Size(207, 58)
        Me.AxBarCodeSSCC.TabIndex = 2
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'FormRst9Etiqueta2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(237, 84)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormRst9Etiqueta2"
        Me.Text = "FormRst9Etiqueta2"
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.AxBarCodeSSCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstCodBarSSCC As System.Windows.Forms.Label
    Friend WithEvents AxBarCodeSSCC As AxATLCONTROLLib.AxBarCode
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst9Etiqueta1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst9Etiqueta1))
        Me.LabelRstNomeLicença = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelRstQtd = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelRstDataValidade = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LabelRstLote = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LabelRstCodArtigo = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelRstEstado = New System.Windows.Forms.Label
        Me.LabelRstDataSSCC = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AxBarCodeGTIN = New AxATLCONTROLLib.AxBarCode
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelRstEstadoSSCC = New System.Windows.Forms.Label
        Me.LabelRstNumSSCCMisto = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LabelRstSSCCOld = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelRstDescritivo = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LabelRstCodBarSSCC = New System.Windows.Forms.Label
        Me.AxBarCodeSSCC = New AxATLCONTROLLib.AxBarCode
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxBarCodeGTIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AxBarCodeSSCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelRstNomeLicença
        '
        Me.LabelRstNomeLicença.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNomeLicença.Location = New System.Drawing.Point(6, 9)
        Me.LabelRstNomeLicença.Name = "LabelRstNomeLicença"
        Me.LabelRstNomeLicença.Size = New System.Drawing.Size(221, 37)
        Me.LabelRstNomeLicença.TabIndex = 0
        Me.LabelRstNomeLicença.Text = "Demonstrativo"
        Me.LabelRstNomeLicença.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(190, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "QUANTIDADE"
        '
        'LabelRstQtd
        '
        Me.LabelRstQtd.BackColor = System.Drawing.Color.White
        Me.LabelRstQtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstQtd.Location = New System.Drawing.Point(188, 154)
        Me.LabelRstQtd.Name = "LabelRstQtd"
        Me.LabelRstQtd.Size = New System.Drawing.Size(180, 29)
        Me.LabelRstQtd.TabIndex = 1
        Me.LabelRstQtd.Text = " "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Data Validade"
        '
        'LabelRstDataValidade
        '
        Me.LabelRstDataValidade.BackColor = System.Drawing.Color.White
        Me.LabelRstDataValidade.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDataValidade.Location = New System.Drawing.Point(9, 110)
        Me.LabelRstDataValidade.Name = "LabelRstDataValidade"
        Me.LabelRstDataValidade.Size = New System.Drawing.Size(131, 18)
        Me.LabelRstDataValidade.TabIndex = 1
        Me.LabelRstDataValidade.Text = " "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "LOTE"
        '
        'LabelRstLote
        '
        Me.LabelRstLote.BackColor = System.Drawing.Color.White
        Me.LabelRstLote.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstLote.Location = New System.Drawing.Point(10, 155)
        Me.LabelRstLote.Name = "LabelRstLote"
        Me.LabelRstLote.Size = New System.Drawing.Size(163, 29)
        Me.LabelRstLote.TabIndex = 1
        Me.LabelRstLote.Text = " "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(190, 90)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 16)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Código Artigo"
        '
        'LabelRstCodArtigo
        '
        Me.LabelRstCodArtigo.BackColor = System.Drawing.Color.White
        Me.LabelRstCodArtigo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCodArtigo.Location = New System.Drawing.Point(190, 110)
        Me.LabelRstCodArtigo.Name = "LabelRstCodArtigo"
        Me.LabelRstCodArtigo.Size = New System.Drawing.Size(178, 18)
        Me.LabelRstCodArtigo.TabIndex = 1
        Me.LabelRstCodArtigo.Text = " "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelRstEstado)
        Me.GroupBox1.Controls.Add(Me.LabelRstNomeLicença)
        Me.GroupBox1.Controls.Add(Me.LabelRstDataSSCC)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 49)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'LabelRstEstado
        '
        Me.LabelRstEstado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRstEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstEstado.Location = New System.Drawing.Point(342, 9)
        Me.LabelRstEstado.Name = "LabelRstEstado"
        Me.LabelRstEstado.Size = New System.Drawing.Size(37, 37)
        Me.LabelRstEstado.TabIndex = 1
        Me.LabelRstEstado.Text = "A"
        Me.LabelRstEstado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRstDataSSCC
        '
        Me.LabelRstDataSSCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDataSSCC.Location = New System.Drawing.Point(275, 32)
        Me.LabelRstDataSSCC.Name = "LabelRstDataSSCC"
        Me.LabelRstDataSSCC.Size = New System.Drawing.Size(63, 13)
        Me.LabelRstDataSSCC.TabIndex = 1
        Me.LabelRstDataSSCC.Text = "15-06-2007"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelRstCodArtigo)
        Me.GroupBox2.Controls.Add(Me.LabelRstDataValidade)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.AxBarCodeGTIN)
        Me.GroupBox2.Controls.Add(Me.LabelRstQtd)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.LabelRstLote)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 189)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'AxBarCodeGTIN
        '
        Me.AxBarCodeGTIN.Location = New System.Drawing.Point(54, 8)
        Me.AxBarCodeGTIN.Name = "AxBarCodeGTIN"
        Me.AxBarCodeGTIN.Size = New System.Drawing.Size(324, 79)
        Me.AxBarCodeGTIN.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "GTIN"
        '
        'LabelRstEstadoSSCC
        '
        Me.LabelRstEstadoSSCC.BackColor = System.Drawing.Color.White
        Me.LabelRstEstadoSSCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstEstadoSSCC.Location = New System.Drawing.Point(17, 40)
        Me.LabelRstEstadoSSCC.Name = "LabelRstEstadoSSCC"
        Me.LabelRstEstadoSSCC.Size = New System.Drawing.Size(341, 46)
        Me.LabelRstEstadoSSCC.TabIndex = 3
        Me.LabelRstEstadoSSCC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelRstEstadoSSCC.Visible = False
        '
        'LabelRstNumSSCCMisto
        '
        Me.LabelRstNumSSCCMisto.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstNumSSCCMisto.Location = New System.Drawing.Point(6, 82)
        Me.LabelRstNumSSCCMisto.Name = "LabelRstNumSSCCMisto"
        Me.LabelRstNumSSCCMisto.Size = New System.Drawing.Size(34, 22)
        Me.LabelRstNumSSCCMisto.TabIndex = 1
        Me.LabelRstNumSSCCMisto.Text = "999999999"
        Me.LabelRstNumSSCCMisto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelRstNumSSCCMisto.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelRstSSCCOld)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.LabelRstDescritivo)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 241)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(384, 104)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'LabelRstSSCCOld
        '
        Me.LabelRstSSCCOld.AutoSize = True
        Me.LabelRstSSCCOld.Location = New System.Drawing.Point(200, 9)
        Me.LabelRstSSCCOld.Name = "LabelRstSSCCOld"
        Me.LabelRstSSCCOld.Size = New System.Drawing.Size(0, 13)
        Me.LabelRstSSCCOld.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 16)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "DESCRITIVO"
        '
        'LabelRstDescritivo
        '
        Me.LabelRstDescritivo.BackColor = System.Drawing.Color.White
        Me.LabelRstDescritivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstDescritivo.Location = New System.Drawing.Point(11, 27)
        Me.LabelRstDescritivo.Name = "LabelRstDescritivo"
        Me.LabelRstDescritivo.Size = New System.Drawing.Size(357, 68)
        Me.LabelRstDescritivo.TabIndex = 1
        Me.LabelRstDescritivo.Text = " "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelRstEstadoSSCC)
        Me.GroupBox4.Controls.Add(Me.LabelRstCodBarSSCC)
        Me.GroupBox4.Controls.Add(Me.AxBarCodeSSCC)
        Me.GroupBox4.Controls.Add(Me.LabelRstNumSSCCMisto)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 347)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(384, 108)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'LabelRstCodBarSSCC
        '
        Me.LabelRstCodBarSSCC.BackColor = System.Drawing.Color.White
        Me.LabelRstCodBarSSCC.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstCodBarSSCC.Location = New System.Drawing.Point(10, 49)
        Me.LabelRstCodBarSSCC.Name = "LabelRstCodBarSSCC"
        Me.LabelRstCodBarSSCC.Size = New System.Drawing.Size(358, 33)
        Me.LabelRstCodBarSSCC.TabIndex = 1
        Me.LabelRstCodBarSSCC.Text = " "
        Me.LabelRstCodBarSSCC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxBarCodeSSCC
        '
        Me.AxBarCodeSSCC.Location = New System.Drawing.Point(6, 8)
        Me.AxBarCodeSSCC.Margin = New System.Windows.Forms.Padding(2, 3, 3, 3)
        Me.AxBarCodeSSCC.Name = "AxBarCodeSSCC"
        Me.AxBarCodeSSCC.Size = New System.Drawing.Size(373, 96)
        Me.AxBarCodeSSCC.TabIndex = 2
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'FormRst9Etiqueta1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(401, 458)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormRst9Etiqueta1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormRst9Etiqueta1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AxBarCodeGTIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.AxBarCodeSSCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelRstNomeLicença As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtd As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelRstDataValidade As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelRstLote As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LabelRstCodArtigo As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstEstado As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelRstDescritivo As System.Windows.Forms.Label
    Friend WithEvents LabelRstDataSSCC As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRstCodBarSSCC As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents AxBarCodeSSCC As AxATLCONTROLLib.AxBarCode
    Friend WithEvents LabelRstNumSSCCMisto As System.Windows.Forms.Label
    Friend WithEvents LabelRstSSCCOld As System.Windows.Forms.Label
    Friend WithEvents LabelRstEstadoSSCC As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxBarCodeGTIN As AxATLCONTROLLib.AxBarCode
End Class

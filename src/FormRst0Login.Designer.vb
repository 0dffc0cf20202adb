<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst0Login
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst0Login))
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.UsernameTextBox = New System.Windows.Forms.TextBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxRstPC = New System.Windows.Forms.TextBox
        Me.ComboBoxRstServidor = New System.Windows.Forms.ComboBox
        Me.ComboBoxRstBd = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelRstLicençaNome = New System.Windows.Forms.Label
        Me.LabelRstServer = New System.Windows.Forms.Label
        Me.LabelRstBD = New System.Windows.Forms.Label
        Me.ComboBoxRstExercício = New System.Windows.Forms.ComboBox
        Me.ComboBoxRstSessao = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TecladoToutch = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelRstSessao = New System.Windows.Forms.Label
        Me.LabelRstExercicio = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBoxRstPaisEan = New System.Windows.Forms.TextBox
        Me.TextBoxPrint = New System.Windows.Forms.TextBox
        Me.TextBoxRstRegCodipor = New System.Windows.Forms.TextBox
        Me.TextBoxRstEtiPass = New System.Windows.Forms.TextBox
        Me.TextBoxRstSqlPass = New System.Windows.Forms.TextBox
        Me.ComboBoxRstSistema = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBoxRstEtiUser = New System.Windows.Forms.ComboBox
        Me.ComboBoxRstSqlUser = New System.Windows.Forms.ComboBox
        Me.ComboBoxTipoSQL = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UsernameLabel
        '
        Me.UsernameLabel.BackColor = System.Drawing.Color.Transparent
        Me.UsernameLabel.Location = New System.Drawing.Point(9, 143)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(39, 13)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&Login"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLabel.Location = New System.Drawing.Point(9, 175)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(55, 13)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameTextBox.Location = New System.Drawing.Point(106, 143)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(190, 26)
        Me.UsernameTextBox.TabIndex = 1
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(106, 175)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(190, 26)
        Me.PasswordTextBox.TabIndex = 3
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(316, 178)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(69, 39)
        Me.OK.TabIndex = 4
        Me.OK.Text = "&OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(316, 225)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(69, 39)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "&Cancelar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "&Servidor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "&Base de Dados"
        '
        'TextBoxRstPC
        '
        Me.TextBoxRstPC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxRstPC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRstPC.Enabled = False
        Me.TextBoxRstPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRstPC.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.TextBoxRstPC.Location = New System.Drawing.Point(132, 280)
        Me.TextBoxRstPC.Name = "TextBoxRstPC"
        Me.TextBoxRstPC.Size = New System.Drawing.Size(104, 10)
        Me.TextBoxRstPC.TabIndex = 10
        Me.TextBoxRstPC.Text = "."
        '
        'ComboBoxRstServidor
        '
        Me.ComboBoxRstServidor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRstServidor.FormattingEnabled = True
        Me.ComboBoxRstServidor.Location = New System.Drawing.Point(103, 9)
        Me.ComboBoxRstServidor.Name = "ComboBoxRstServidor"
        Me.ComboBoxRstServidor.Size = New System.Drawing.Size(285, 21)
        Me.ComboBoxRstServidor.TabIndex = 11
        '
        'ComboBoxRstBd
        '
        Me.ComboBoxRstBd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRstBd.FormattingEnabled = True
        Me.ComboBoxRstBd.Location = New System.Drawing.Point(103, 61)
        Me.ComboBoxRstBd.Name = "ComboBoxRstBd"
        Me.ComboBoxRstBd.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxRstBd.TabIndex = 12
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.rails
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LabelRstLicençaNome)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(397, 123)
        Me.Panel1.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(40, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(320, 36)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Fabrikam Sistemas  Assistencia 000 000 000"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(19, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(363, 42)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Sistema Integrado de Controlo e Rastreabilidade de Produtos Alimentares"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstLicençaNome
        '
        Me.LabelRstLicençaNome.BackColor = System.Drawing.Color.Transparent
        Me.LabelRstLicençaNome.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstLicençaNome.ForeColor = System.Drawing.Color.Beige
        Me.LabelRstLicençaNome.Location = New System.Drawing.Point(9, 8)
        Me.LabelRstLicençaNome.Name = "LabelRstLicençaNome"
        Me.LabelRstLicençaNome.Size = New System.Drawing.Size(381, 28)
        Me.LabelRstLicençaNome.TabIndex = 1
        Me.LabelRstLicençaNome.Text = "Demonstrativo"
        Me.LabelRstLicençaNome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRstServer
        '
        Me.LabelRstServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstServer.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LabelRstServer.Location = New System.Drawing.Point(9, 280)
        Me.LabelRstServer.Name = "LabelRstServer"
        Me.LabelRstServer.Size = New System.Drawing.Size(117, 13)
        Me.LabelRstServer.TabIndex = 15
        Me.LabelRstServer.Text = "."
        '
        'LabelRstBD
        '
        Me.LabelRstBD.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstBD.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.LabelRstBD.Location = New System.Drawing.Point(242, 280)
        Me.LabelRstBD.Name = "LabelRstBD"
        Me.LabelRstBD.Size = New System.Drawing.Size(54, 13)
        Me.LabelRstBD.TabIndex = 15
        Me.LabelRstBD.Text = "."
        Me.LabelRstBD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBoxRstExercício
        '
        Me.ComboBoxRstExercício.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRstExercício.FormattingEnabled = True
        Me.ComboBoxRstExercício.Location = New System.Drawing.Point(103, 108)
        Me.ComboBoxRstExercício.Name = "ComboBoxRstExercício"
        Me.ComboBoxRstExercício.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxRstExercício.TabIndex = 16
        '
        'ComboBoxRstSessao
        '
        Me.ComboBoxRstSessao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRstSessao.FormattingEnabled = True
        Me.ComboBoxRstSessao.Location = New System.Drawing.Point(103, 132)
        Me.ComboBoxRstSessao.Name = "ComboBoxRstSessao"
        Me.ComboBoxRstSessao.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxRstSessao.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Bdados Rst"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Ano"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.be_trace_quadrado_branco2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(17, 207)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(279, 53)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'TecladoToutch
        '
        Me.TecladoToutch.BackColor = System.Drawing.Color.Bisque
        Me.TecladoToutch.BackgroundImage = My.Resources.Resources.computer
        Me.TecladoToutch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TecladoToutch.Location = New System.Drawing.Point(316, 133)
        Me.TecladoToutch.Name = "TecladoToutch"
        Me.TecladoToutch.Size = New System.Drawing.Size(69, 39)
        Me.TecladoToutch.TabIndex = 13
        Me.TecladoToutch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TecladoToutch.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label7.Location = New System.Drawing.Point(8, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(297, 33)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Professional Software"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRstSessao
        '
        Me.LabelRstSessao.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstSessao.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.LabelRstSessao.Location = New System.Drawing.Point(303, 280)
        Me.LabelRstSessao.Name = "LabelRstSessao"
        Me.LabelRstSessao.Size = New System.Drawing.Size(41, 13)
        Me.LabelRstSessao.TabIndex = 15
        Me.LabelRstSessao.Text = "7"
        Me.LabelRstSessao.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRstExercicio
        '
        Me.LabelRstExercicio.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRstExercicio.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.LabelRstExercicio.Location = New System.Drawing.Point(350, 280)
        Me.LabelRstExercicio.Name = "LabelRstExercicio"
        Me.LabelRstExercicio.Size = New System.Drawing.Size(41, 13)
        Me.LabelRstExercicio.TabIndex = 15
        Me.LabelRstExercicio.Text = "EX 2007"
        Me.LabelRstExercicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBoxTipoSQL)
        Me.Panel2.Controls.Add(Me.TextBoxRstPaisEan)
        Me.Panel2.Controls.Add(Me.TextBoxPrint)
        Me.Panel2.Controls.Add(Me.TextBoxRstRegCodipor)
        Me.Panel2.Controls.Add(Me.TextBoxRstEtiPass)
        Me.Panel2.Controls.Add(Me.TextBoxRstSqlPass)
        Me.Panel2.Controls.Add(Me.ComboBoxRstSistema)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.ComboBoxRstSessao)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.ComboBoxRstEtiUser)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.ComboBoxRstSqlUser)
        Me.Panel2.Controls.Add(Me.ComboBoxRstExercício)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.ComboBoxRstServidor)
        Me.Panel2.Controls.Add(Me.ComboBoxRstBd)
        Me.Panel2.Location = New System.Drawing.Point(3, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(397, 249)
        Me.Panel2.TabIndex = 19
        Me.Panel2.Visible = False
        '
        'TextBoxRstPaisEan
        '
        Me.TextBoxRstPaisEan.Location = New System.Drawing.Point(268, 157)
        Me.TextBoxRstPaisEan.Name = "TextBoxRstPaisEan"
        Me.TextBoxRstPaisEan.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxRstPaisEan.TabIndex = 19
        '
        'TextBoxPrint
        '
        Me.TextBoxPrint.Location = New System.Drawing.Point(103, 179)
        Me.TextBoxPrint.Name = "TextBoxPrint"
        Me.TextBoxPrint.Size = New System.Drawing.Size(286, 20)
        Me.TextBoxPrint.TabIndex = 19
        '
        'TextBoxRstRegCodipor
        '
        Me.TextBoxRstRegCodipor.Location = New System.Drawing.Point(103, 155)
        Me.TextBoxRstRegCodipor.Name = "TextBoxRstRegCodipor"
        Me.TextBoxRstRegCodipor.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxRstRegCodipor.TabIndex = 19
        '
        'TextBoxRstEtiPass
        '
        Me.TextBoxRstEtiPass.AcceptsReturn = True
        Me.TextBoxRstEtiPass.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBoxRstEtiPass.Location = New System.Drawing.Point(269, 133)
        Me.TextBoxRstEtiPass.Name = "TextBoxRstEtiPass"
        Me.TextBoxRstEtiPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxRstEtiPass.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxRstEtiPass.TabIndex = 19
        Me.TextBoxRstEtiPass.UseSystemPasswordChar = True
        '
        'TextBoxRstSqlPass
        '
        Me.TextBoxRstSqlPass.BackColor = System.Drawing.Color.Cornsilk
        Me.TextBoxRstSqlPass.Location = New System.Drawing.Point(269, 84)
        Me.TextBoxRstSqlPass.Name = "TextBoxRstSqlPass"
        Me.TextBoxRstSqlPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxRstSqlPass.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxRstSqlPass.TabIndex = 19
        Me.TextBoxRstSqlPass.UseSystemPasswordChar = True
        '
        'ComboBoxRstSistema
        '
        Me.ComboBoxRstSistema.FormattingEnabled = True
        Me.ComboBoxRstSistema.Location = New System.Drawing.Point(103, 84)
        Me.ComboBoxRstSistema.Name = "ComboBoxRstSistema"
        Me.ComboBoxRstSistema.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxRstSistema.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label8.Location = New System.Drawing.Point(17, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(368, 23)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "C O N F I G U R A Ç Ã O   -  O K"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(211, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "PaísEAN"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(219, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "EtiPass"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 181)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Impresora"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 158)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "RegCodipor"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(219, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "EticUser"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(219, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "SqlPass"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(219, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "SqlUser"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Sistema"
        '
        'ComboBoxRstEtiUser
        '
        Me.ComboBoxRstEtiUser.BackColor = System.Drawing.Color.Cornsilk
        Me.ComboBoxRstEtiUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRstEtiUser.FormattingEnabled = True
        Me.ComboBoxRstEtiUser.Location = New System.Drawing.Point(269, 108)
        Me.ComboBoxRstEtiUser.Name = "ComboBoxRstEtiUser"
        Me.ComboBoxRstEtiUser.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRstEtiUser.TabIndex = 16
        '
        'ComboBoxRstSqlUser
        '
        Me.ComboBoxRstSqlUser.BackColor = System.Drawing.Color.Cornsilk
        Me.ComboBoxRstSqlUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRstSqlUser.FormattingEnabled = True
        Me.ComboBoxRstSqlUser.Location = New System.Drawing.Point(269, 59)
        Me.ComboBoxRstSqlUser.Name = "ComboBoxRstSqlUser"
        Me.ComboBoxRstSqlUser.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxRstSqlUser.TabIndex = 16
        '
        'ComboBoxTipoSQL
        '
        Me.ComboBoxTipoSQL.FormattingEnabled = True
        Me.ComboBoxTipoSQL.Items.AddRange(New Object() {"SQL 2008", "SQL 2005"})
        Me.ComboBoxTipoSQL.Location = New System.Drawing.Point(103, 34)
        Me.ComboBoxTipoSQL.Name = "ComboBoxTipoSQL"
        Me.ComboBoxTipoSQL.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxTipoSQL.TabIndex = 20
        Me.ComboBoxTipoSQL.Text = "SQL 2008"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Tipo SQL"
        '
        'FormRst0Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(403, 297)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LabelRstServer)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelRstExercicio)
        Me.Controls.Add(Me.LabelRstSessao)
        Me.Controls.Add(Me.LabelRstBD)
        Me.Controls.Add(Me.TecladoToutch)
        Me.Controls.Add(Me.TextBoxRstPC)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormRst0Login"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstPC As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxRstServidor As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRstBd As System.Windows.Forms.ComboBox
    Friend WithEvents TecladoToutch As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelRstServer As System.Windows.Forms.Label
    Friend WithEvents LabelRstBD As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelRstLicençaNome As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstExercício As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRstSessao As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelRstSessao As System.Windows.Forms.Label
    Friend WithEvents LabelRstExercicio As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstSistema As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstSqlPass As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstSqlUser As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxRstRegCodipor As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstPaisEan As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstEtiPass As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstEtiUser As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPrint As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTipoSQL As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class

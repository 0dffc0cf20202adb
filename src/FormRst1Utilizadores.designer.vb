<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRst1Utilizadores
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
        Me.components = New System.ComponentModel.Container()
        Dim ButtonRstEditar As System.Windows.Forms.Button
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRst1Utilizadores))
        Me.TabControlRstUtilizadores = New System.Windows.Forms.TabControl()
        Me.TabPage1RstUtilizadores = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBoxRstSector = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBoxRstForm = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxRstLingua = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxRstVoipPassword = New System.Windows.Forms.TextBox()
        Me.TextBoxRstVoipUser = New System.Windows.Forms.TextBox()
        Me.TextBoxRstTelefone = New System.Windows.Forms.TextBox()
        Me.TextBoxRstTelemovel = New System.Windows.Forms.TextBox()
        Me.TextBoxRstEmail = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxRstIDPerfil = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxRstIDEticadata = New System.Windows.Forms.TextBox()
        Me.TextBoxPasswordcheck = New System.Windows.Forms.TextBox()
        Me.TextBoxRstPassword = New System.Windows.Forms.TextBox()
        Me.TextBoxRstLogin = New System.Windows.Forms.TextBox()
        Me.TextBoxRstNomeUtilizador = New System.Windows.Forms.TextBox()
        Me.TextBoxRstIDUtilizador = New System.Windows.Forms.TextBox()
        Me.DataGridViewRstUtilizadores = New System.Windows.Forms.DataGridView()
        Me.TabPage2RstUtilizadores = New System.Windows.Forms.TabPage()
        Me.ButtonRstListaTodosMenus = New System.Windows.Forms.Button()
        Me.ButtonRstUncheckAll = New System.Windows.Forms.Button()
        Me.ButtonRstCheckAll = New System.Windows.Forms.Button()
        Me.DataGridViewRstMenus = New System.Windows.Forms.DataGridView()
        Me.DataGridViewRstPerfis = New System.Windows.Forms.DataGridView()
        Me.TabPage3RstLogs = New System.Windows.Forms.TabPage()
        Me.ButtonRstVerLogs = New System.Windows.Forms.Button()
        Me.DataGridViewRstLogs = New System.Windows.Forms.DataGridView()
        Me.ToolTipRstResetmenu = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonRstAlterar = New System.Windows.Forms.Button()
        Me.ButtonRstNovo = New System.Windows.Forms.Button()
        Me.ButtonRstRemover = New System.Windows.Forms.Button()
        Me.ButtonRstFechar = New System.Windows.Forms.Button()
        Me.CheckBoxBln1001SuperUtilizador = New System.Windows.Forms.CheckBox()
        ButtonRstEditar = New System.Windows.Forms.Button()
        Me.TabControlRstUtilizadores.SuspendLayout()
        Me.TabPage1RstUtilizadores.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridViewRstUtilizadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2RstUtilizadores.SuspendLayout()
        CType(Me.DataGridViewRstMenus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRstPerfis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3RstLogs.SuspendLayout()
        CType(Me.DataGridViewRstLogs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonRstEditar
        '
        ButtonRstEditar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        ButtonRstEditar.Dock = System.Windows.Forms.DockStyle.Fill
        ButtonRstEditar.Image = My.Resources.Resources.Write
        ButtonRstEditar.Location = New System.Drawing.Point(3, 97)
        ButtonRstEditar.Name = "ButtonRstEditar"
        ButtonRstEditar.Size = New System.Drawing.Size(85, 41)
        ButtonRstEditar.TabIndex = 9
        ButtonRstEditar.Text = "Editar"
        ButtonRstEditar.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        ButtonRstEditar.UseVisualStyleBackColor = True
        AddHandler ButtonRstEditar.Click, AddressOf Me.ButtonRstEditar_Click
        '
        'TabControlRstUtilizadores
        '
        Me.TabControlRstUtilizadores.Controls.Add(Me.TabPage1RstUtilizadores)
        Me.TabControlRstUtilizadores.Controls.Add(Me.TabPage2RstUtilizadores)
        Me.TabControlRstUtilizadores.Controls.Add(Me.TabPage3RstLogs)
        Me.TabControlRstUtilizadores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlRstUtilizadores.Location = New System.Drawing.Point(0, 0)
        Me.TabControlRstUtilizadores.Name = "TabControlRstUtilizadores"
        Me.TabControlRstUtilizadores.SelectedIndex = 0
        Me.TabControlRstUtilizadores.Size = New System.Drawing.Size(690, 473)
        Me.TabControlRstUtilizadores.TabIndex = 1
        '
        'TabPage1RstUtilizadores
        '
        Me.TabPage1RstUtilizadores.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1RstUtilizadores.Controls.Add(Me.GroupBox4)
        Me.TabPage1RstUtilizadores.Controls.Add(Me.GroupBox3)
        Me.TabPage1RstUtilizadores.Controls.Add(Me.GroupBox2)
        Me.TabPage1RstUtilizadores.Controls.Add(Me.DataGridViewRstUtilizadores)
        Me.TabPage1RstUtilizadores.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1RstUtilizadores.Name = "TabPage1RstUtilizadores"
        Me.TabPage1RstUtilizadores.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1RstUtilizadores.Size = New System.Drawing.Size(682, 447)
        Me.TabPage1RstUtilizadores.TabIndex = 0
        Me.TabPage1RstUtilizadores.Text = "Utilizadores"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.ComboBoxRstSector)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.ComboBoxRstForm)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.ComboBoxRstLingua)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 295)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(336, 124)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Opções"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Sector:"
        '
        'ComboBoxRstSector
        '
        Me.ComboBoxRstSector.Enabled = False
        Me.ComboBoxRstSector.FormattingEnabled = True
        Me.ComboBoxRstSector.Items.AddRange(New Object() {"Português", "Inglês", "Françês", "Espanhol"})
        Me.ComboBoxRstSector.Location = New System.Drawing.Point(72, 75)
        Me.ComboBoxRstSector.Name = "ComboBoxRstSector"
        Me.ComboBoxRstSector.Size = New System.Drawing.Size(242, 21)
        Me.ComboBoxRstSector.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Formulário:"
        '
        'ComboBoxRstForm
        '
        Me.ComboBoxRstForm.Enabled = False
        Me.ComboBoxRstForm.FormattingEnabled = True
        Me.ComboBoxRstForm.Items.AddRange(New Object() {"Português", "Inglês", "Françês", "Espanhol"})
        Me.ComboBoxRstForm.Location = New System.Drawing.Point(72, 47)
        Me.ComboBoxRstForm.Name = "ComboBoxRstForm"
        Me.ComboBoxRstForm.Size = New System.Drawing.Size(242, 21)
        Me.ComboBoxRstForm.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Lingua:"
        '
        'ComboBoxRstLingua
        '
        Me.ComboBoxRstLingua.FormattingEnabled = True
        Me.ComboBoxRstLingua.Items.AddRange(New Object() {"Português", "Inglês", "Françês", "Espanhol"})
        Me.ComboBoxRstLingua.Location = New System.Drawing.Point(72, 19)
        Me.ComboBoxRstLingua.Name = "ComboBoxRstLingua"
        Me.ComboBoxRstLingua.Size = New System.Drawing.Size(242, 21)
        Me.ComboBoxRstLingua.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TextBoxRstVoipPassword)
        Me.GroupBox3.Controls.Add(Me.TextBoxRstVoipUser)
        Me.GroupBox3.Controls.Add(Me.TextBoxRstTelefone)
        Me.GroupBox3.Controls.Add(Me.TextBoxRstTelemovel)
        Me.GroupBox3.Controls.Add(Me.TextBoxRstEmail)
        Me.GroupBox3.Location = New System.Drawing.Point(378, 243)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 183)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contactos"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(21, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Voip Password"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Voip Username"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Telefone:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Telemóvel:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "email:"
        '
        'TextBoxRstVoipPassword
        '
        Me.TextBoxRstVoipPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstVoipPassword.Location = New System.Drawing.Point(105, 154)
        Me.TextBoxRstVoipPassword.Name = "TextBoxRstVoipPassword"
        Me.TextBoxRstVoipPassword.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstVoipPassword.TabIndex = 4
        Me.TextBoxRstVoipPassword.UseSystemPasswordChar = True
        '
        'TextBoxRstVoipUser
        '
        Me.TextBoxRstVoipUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstVoipUser.Location = New System.Drawing.Point(105, 123)
        Me.TextBoxRstVoipUser.Name = "TextBoxRstVoipUser"
        Me.TextBoxRstVoipUser.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstVoipUser.TabIndex = 3
        '
        'TextBoxRstTelefone
        '
        Me.TextBoxRstTelefone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstTelefone.Location = New System.Drawing.Point(105, 92)
        Me.TextBoxRstTelefone.Name = "TextBoxRstTelefone"
        Me.TextBoxRstTelefone.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstTelefone.TabIndex = 2
        '
        'TextBoxRstTelemovel
        '
        Me.TextBoxRstTelemovel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstTelemovel.Location = New System.Drawing.Point(105, 61)
        Me.TextBoxRstTelemovel.Name = "TextBoxRstTelemovel"
        Me.TextBoxRstTelemovel.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstTelemovel.TabIndex = 1
        '
        'TextBoxRstEmail
        '
        Me.TextBoxRstEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstEmail.Location = New System.Drawing.Point(105, 30)
        Me.TextBoxRstEmail.Name = "TextBoxRstEmail"
        Me.TextBoxRstEmail.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstEmail.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.CheckBoxBln1001SuperUtilizador)
        Me.GroupBox2.Controls.Add(Me.ComboBoxRstIDPerfil)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBoxRstIDEticadata)
        Me.GroupBox2.Controls.Add(Me.TextBoxPasswordcheck)
        Me.GroupBox2.Controls.Add(Me.TextBoxRstPassword)
        Me.GroupBox2.Controls.Add(Me.TextBoxRstLogin)
        Me.GroupBox2.Controls.Add(Me.TextBoxRstNomeUtilizador)
        Me.GroupBox2.Controls.Add(Me.TextBoxRstIDUtilizador)
        Me.GroupBox2.Location = New System.Drawing.Point(378, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(269, 238)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Identificação"
        '
        'ComboBoxRstIDPerfil
        '
        Me.ComboBoxRstIDPerfil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxRstIDPerfil.FormattingEnabled = True
        Me.ComboBoxRstIDPerfil.Location = New System.Drawing.Point(105, 150)
        Me.ComboBoxRstIDPerfil.Name = "ComboBoxRstIDPerfil"
        Me.ComboBoxRstIDPerfil.Size = New System.Drawing.Size(147, 21)
        Me.ComboBoxRstIDPerfil.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "ID Eticadata:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Perfil"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Password:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Login:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Nome:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ID:"
        '
        'TextBoxRstIDEticadata
        '
        Me.TextBoxRstIDEticadata.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstIDEticadata.Location = New System.Drawing.Point(105, 181)
        Me.TextBoxRstIDEticadata.Name = "TextBoxRstIDEticadata"
        Me.TextBoxRstIDEticadata.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstIDEticadata.TabIndex = 5
        '
        'TextBoxPasswordcheck
        '
        Me.TextBoxPasswordcheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPasswordcheck.Location = New System.Drawing.Point(183, 120)
        Me.TextBoxPasswordcheck.Name = "TextBoxPasswordcheck"
        Me.TextBoxPasswordcheck.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPasswordcheck.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxPasswordcheck.TabIndex = 3
        Me.TextBoxPasswordcheck.UseSystemPasswordChar = True
        '
        'TextBoxRstPassword
        '
        Me.TextBoxRstPassword.Location = New System.Drawing.Point(105, 120)
        Me.TextBoxRstPassword.Name = "TextBoxRstPassword"
        Me.TextBoxRstPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxRstPassword.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxRstPassword.TabIndex = 3
        Me.TextBoxRstPassword.UseSystemPasswordChar = True
        '
        'TextBoxRstLogin
        '
        Me.TextBoxRstLogin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstLogin.Location = New System.Drawing.Point(105, 90)
        Me.TextBoxRstLogin.Name = "TextBoxRstLogin"
        Me.TextBoxRstLogin.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstLogin.TabIndex = 2
        '
        'TextBoxRstNomeUtilizador
        '
        Me.TextBoxRstNomeUtilizador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstNomeUtilizador.Location = New System.Drawing.Point(105, 60)
        Me.TextBoxRstNomeUtilizador.Name = "TextBoxRstNomeUtilizador"
        Me.TextBoxRstNomeUtilizador.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstNomeUtilizador.TabIndex = 1
        '
        'TextBoxRstIDUtilizador
        '
        Me.TextBoxRstIDUtilizador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRstIDUtilizador.Enabled = False
        Me.TextBoxRstIDUtilizador.Location = New System.Drawing.Point(105, 30)
        Me.TextBoxRstIDUtilizador.Name = "TextBoxRstIDUtilizador"
        Me.TextBoxRstIDUtilizador.Size = New System.Drawing.Size(147, 20)
        Me.TextBoxRstIDUtilizador.TabIndex = 0
        '
        'DataGridViewRstUtilizadores
        '
        Me.DataGridViewRstUtilizadores.AllowUserToAddRows = False
        Me.DataGridViewRstUtilizadores.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewRstUtilizadores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewRstUtilizadores.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewRstUtilizadores.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewRstUtilizadores.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.DataGridViewRstUtilizadores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRstUtilizadores.EnableHeadersVisualStyles = False
        Me.DataGridViewRstUtilizadores.Location = New System.Drawing.Point(21, 20)
        Me.DataGridViewRstUtilizadores.MultiSelect = False
        Me.DataGridViewRstUtilizadores.Name = "DataGridViewRstUtilizadores"
        Me.DataGridViewRstUtilizadores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewRstUtilizadores.Size = New System.Drawing.Size(336, 256)
        Me.DataGridViewRstUtilizadores.TabIndex = 3
        '
        'TabPage2RstUtilizadores
        '
        Me.TabPage2RstUtilizadores.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2RstUtilizadores.Controls.Add(Me.ButtonRstListaTodosMenus)
        Me.TabPage2RstUtilizadores.Controls.Add(Me.ButtonRstUncheckAll)
        Me.TabPage2RstUtilizadores.Controls.Add(Me.ButtonRstCheckAll)
        Me.TabPage2RstUtilizadores.Controls.Add(Me.DataGridViewRstMenus)
        Me.TabPage2RstUtilizadores.Controls.Add(Me.DataGridViewRstPerfis)
        Me.TabPage2RstUtilizadores.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2RstUtilizadores.Name = "TabPage2RstUtilizadores"
        Me.TabPage2RstUtilizadores.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2RstUtilizadores.Size = New System.Drawing.Size(682, 447)
        Me.TabPage2RstUtilizadores.TabIndex = 1
        Me.TabPage2RstUtilizadores.Text = "Perfis/Grupos"
        '
        'ButtonRstListaTodosMenus
        '
        Me.ButtonRstListaTodosMenus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRstListaTodosMenus.ForeColor = System.Drawing.Color.Red
        Me.ButtonRstListaTodosMenus.Location = New System.Drawing.Point(624, 17)
        Me.ButtonRstListaTodosMenus.Name = "ButtonRstListaTodosMenus"
        Me.ButtonRstListaTodosMenus.Size = New System.Drawing.Size(31, 28)
        Me.ButtonRstListaTodosMenus.TabIndex = 14
        Me.ButtonRstListaTodosMenus.Text = "!"
        Me.ToolTipRstResetmenu.SetToolTip(Me.ButtonRstListaTodosMenus, "Re-Inicializa os menus associados a este perfil")
        Me.ButtonRstListaTodosMenus.UseVisualStyleBackColor = True
        '
        'ButtonRstUncheckAll
        '
        Me.ButtonRstUncheckAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRstUncheckAll.ForeColor = System.Drawing.Color.Green
        Me.ButtonRstUncheckAll.Location = New System.Drawing.Point(587, 17)
        Me.ButtonRstUncheckAll.Name = "ButtonRstUncheckAll"
        Me.ButtonRstUncheckAll.Size = New System.Drawing.Size(31, 28)
        Me.ButtonRstUncheckAll.TabIndex = 13
        Me.ButtonRstUncheckAll.Text = "-"
        Me.ButtonRstUncheckAll.UseVisualStyleBackColor = True
        '
        'ButtonRstCheckAll
        '
        Me.ButtonRstCheckAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRstCheckAll.ForeColor = System.Drawing.Color.Green
        Me.ButtonRstCheckAll.Location = New System.Drawing.Point(550, 17)
        Me.ButtonRstCheckAll.Name = "ButtonRstCheckAll"
        Me.ButtonRstCheckAll.Size = New System.Drawing.Size(31, 28)
        Me.ButtonRstCheckAll.TabIndex = 12
        Me.ButtonRstCheckAll.Text = "x"
        Me.ButtonRstCheckAll.UseVisualStyleBackColor = True
        '
        'DataGridViewRstMenus
        '
        Me.DataGridViewRstMenus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewRstMenus.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewRstMenus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRstMenus.Location = New System.Drawing.Point(356, 51)
        Me.DataGridViewRstMenus.Name = "DataGridViewRstMenus"
        Me.DataGridViewRstMenus.Size = New System.Drawing.Size(296, 370)
        Me.DataGridViewRstMenus.TabIndex = 11
        '
        'DataGridViewRstPerfis
        '
        Me.DataGridViewRstPerfis.AllowUserToAddRows = False
        Me.DataGridViewRstPerfis.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewRstPerfis.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewRstPerfis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewRstPerfis.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewRstPerfis.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.DataGridViewRstPerfis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRstPerfis.EnableHeadersVisualStyles = False
        Me.DataGridViewRstPerfis.Location = New System.Drawing.Point(21, 51)
        Me.DataGridViewRstPerfis.MultiSelect = False
        Me.DataGridViewRstPerfis.Name = "DataGridViewRstPerfis"
        Me.DataGridViewRstPerfis.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewRstPerfis.Size = New System.Drawing.Size(311, 370)
        Me.DataGridViewRstPerfis.TabIndex = 4
        '
        'TabPage3RstLogs
        '
        Me.TabPage3RstLogs.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3RstLogs.Controls.Add(Me.ButtonRstVerLogs)
        Me.TabPage3RstLogs.Controls.Add(Me.DataGridViewRstLogs)
        Me.TabPage3RstLogs.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3RstLogs.Name = "TabPage3RstLogs"
        Me.TabPage3RstLogs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3RstLogs.Size = New System.Drawing.Size(682, 447)
        Me.TabPage3RstLogs.TabIndex = 2
        Me.TabPage3RstLogs.Text = "Logs"
        '
        'ButtonRstVerLogs
        '
        Me.ButtonRstVerLogs.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRstVerLogs.Location = New System.Drawing.Point(225, 10)
        Me.ButtonRstVerLogs.Name = "ButtonRstVerLogs"
        Me.ButtonRstVerLogs.Size = New System.Drawing.Size(148, 24)
        Me.ButtonRstVerLogs.TabIndex = 1
        Me.ButtonRstVerLogs.Text = "Carregar Log File"
        Me.ButtonRstVerLogs.UseVisualStyleBackColor = False
        '
        'DataGridViewRstLogs
        '
        Me.DataGridViewRstLogs.AllowUserToAddRows = False
        Me.DataGridViewRstLogs.AllowUserToDeleteRows = False
        Me.DataGridViewRstLogs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewRstLogs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRstLogs.Location = New System.Drawing.Point(25, 50)
        Me.DataGridViewRstLogs.Name = "DataGridViewRstLogs"
        Me.DataGridViewRstLogs.Size = New System.Drawing.Size(641, 380)
        Me.DataGridViewRstLogs.TabIndex = 0
        '
        'ToolTipRstResetmenu
        '
        Me.ToolTipRstResetmenu.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.ToolTipRstResetmenu.ToolTipTitle = "Reset Menus"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControlRstUtilizadores)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(785, 473)
        Me.SplitContainer1.SplitterDistance = 690
        Me.SplitContainer1.TabIndex = 13
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstAlterar, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstNovo, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstRemover, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(ButtonRstEditar, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonRstFechar, 0, 9)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(91, 473)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ButtonRstAlterar
        '
        Me.ButtonRstAlterar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstAlterar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstAlterar.Image = My.Resources.Resources.Save
        Me.ButtonRstAlterar.Location = New System.Drawing.Point(3, 3)
        Me.ButtonRstAlterar.Name = "ButtonRstAlterar"
        Me.ButtonRstAlterar.Size = New System.Drawing.Size(85, 41)
        Me.ButtonRstAlterar.TabIndex = 12
        Me.ButtonRstAlterar.Text = "Gravar"
        Me.ButtonRstAlterar.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonRstAlterar.UseVisualStyleBackColor = True
        '
        'ButtonRstNovo
        '
        Me.ButtonRstNovo.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstNovo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstNovo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstNovo.Image = My.Resources.Resources.Add_Card
        Me.ButtonRstNovo.Location = New System.Drawing.Point(3, 50)
        Me.ButtonRstNovo.Name = "ButtonRstNovo"
        Me.ButtonRstNovo.Size = New System.Drawing.Size(85, 41)
        Me.ButtonRstNovo.TabIndex = 8
        Me.ButtonRstNovo.Text = "Novo"
        Me.ButtonRstNovo.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonRstNovo.UseVisualStyleBackColor = False
        '
        'ButtonRstRemover
        '
        Me.ButtonRstRemover.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstRemover.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstRemover.Image = My.Resources.Resources.Delete
        Me.ButtonRstRemover.Location = New System.Drawing.Point(3, 144)
        Me.ButtonRstRemover.Name = "ButtonRstRemover"
        Me.ButtonRstRemover.Size = New System.Drawing.Size(85, 41)
        Me.ButtonRstRemover.TabIndex = 10
        Me.ButtonRstRemover.Text = "Apagar"
        Me.ButtonRstRemover.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonRstRemover.UseVisualStyleBackColor = True
        '
        'ButtonRstFechar
        '
        Me.ButtonRstFechar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonRstFechar.BackgroundImage = My.Resources.Resources._exit
        Me.ButtonRstFechar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRstFechar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRstFechar.Location = New System.Drawing.Point(3, 426)
        Me.ButtonRstFechar.Name = "ButtonRstFechar"
        Me.ButtonRstFechar.Size = New System.Drawing.Size(85, 44)
        Me.ButtonRstFechar.TabIndex = 11
        Me.ButtonRstFechar.UseVisualStyleBackColor = False
        '
        'CheckBoxBln1001SuperUtilizador
        '
        Me.CheckBoxBln1001SuperUtilizador.AutoSize = True
        Me.CheckBoxBln1001SuperUtilizador.Location = New System.Drawing.Point(24, 214)
        Me.CheckBoxBln1001SuperUtilizador.Name = "CheckBoxBln1001SuperUtilizador"
        Me.CheckBoxBln1001SuperUtilizador.Size = New System.Drawing.Size(173, 17)
        Me.CheckBoxBln1001SuperUtilizador.TabIndex = 12
        Me.CheckBoxBln1001SuperUtilizador.Text = "Super Utilizador (Pode Eliminar)"
        Me.CheckBoxBln1001SuperUtilizador.UseVisualStyleBackColor = True
        '
        'FormRst1Utilizadores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(785, 473)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRst1Utilizadores"
        Me.Text = "Gestão de Utilizadores e Perfis"
        Me.TabControlRstUtilizadores.ResumeLayout(False)
        Me.TabPage1RstUtilizadores.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridViewRstUtilizadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2RstUtilizadores.ResumeLayout(False)
        CType(Me.DataGridViewRstMenus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRstPerfis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3RstLogs.ResumeLayout(False)
        CType(Me.DataGridViewRstLogs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlRstUtilizadores As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1RstUtilizadores As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewRstUtilizadores As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2RstUtilizadores As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewRstPerfis As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonRstFechar As System.Windows.Forms.Button
    Friend WithEvents ButtonRstRemover As System.Windows.Forms.Button
    Friend WithEvents ButtonRstNovo As System.Windows.Forms.Button
    Friend WithEvents DataGridViewRstMenus As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonRstAlterar As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxRstIDPerfil As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstIDEticadata As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstPassword As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstLogin As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstNomeUtilizador As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstIDUtilizador As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstVoipPassword As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstVoipUser As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstTelefone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstTelemovel As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstEmail As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstLingua As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstForm As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRstSector As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3RstLogs As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewRstLogs As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonRstVerLogs As System.Windows.Forms.Button
    Friend WithEvents ButtonRstCheckAll As System.Windows.Forms.Button
    Friend WithEvents ButtonRstUncheckAll As System.Windows.Forms.Button
    Friend WithEvents ButtonRstListaTodosMenus As System.Windows.Forms.Button
    Friend WithEvents ToolTipRstResetmenu As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBoxPasswordcheck As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxBln1001SuperUtilizador As System.Windows.Forms.CheckBox
End Class

Imports System.Environment
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Deployment.Application

Public Class FormRst0Login

    ''' <summary>
    ''' Checks the typed credentials against the users table. On a match it saves the setup panel
    ''' through Obj_RstRegistry, copies the user's login, IDs, profile, name and super-user flag
    ''' into shared values, shows the deployed version, writes a LOGIN log entry and returns True.
    ''' It returns False when no row matches, and also after any caught exception, because the Catch
    ''' path never assigns the result. OK_Click and the Enter key in the password box both call it.
    ''' </summary>
    Public Function ValidaLogin() As Boolean

        ' Declaração de variaveis
        Dim login As String
        Dim senha As String
        ' TipoSQL is taken from the combo box before actualizaConecao runs, so that call sees the
        ' current selection; conecçaolog is only read later, when the connection string is set.
        TipoSQL = ComboBoxTipoSQL.Text
        actualizaConecao()

        ' Inicializa as variaveis com os valores dos textBoxs do form
        login = UsernameTextBox.Text
        senha = PasswordTextBox.Text
        ' BDados and Server are assigned after actualizaConecao has already run in this method, so
        ' the values it saw are the ones set before this login attempt.
        BDados = ComboBoxRstBd.Text
        Server = ComboBoxRstServidor.Text
        ' GlobalUtilizador keeps the typed login even if the check fails; on success it is
        ' overwritten with the login stored in the matching row.
        GlobalUtilizador = login

        ' Conecção com a base de dados
        Dim con1 As SqlConnection = New SqlConnection
        Try

            con1.ConnectionString = conecçaolog
            con1.Open()
            ' Criaçao do comando de execuçao. Trata-se de uma instruçao SELECT
            Dim cmd As New SqlCommand
            cmd.Connection = con1
            ' Login and password go in as parameters, so the typed text is compared as values and
            ' never becomes part of the SQL text; only whether a row comes back matters, and only
            ' the first row is read.
            cmd.CommandText = "select * from USR_GALRANEX_T1001Utilizadores where StrT1001Login=@login and StrT1001password=@senha"
            cmd.Parameters.AddWithValue("@login", login)
            cmd.Parameters.AddWithValue("@senha", senha)

            'Verifica registry e actualiza base de dados
            Dim ClassregistryDbDados As Obj_RstRegistry
            Dim rstreadetic As SqlDataReader = cmd.ExecuteReader
            ' No row means the pair matched nothing: the connection is closed, the user is warned
            ' and the function returns False without touching the stored settings.
            If rstreadetic.HasRows = False Then
                con1.Close()
                MsgBox("Utilizador ou password erradas", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Falha na autenticação")
                ValidaLogin = False

                Exit Function
            Else

                ' Settings are saved only after a successful match, so a wrong password leaves the
                ' stored server, database and other setup values as they were. The thirteen
                ' arguments follow the same order used by Label8_Click.
                ClassregistryDbDados = New Obj_RstRegistry

                ClassregistryDbDados.ActualizaBase(ComboBoxRstServidor.Text, ComboBoxRstBd.Text, ComboBoxRstExercício.Text, ComboBoxRstSessao.Text, ComboBoxRstSistema.Text, ComboBoxRstSqlUser.Text, TextBoxRstSqlPass.Text, TextBoxRstRegCodipor.Text, TextBoxRstPaisEan.Text, "FabrikamSistema", ComboBoxRstEtiUser.Text, TextBoxRstEtiPass.Text, TextBoxPrint.Text)


                ' Read moves to the first matching row. A missing column or a value that cannot be
                ' converted to its target raises an exception. The outer Catch reports it and the
                ' function returns False, although the settings above have already been saved by
                ' then.
                rstreadetic.Read()
                GlobalUtilizador = rstreadetic("StrT1001Login")
                GlobalIDUtilizador = rstreadetic("IntT1001IDUtilizador")
                GlobalIdPerfil = rstreadetic("IntT1001IDPerfil")
                ' The user's display name goes straight onto the main form's default instance
                ' before that form is shown.
                FormRst0Principal.LabelRstUtilizador.Text = rstreadetic("StrT1001Utilizador")

                GlobalSuperUtilizador = rstreadetic("Bln1001SuperUtilizador")
                con1.Close()

                'Verificaçao Versao do A2k executavel
                Try

                    FormRst0Principal.LabelRstNomeApp.Text = "Versão " & ApplicationDeployment.CurrentDeployment.CurrentVersion.Major & "." & ApplicationDeployment.CurrentDeployment.CurrentVersion.Minor & "." & ApplicationDeployment.CurrentDeployment.CurrentVersion.Build & "." & ApplicationDeployment.CurrentDeployment.CurrentVersion.MinorRevision

                Catch ex As Exception

                End Try

                ' The log entry is written only after a successful match, once the lookup
                ' connection has been closed.
                Call InsereNoLog(True, "LOGIN", False)


                ValidaLogin = True

                Exit Function

            End If




        ' PROTECÇAO DE ERROS
        Catch ex2 As Exception

            ' Message, source and stack trace are joined with line feeds into one box. Close is
            ' still called when Open itself failed; on a connection that never opened it does
            ' nothing.
            MsgBox("Erro: " + ex2.Message + Chr(10) + "Fonte:" + ex2.Source + Chr(10) + "Detalhe:" + ex2.StackTrace)
            con1.Close()

        End Try
        ' Reached only from the Catch, because both branches of the lookup leave through Exit
        ' Function; the result then stays at its default False.
        actualizaConecao()

    End Function

    ' BOTOES

    ' Botao para login - Valida se foi posivel efectuar o login
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        'Declaracao de variaveis
        Dim staute As Boolean

        ' Validaçao atraves de tabela de utilizadores da SQL
        staute = ValidaLogin()
        ' The default printer is set from Impressora, and the main form is shown, only when
        ' validation returns True; the login form stays open behind it.
        If staute = True Then
            Call SetDefaultPrinter(Impressora)
            FormRst0Principal.Show()

        End If


    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        Me.Close()

    End Sub

    Private Sub FormRst0Login_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Teclado starts True each time the form is shown, so clicking a field opens the on-screen
        ' keyboard until the TecladoToutch button turns it off.
        Teclado = True
        Dim nomePC As String
        Dim nomeUtilizador As String
        nomePC = Environment.MachineName
        nomeUtilizador = Environment.UserName
        TextBoxRstPC.Text = nomePC
        'Executa preencher combobox somente se existir key registry
        Dim ExisteRstRegistry As Boolean
        Dim classregistry As New Obj_RstRegistry
        ' The labels are refreshed from BDados and Server only when the registry check reports an
        ' existing entry.
        classregistry.Verifica(ExisteRstRegistry)
        If ExisteRstRegistry = True Then

            LabelRstBD.Text = BDados
            LabelRstServer.Text = Server
        End If


    End Sub

    ''' <summary>
    ''' Supplies the current Server as a combo item; every call adds another entry, so repeated
    ''' calls can list the same server more than once.
    ''' </summary>
    Sub PreencheComboboxServidores()
        actualizaConecao()
        ComboBoxRstServidor.Items.Add(Server)

        LabelRstBD.Text = BDados
        LabelRstServer.Text = Server
        Teclado = True
    End Sub

    ''' <summary>
    ''' Replaces the database list with the distinct names found in the log table, upper-cased for
    ''' display. BDados ends as the last name read, in its original case. For rows "alpha" and
    ''' "beta" the list shows ALPHA and BETA, and BDados becomes "beta". With no rows, BDados keeps
    ''' its previous value.
    ''' </summary>
    Sub preenchecomboboxbd()

        actualizaConecao()
        Dim con1 As New SqlConnection

        Try
            con1.ConnectionString = conecçaolog
            con1.Open()

            Dim cmd1 As New SqlCommand
            cmd1.Connection = con1
            cmd1.CommandText = "SELECT distinct StrT1000bd FROM USR_GALRANEX_T000_Logs ORDER BY StrT1000bd"

            Dim rstread As SqlDataReader = cmd1.ExecuteReader
            ' Items are cleared before reading, so an empty result or a failed query after this
            ' point leaves the list empty.
            ComboBoxRstBd.Items.Clear()

            If rstread.HasRows = False Then

                MsgBox("Nenhuma entrada nos logs...", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Impossível propor servidores...")

            Else

                While rstread.Read
                    BDados = rstread("Strt1000bd")
                    ComboBoxRstBd.Items.Add(UCase(BDados))
                End While
            End If

            rstread.Close()
            con1.Close()

        Catch ex As Exception

            MsgBox("Erro: " + ex.Message + Chr(10) + "Fonte:" + ex.Source + Chr(10) + "Detalhe:" + ex.StackTrace)
            con1.Close()

        End Try

        ' After the loop the label shows the last database read, or the earlier BDados if none
        ' were read.
        LabelRstBD.Text = BDados
        LabelRstServer.Text = Server


    End Sub

    ''' <summary>
    ''' Copies the shared settings into the setup fields. The labels are then read back from the
    ''' combo boxes, so they show exactly what the combos hold.
    ''' </summary>
    Private Sub atualizaCombobox()

        TextBoxRstPaisEan.Text = CodPaisEAN
        TextBoxRstRegCodipor.Text = CodRegCodipor
        TextBoxRstSqlPass.Text = Pass
        ComboBoxRstSqlUser.Text = usersql
        ComboBoxRstSistema.Text = Sistema
        ComboBoxRstSessao.Text = secçao
        ComboBoxRstServidor.Text = Server
        ComboBoxRstExercício.Text = BdRst
        ComboBoxRstBd.Text = BDados
        ComboBoxRstEtiUser.Text = GlobalUtilizadoreticadata
        TextBoxRstEtiPass.Text = GlobalPassEticadata
        LabelRstBD.Text = ComboBoxRstBd.Text
        LabelRstExercicio.Text = ComboBoxRstExercício.Text
        LabelRstServer.Text = ComboBoxRstServidor.Text
        LabelRstSessao.Text = ComboBoxRstSessao.Text
        TextBoxPrint.Text = Impressora

    End Sub

    ''' <summary>
    ''' Without a stored entry, the form shows a demonstration licence name and a warning, and the
    ''' setup fields stay empty. With one, the steps run in order: settings are read, the licence is
    ''' read, the fields are filled from the shared values, and the server is added to its list.
    ''' atualizaCombobox only copies shared values, so it depends on the steps before it having set
    ''' them.
    ''' </summary>
    Private Sub FormRst0Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Verifica se tem GALRANEX registrado se nao ficam todos pordefeiito em LORRAVIA
        Dim classregistry As New Obj_RstRegistry
        Dim ExisteRstRegistry As Boolean = False
        classregistry.Verifica(ExisteRstRegistry)

        If ExisteRstRegistry = False Then
            LabelRstLicençaNome.Text = "Demonstrativo"
            MsgBox("  ......  Necessita Preencher os Dados do Servidor ......   " + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "     ...»»» Chame o Administrador de Sistema! «««... ", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Impossivel Propor Servidores...")
        Else
            Call LerRegistry()
            Call lerLicença()
            Call atualizaCombobox()
            Call PreencheComboboxServidores()

            LabelRstBD.Text = BDados
            LabelRstServer.Text = Server

        End If

        actualizaConecao()

    End Sub

    ''' <summary>
    ''' Reads the "Empresa" entry into licenca, which starts empty, then keeps it in NomeEmpresa and
    ''' shows it on the licence label.
    ''' </summary>
    Private Sub lerLicença()
        Dim licenca As String
        Dim classregistry As New Obj_RstRegistry
        licenca = String.Empty

        classregistry.Consulta("Empresa", licenca)

        NomeEmpresa = licenca

        LabelRstLicençaNome.Text = licenca

    End Sub

    'Clicar no Textbox dos utilizadores 
    'Logica para pedir as passwords usando entrada manual do teclado

    Private Sub UsernameTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UsernameTextBox.MouseClick
        ' In keyboard mode, the dialog edits a copy passed through keybString, and the result is
        ' written back to the field when ShowDialog returns; every field handler below follows
        ' this pattern.
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = UsernameTextBox.Text
            frm2.ShowDialog()
            UsernameTextBox.Text = frm2.keybString

        End If

    End Sub

    Private Sub PasswordTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PasswordTextBox.KeyDown

        Dim Estado As Boolean

        ' Enter runs the same validation, printer and main-form steps as the OK button.
        If e.KeyCode = Keys.Enter Then

            Estado = ValidaLogin()

            If Estado = True Then
                Call SetDefaultPrinter(Impressora)
                FormRst0Principal.Show()

            End If


        End If

    End Sub

    Private Sub PasswordTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PasswordTextBox.MouseClick

        ' The labels are refreshed from the shared values before the keyboard opens.
        LabelRstBD.Text = BDados
        LabelRstServer.Text = Server

        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = PasswordTextBox.Text
            frm2.ShowDialog()
            PasswordTextBox.Text = frm2.keybString

        End If

    End Sub

    'Entra em modo Teclado Toutch ou sai dele
    Private Sub TecladoToutch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TecladoToutch.Click
        ' Toggles keyboard mode; the button colour shows the state: Bisque when on, Transparent
        ' when off.
        If Teclado = False Then
            Teclado = True
            TecladoToutch.BackColor = Color.Bisque

        Else
            Teclado = False
            TecladoToutch.BackColor = Color.Transparent

        End If

    End Sub

    Private Sub Panel1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.DoubleClick
        ' Double-clicking hides Panel1; nothing in this form shows it again.
        Panel1.Visible = False

    End Sub

    Private Sub ComboBoxRstServidor_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstServidor.MouseClick

        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstServidor.Text
            frm2.ShowDialog()
            ComboBoxRstServidor.Text = frm2.keybString


        End If

    End Sub

    Private Sub ComboBoxRstServidor_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRstServidor.SelectedValueChanged
        ' Server takes the new selection before preenchecomboboxbd runs, which refreshes the
        ' connection and reloads the database list.
        Server = ComboBoxRstServidor.Text
        LabelRstBD.Text = BDados
        LabelRstServer.Text = Server

        preenchecomboboxbd()
        ' The database box is then set to BDados, which is now the last name loaded, or its
        ' previous value if none were loaded.
        ComboBoxRstBd.Text = BDados
        ComboBoxRstServidor.Text = Server
    End Sub

    Private Sub ComboBoxRstBd_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstBd.MouseClick

        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstBd.Text
            frm2.ShowDialog()
            ComboBoxRstBd.Text = frm2.keybString


        End If

    End Sub

    Private Sub ComboBoxRstBd_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRstBd.SelectedValueChanged

        ' BDados follows whatever database is selected, so the next login uses it.
        BDados = ComboBoxRstBd.Text
        LabelRstBD.Text = BDados
        LabelRstServer.Text = Server

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        'Valida se existe Galranex registry
        Dim sta As Boolean
        Dim classregistry As New Obj_RstRegistry
        ' Creates the stored settings with NovaBase when none exist, otherwise overwrites them
        ' with ActualizaBase, passing the same thirteen fields in the same order; then it hides
        ' the setup panel.
        classregistry.Verifica(sta)
        If sta = False Then

            'New Data
            classregistry.NovaBase(ComboBoxRstServidor.Text, ComboBoxRstBd.Text, ComboBoxRstExercício.Text, ComboBoxRstSessao.Text, ComboBoxRstSistema.Text, ComboBoxRstSqlUser.Text, TextBoxRstSqlPass.Text, TextBoxRstRegCodipor.Text, TextBoxRstPaisEan.Text, "FabrikamSistema", ComboBoxRstEtiUser.Text, TextBoxRstEtiPass.Text, TextBoxPrint.Text)

        Else
            classregistry.ActualizaBase(ComboBoxRstServidor.Text, ComboBoxRstBd.Text, ComboBoxRstExercício.Text, ComboBoxRstSessao.Text, ComboBoxRstSistema.Text, ComboBoxRstSqlUser.Text, TextBoxRstSqlPass.Text, TextBoxRstRegCodipor.Text, TextBoxRstPaisEan.Text, "FabrikamSistema", ComboBoxRstEtiUser.Text, TextBoxRstEtiPass.Text, TextBoxPrint.Text)

        End If
        Panel2.Visible = False

    End Sub

    Private Sub TextBoxRstEtiPass_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRstEtiPass.MouseClick

        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = TextBoxRstEtiPass.Text
            frm2.ShowDialog()
            TextBoxRstEtiPass.Text = frm2.keybString


        End If

    End Sub

  
    Private Sub TextBoxRstPaisEan_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRstPaisEan.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = TextBoxRstPaisEan.Text
            frm2.ShowDialog()
            TextBoxRstPaisEan.Text = frm2.keybString


        End If
    End Sub

    ''' <summary>
    ''' Shared by two text boxes: sender is an Object, so its Text is resolved at run time through
    ''' late binding, which requires Option Strict to be off.
    ''' </summary>
    Private Sub TextBoxRstRegCodipor_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRstRegCodipor.MouseClick, TextBoxPrint.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = sender.Text
            frm2.ShowDialog()
            sender.Text = frm2.keybString


        End If
    End Sub

    Private Sub TextBoxRstSqlPass_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRstSqlPass.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = TextBoxRstSqlPass.Text
            frm2.ShowDialog()
            TextBoxRstSqlPass.Text = frm2.keybString
        End If
    End Sub

    Private Sub ComboBoxRstEtiUser_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstEtiUser.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstEtiUser.Text
            frm2.ShowDialog()
            ComboBoxRstEtiUser.Text = frm2.keybString
        End If

    End Sub

    Private Sub ComboBoxRstExercício_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstExercício.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstExercício.Text
            frm2.ShowDialog()
            ComboBoxRstExercício.Text = frm2.keybString
        End If

    End Sub

    Private Sub ComboBoxRstSessao_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstSessao.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstSessao.Text
            frm2.ShowDialog()
            ComboBoxRstSessao.Text = frm2.keybString
        End If

    End Sub

    Private Sub ComboBoxRstSistema_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstSistema.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstSistema.Text
            frm2.ShowDialog()
            ComboBoxRstSistema.Text = frm2.keybString
        End If

    End Sub

    Private Sub ComboBoxRstSqlUser_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxRstSqlUser.MouseClick
        If Teclado = True Then

            Dim frm2 As New FormRst2Keyboard
            frm2.keybString = ComboBoxRstSqlUser.Text
            frm2.ShowDialog()
            ComboBoxRstSqlUser.Text = frm2.keybString
        End If
    End Sub

    Private Sub LabelRstLicençaNome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRstLicençaNome.Click
        ' Clicking the licence name reveals the setup panel, which Label8 hides again after
        ' saving.
        Panel2.Visible = True
    End Sub

End Class

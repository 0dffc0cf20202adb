' This is the application's MDI container: it opens child forms from its menus and toolbar,
' enables or disables menu items by the user's profile, and keeps its status labels and reminders
' button current. Load sets up the touch toggle, connects a SAPbobsCOM company object using
' module-level values such as Server and BDados, and checks for reminders. Shown then hides the
' login form and calls ActivaMenu, which passes each profile row to PercorreMenus.
' verificaQtdLembretes writes ExisteLembretes, and Load and the reminders timer read it to show or
' hide ToolStripButton9. Most click handlers attach a default form instance as an MDI child and
' bring it forward, while others log off, exit or set the default Windows printer through WMI.
Imports Eticadata.MasterData
Imports Eticadata.Hr
Imports Eticadata.Diversos
Imports System.Security
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Management

Public Class FormRst0Principal
    ''' <summary>
    ''' Holds the result of verificaQtdLembretes, which is the only method that writes it. Load and
    ''' TimerRstLembretes read it right after each call. It starts False.
    ''' </summary>
    Dim ExisteLembretes As Boolean

    ''' <summary>
    ''' Looks at the drop-down items of every menu at any depth, such as those under Qualidade &gt;
    ''' Tabelas. Nothing is assigned to the result, so callers always get False.
    ''' </summary>
    Public Function PercorreMenus(ByVal menuname As String, ByVal activo As Boolean) As Boolean
        Dim TagMenu As String
        Dim MNU As ToolStripMenuItem
        TagMenu = ""
        ' Any exception ends the walk without a message, and items not yet reached keep their
        ' previous state. ActivaMenu still goes on to its next row.
        Try
            ' The top-level menus, followed by the drop-down items of each menu in the list.
            Dim menus As New List(Of ToolStripItem)(MenuStrip1.Items.Cast(Of ToolStripItem))
            ' The While test reads menus.Count again on each pass, so drop-down items appended
            ' inside the loop are expanded too. This gives a breadth-first list of menu items at
            ' every depth. For example, top menu A with children B and C, where B has children D,
            ' E and F, gives the list A, B, C, D, E, F with 6 entries.
            Dim k As Integer = 0
            Do While k < menus.Count
                ' Separators and other items that are not ToolStripMenuItem stay in the list but
                ' are never expanded.
                If TypeOf menus(k) Is ToolStripMenuItem Then menus.AddRange(CType(menus(k), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem))
                k += 1
            Loop
            'Efectua a pesquisa do menu, pois os menus estão dependuradso uns dos outros
            For i As Integer = 0 To menus.Count - 1
                MNU = TryCast(menus(i), ToolStripMenuItem)
                If MNU IsNot Nothing Then
                    For j As Integer = 0 To MNU.DropDownItems.Count - 1
                        ' Together the two branches set a matching item's Enabled to activo. The
                        ' loops never stop on a match, so every item with that Name is updated.
                        If MNU.DropDownItems(j).Name = menuname And activo = True Then
                            MNU.DropDownItems(j).Enabled = True
                            TagMenu = MNU.DropDownItems(j).Tag
                            ' A toolbar button whose Name equals the menu item's Tag gets the same
                            ' Enabled state, so a toolbar shortcut follows its menu item.
                            If Me.ToolStrip1.Items.ContainsKey(TagMenu) Then
                                Me.ToolStrip1.Items(TagMenu).Enabled = True
                            End If
                        ElseIf MNU.DropDownItems(j).Name = menuname And activo = False Then
                            MNU.DropDownItems(j).Enabled = False
                            TagMenu = MNU.DropDownItems(j).Tag
                            If Me.ToolStrip1.Items.ContainsKey(TagMenu) Then
                                Me.ToolStrip1.Items(TagMenu).Enabled = False
                            End If
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' Applies the profile's rows from USR_GALRANEX_T1002AcessosMenus. Each row names one menu item and
    ''' whether it is active. Items with no row keep their designer state.
    ''' </summary>
    Public Sub ActivaMenu(ByVal IdUtilizador, ByVal IdPerfil)
        Dim conexao As New SqlClient.SqlConnection
        Try
            ' conecçaolog is a module-level connection string, separate from the conecçao that
            ' verificaQtdLembretes uses.
            conexao.ConnectionString = conecçaolog
            conexao.Open()
            Dim comando As New SqlClient.SqlCommand
            comando.Connection = conexao
            ' Rows are filtered only by profile, so users who share a profile get the same menu
            ' states.
            comando.CommandText = "select * from USR_GALRANEX_T1002AcessosMenus where IntT1002IdPerfil=@IdPerfil"
            comando.Parameters.AddWithValue("@IdPerfil", IdPerfil)
            Dim leitor As SqlClient.SqlDataReader = comando.ExecuteReader
            Dim menu As String
            Dim activo As Boolean

            ' Rows are applied in the order the reader returns them. If two rows name the same
            ' item, the last one read wins.
            Do While leitor.Read()
                ' These implicit conversions throw on a NULL column. That jumps to the Catch, and
                ' the remaining rows are not applied.
                activo = leitor.Item("BitT1002activo")
                menu = leitor.Item("Strt1002NomeMenu")
                'Efectua percorrencia do menu pelos items
                PercorreMenus(menu, activo)
            Loop
            leitor.Close()
            conexao.Close()
        Catch excepcao As Exception
            ' The message includes the source and stack trace. The method then returns normally,
            ' so Shown still sets the clock label.
            MsgBox("Erro: " & excepcao.Message & vbLf & "Fonte:" & excepcao.Source & vbLf & "Detalhe:" & excepcao.StackTrace)
            conexao.Close()
        End Try
    End Sub

    Private Sub FormRst0Principal_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' This runs on every repaint, so these labels show the current module-level values. It
        ' also replaces the combined user, server and database text that Load writes into
        ' LabelRstUtilizador with the user name alone.
        Me.LabelRstUtilizador.Text = GlobalUtilizador
        Me.LabelRstPrincipalbd.Text = BDados
        Me.LabelRstPrincipalEmpresa.Text = Empresa
        Me.LabelRstPrincipalServer.Text = Server
    End Sub

    Private Sub FrmPrincipal_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires after Load, so the login form stays visible during Load's company connection
        ' and reminder check. Menu states are applied only after this window is on screen.
        FormRst0Login.Hide()

        'Redundante mas para reagir no geral das aplicacoes
        ActivaMenu(GlobalIDUtilizador, GlobalIdPerfil)

        ' Fills the clock label at once; TimerRstDataHora refreshes it on each tick after that.
        Me.LabelRstData.Text = Now()
    End Sub

    Private Sub TimerRstDataHora_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRstDataHora.Tick
        Me.LabelRstData.Text = Now()
    End Sub

    Private Sub UtilizadoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adm_Utilizadores.Click
        ' FormRst1Utilizadores is the form's default instance, so repeated clicks reuse one window
        ' instead of creating new ones.
        FormRst1Utilizadores.MdiParent = Me
        FormRst1Utilizadores.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adm_Exit.Click
        Dim resultado As Integer
        'Insere informação no Log
        resultado = InsereNoLog(False, "LOGIN", False)
        Application.Exit()
    End Sub

    Private Sub LogOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adm_LogOff.Click, ToolStripButton2.Click
        Dim resultado As Integer
        'Insere informação no Log
        resultado = InsereNoLog(False, "LOGIN", False)
        ' Clearing the password field means the next login must type it again. The login form is
        ' shown again before this window closes.
        FormRst0Login.PasswordTextBox.Text = ""
        FormRst0Login.Show()
        Me.Close()
    End Sub

    Private Sub PasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adm_AlterarPassword.Click
        FormRst1MudaPassword.MdiParent = Me
        FormRst1MudaPassword.Show()
    End Sub


    Private Sub Menu13ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NavegMenu As New Class_RstMenus
        NavegMenu.Navega2()
    End Sub

    ''' <summary>
    ''' The menu item and ToolStripEntradas share this handler. BringToFront raises the child when
    ''' it is already open behind others.
    ''' </summary>
    Private Sub EntradasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rec_Entradas.Click, ToolStripEntradas.Click
        FormRst1Entradas.MdiParent = Me
        FormRst1Entradas.Show()
        FormRst1Entradas.BringToFront()
    End Sub

    ''' <summary>
    ''' Sets ExisteLembretes to True only when the view returns a row for this user and today's
    ''' date. Any failure, including a connection error, leaves it False and the connection closed.
    ''' </summary>
    Private Sub verificaQtdLembretes()
        'Determina se existem ou não lembretes dos que estão agendados para hoje 
        Dim conn1 As New SqlConnection(conecçao)
        Try
            Dim cmd1 As New SqlCommand
            Dim reader1 As SqlDataReader
            Dim qtdLembretes As Integer

                ' The view is filtered by user and day, so at most the current user's reminders
                ' for today are considered.
                cmd1.CommandText = "select utilizador,DataDoLembrete,qtdLembretes " + _
                                   "from USR_Galranex_View_NumeroLembretesPendentes " + _
                                   "where utilizador = @utilizador and dataDoLembrete = @dataDoLembrete"
                ' The user id is passed as text and the date as a string in
                ' day-month-four-digit-year form, so the view's columns are compared against these
                ' string forms.
                cmd1.Parameters.AddWithValue("@utilizador", CStr(GlobalIDUtilizador))
                cmd1.Parameters.AddWithValue("@dataDoLembrete", Format(Now, "dd-MM-yyyy"))

                cmd1.Connection = conn1
                conn1.Open()
                reader1 = cmd1.ExecuteReader
                ' NextResult returns False for this single SELECT, so the body runs once. When
                ' Read finds no row, reading qtdLembretes throws and the inner Catch sets
                ' ExisteLembretes to False.
                Do
                    reader1.Read()
                    Try
                        qtdLembretes = reader1.Item("qtdLembretes")
                        ExisteLembretes = True
                    Catch ex As Exception
                        ExisteLembretes = False
                    End Try

                Loop While reader1.NextResult
                reader1.Close()
                conn1.Close()
        Catch excepcao As Exception
            ExisteLembretes = False
            conn1.Close()
        End Try
    End Sub

    Private Sub FormRst0Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ABRE CONECCAO AO SAP
        If Teclado = False Then
            Me.ToolStripToutch.Checked = False
        Else
            Me.ToolStripToutch.Checked = True
        End If
        actualizaConecao()

        '
        '                           |                         CONEXAO AO SAP                                |
        '---------------------------------------------------------------------------------------------------------------------------------------
        '-----------------------------------------------------------------------------------------------------------------
        oCompany = New SAPbobsCOM.CompanyClass

        With oCompany
            .Server = Server

            ' Only these two exact strings pick a server type. Anything else shows the message,
            ' closes the form and ends the load.
            If TipoSQL = "SQL 2005" Then
                .DbServerType = SAPbobsCOM.BoDataServerTypes.dst_MSSQL2005
            ElseIf TipoSQL = "SQL 2008" Then
                .DbServerType = SAPbobsCOM.BoDataServerTypes.dst_MSSQL2008
            Else
                MsgBox("Seleccione um tipo de SQL Correcto")
                Me.Close()
                Exit Sub
            End If

            ' Two credential pairs are set: the database login from usersql and Pass, and the
            ' application user from GlobalUtilizadoreticadata and GlobalPassEticadata.
            .DbUserName = usersql
            .DbPassword = Pass
            .UserName = GlobalUtilizadoreticadata
            .Password = GlobalPassEticadata
            .CompanyDB = BDados
            .language = SAPbobsCOM.BoSuppLangs.ln_Portuguese

            ' Connect returns 0 on success. Any other value is reported with the code and text
            ' from GetLastError, and loading continues with ToolStripButtonLigaGestao left in its
            ' designer state.
            If .Connect <> 0 Then
                Dim sErrDesc As String = String.Empty
                Dim lErrCode As Long
                .GetLastError(lErrCode, sErrDesc)
                MsgBox("Erro -" & CStr(lErrCode) & "- " & sErrDesc)
            Else
                'Se a conecçao foi bem sucedida
                ToolStripButtonLigaGestao.Visible = True
                ToolStripButtonLigaGestao.Enabled = True
                MsgBox(" Ligacao efectuada com exito ao SAP")
            End If

        End With
        '
        '                           |                        FIM DE CONEXAO AO SAP                          |
        '---------------------------------------------------------------------------------------------------------------------------------------
        '---------------------------------------------------------------------------------------------------------------

        verificaQtdLembretes()

        ' ExisteLembretes is read right after the check sets it, so the reminders button shows
        ' today's state when the window opens.
        If ExisteLembretes = True Then
            Me.ToolStripButton9.Visible = True
        Else
            Me.ToolStripButton9.Visible = False
        End If

        ' This block can only show the touch button. When Teclado is False, the button keeps its
        ' designer visibility.
        If Teclado = True Then
            Me.ToolStripToutch.Visible = True
        End If

        ' Only the MdiClient that hosts the child windows passes this cast. Every other control
        ' throws InvalidCastException, which is caught and ignored, so only the MDI area takes the
        ' form's colour and background image.
        For Each ctrl As Control In Me.Controls
            Try
                Dim mdi As MdiClient = CType(ctrl, MdiClient)
                mdi.BackColor = Me.BackColor
                mdi.BackgroundImage = Me.BackgroundImage
            Catch ex As System.InvalidCastException
            End Try
        Next
        LabelRstUtilizador.Text = GlobalUtilizador & " - " & Server & " - " & BDados

        ' ToolStripButton4 opens the same form as Prod_Paletizacao, so it is disabled when that
        ' menu item is disabled at load. Nothing here enables it again.
        If Prod_Paletizacao.Enabled <> True Then
            Me.ToolStripButton4.Enabled = False
        End If

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Unlike Adm_Exit, this button disconnects the company object before ending the
        ' application and writes no log entry.
        oCompany.Disconnect()
        Application.Exit()
    End Sub

    Private Sub EANUCC128ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestesDev_EANUCC128.Click
        ' A new instance is created on each click and shown as a separate top-level window, not an
        ' MDI child, so several can be open at once.
        Dim Form As New FormRstxTesteClasse
        Form.Show()
    End Sub

    Private Sub PaletizaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, Prod_Paletizacao.Click

        FormRst1Paletizacao.MdiParent = Me
        FormRst1Paletizacao.Show()
        FormRst1Paletizacao.BringToFront()
    End Sub

    Private Sub MensagensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Util_Mensagens.Click
        FormRst3CentralMensagens.MdiParent = Me
        FormRst3CentralMensagens.Show()
        FormRst3CentralMensagens.BringToFront()
    End Sub

    Private Sub TimerRstLembretes_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRstLembretes.Tick
        ' The progress bar is reset to 0 on each reminder check. The check then decides whether
        ' ToolStripButton9 is visible.
        Me.ToolStripProgressBar1.Value = 0
        verificaQtdLembretes()

        If ExisteLembretes = True Then
            Me.ToolStripButton9.Visible = True
        Else
            Me.ToolStripButton9.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Both Util_Lembretes and ToolStripButton9 open the same default message centre instance that
    ''' Util_Mensagens uses.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Util_Lembretes.Click, ToolStripButton9.Click
        FormRst3CentralMensagens.MdiParent = Me
        FormRst3CentralMensagens.Show()
        FormRst3CentralMensagens.BringToFront()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        FormRst2Utilitarios.MdiParent = Me
        FormRst2Utilitarios.Show()
        FormRst2Utilitarios.BringToFront()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Util_Calculadora.Click, ToolStripButton7.Click
        FormRstCalculadora.MdiParent = Me
        FormRstCalculadora.Show()
        FormRstCalculadora.BringToFront()
    End Sub

    Private Sub TreeViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestesDev_TreeView.Click
        Dim Form As New FormRstxTree
        Form.Show()
    End Sub


    Private Sub PreparaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRstArmExpedicao.Click, Exp_Expedicao.Click
        FormRst1ArmExpedicao.MdiParent = Me
        FormRst1ArmExpedicao.Show()
        FormRst1ArmExpedicao.BringToFront()
    End Sub

    Private Sub StocksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click, Arm_ConsultaStocks.Click
        FormRst1MovimentosArmazem.MdiParent = Me
        FormRst1MovimentosArmazem.Show()
        FormRst1MovimentosArmazem.BringToFront()
    End Sub

    Private Sub DataGridToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestesDev_DataGrid.Click

        FormTesteDataGrid.MdiParent = Me
        FormTesteDataGrid.Show()
        FormTesteDataGrid.BringToFront()

    End Sub

    Private Sub ExpedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plan_ProducaoExpedicao.Click, ToolStripButton10.Click
        FormRst1Planeamento.MdiParent = Me
        FormRst1Planeamento.Show()
        FormRst1Planeamento.BringToFront()
    End Sub

    Private Sub X64ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Util_X64.Click
        FormRst1X64Comunications.MdiParent = Me
        FormRst1X64Comunications.Show()
        FormRst1X64Comunications.BringToFront()
    End Sub

    Private Sub ProduçãoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prod_Producao.Click, ToolStripButton12.Click
        FormRst1Producao.MdiParent = Me
        FormRst1Producao.Show()
        FormRst1Producao.BringToFront()
    End Sub

    Private Sub TransferenciasArmazemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Arm_TransferenciasArmazem.Click, ToolStripButton11.Click
        FormRst2TranfArmazem.MdiParent = Me
        FormRst2TranfArmazem.Show()
        FormRst2TranfArmazem.BringToFront()
    End Sub


    Private Sub SelecionarImpressoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Util_SelectImpressora.Click

        ' The WMI class Win32_Printer returns one object per printer installed on this machine.
        Dim myScope As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_Printer")
        Dim myCollection As ManagementObjectCollection = myScope.Get

        ' The panel on FormRst2ArtigosEAN is cleared first, so buttons from an earlier listing do
        ' not pile up.
        FormRst2ArtigosEAN.FlowLayoutPanelRstArtigosEAN.Controls.Clear()

        For Each Impressora As ManagementObject In myCollection
            Dim Botao As New Button
            Botao.Text = Impressora.Item("name").ToString
            ' The printer name is kept in Tag, which respondebotoesImpressora compares against the
            ' WMI names.
            Botao.Tag = Impressora.Item("name").ToString
            Botao.Width = 180
            Botao.Height = 40
            Botao.FlatAppearance.BorderSize = 0
            Botao.FlatStyle = FlatStyle.Popup
            Botao.BackColor = Color.LightGray
            FormRst2ArtigosEAN.FlowLayoutPanelRstArtigosEAN.Controls.Add(Botao)

            ' Every button gets the same handler, and the sender tells which printer was chosen.
            AddHandler Botao.Click, AddressOf respondebotoesImpressora
        Next
        FormRst2ArtigosEAN.Text = "Lista de Impressoras"
        FormRst2ArtigosEAN.Label1.Text = "Escolha a impressora por Defeito"
        ' ShowDialog blocks until respondebotoesImpressora closes the dialog or the user closes
        ' it.
        FormRst2ArtigosEAN.ShowDialog()
    End Sub

    Private Sub respondebotoesImpressora(ByVal sender As Object, ByVal e As EventArgs)
        Dim btn As Button = DirectCast(sender, Button)

        Dim IMName As String = String.Empty

        Dim Registo As New Obj_RstRegistry
        Registo.Consulta("PrintDefault", IMName)
        If IMName = "" Then
            Registo.Actualiza("PrintDefault", btn.Tag)
        End If

        ' The printers are queried again. The first one whose name equals the button's Tag becomes
        ' the Windows default through the WMI method SetDefaultPrinter, and its name is saved
        ' under PrintDefault.
        Dim myScope As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_Printer")
        Dim myCollection As ManagementObjectCollection = myScope.Get

        For Each Impressora As ManagementObject In myCollection
            If Impressora.Item("name").ToString = btn.Tag Then
                Impressora.InvokeMethod("SetDefaultPrinter", Nothing)
                Registo.Actualiza("PrintDefault", btn.Tag)
                Exit For
            End If
        Next
        ' The dialog closes whether or not a printer matched.
        FormRst2ArtigosEAN.Close()
    End Sub

    Private Sub DevoluçoesAFornecedorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DevoluçoesAFornecedorToolStripMenuItem.Click
        ' This handler uses the same default-instance MDI pattern as the others: one window per
        ' form, raised when it is already open.
        FormRst1DevolucoesFornecedor.MdiParent = Me
        FormRst1DevolucoesFornecedor.Show()
        FormRst1DevolucoesFornecedor.BringToFront()
    End Sub


    Private Sub ListasDeMateriaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListasDeMateriaisToolStripMenuItem.Click

        FormListasMateriais.MdiParent = Me
        FormListasMateriais.Show()
        FormListasMateriais.BringToFront()

    End Sub



    ''' <summary>
    ''' VinagreiraToolStripMenuItem and ToolStripButton1 share this handler, so both open the same
    ''' instance of FormRst1Vinagreira.
    ''' </summary>
    Private Sub VinagreiraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VinagreiraToolStripMenuItem.Click, ToolStripButton1.Click
        FormRst1Vinagreira.MdiParent = Me
        FormRst1Vinagreira.Show()
        FormRst1Vinagreira.BringToFront()
    End Sub

    Private Sub ToolStripToutch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripToutch.Click
        ' Flips the check mark and the module-level Teclado together, so Load sees the same value
        ' the next time the form loads.
        If ToolStripToutch.Checked = True Then
            ToolStripToutch.Checked = False
            Teclado = False
        Else
            ToolStripToutch.Checked = True
            Teclado = True
        End If
    End Sub

    Private Sub AnalisesFQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalisesFQToolStripMenuItem.Click
        FormRst2QualidadeBA.MdiParent = Me
        FormRst2QualidadeBA.Show()
        FormRst2QualidadeBA.BringToFront()
    End Sub

    ''' <summary>
    ''' Each table form below is one default instance, attached as an MDI child and brought forward
    ''' on every click.
    ''' </summary>
    Private Sub GruposDeArtigosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GruposDeArtigosToolStripMenuItem.Click
        FormRstTabGrupoArtigos.MdiParent = Me
        FormRstTabGrupoArtigos.Show()
        FormRstTabGrupoArtigos.BringToFront()
    End Sub

    Private Sub TiposDeParametrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiposDeParametrosToolStripMenuItem.Click
        FormRstTabTiposParametro.MdiParent = Me
        FormRstTabTiposParametro.Show()
        FormRstTabTiposParametro.BringToFront()
    End Sub

    Private Sub ParametrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParametrosToolStripMenuItem.Click
        FormRstTabParametros.MdiParent = Me
        FormRstTabParametros.Show()
        FormRstTabParametros.BringToFront()
    End Sub


    Private Sub TiposDeProdutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiposDeProdutoToolStripMenuItem.Click
        FormRstTabTiposProduto.MdiParent = Me
        FormRstTabTiposProduto.Show()
        FormRstTabTiposProduto.BringToFront()
    End Sub

    Private Sub EspecificaçõesFQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EspecificaçõesFQToolStripMenuItem.Click
        FormRstTabEspecificacoesFQ.MdiParent = Me
        FormRstTabEspecificacoesFQ.Show()
        FormRstTabEspecificacoesFQ.BringToFront()
    End Sub

    Private Sub ConformidadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConformidadesToolStripMenuItem.Click

    End Sub

End Class

Imports Microsoft.Win32
Imports LORRAVIA

''' <summary>
''' Tests of the main window reached through login. They cover login errors, the entry and exit log,
''' menus by profile, reminders, the printer choice, and which screen each menu opens. Each test
''' calls Configura first.
''' </summary>
Public Class PrincipalTestes

    ''' <summary>
    ''' A wrong password makes Entra return Nothing with a warning. The right one, typed in another
    ''' case, opens the main window, adds one entry row to the log and makes PDF the system default
    ''' printer.
    ''' </summary>
    <Fact>
    Public Sub Login_ErradoAvisaECertoAbreAJanelaPrincipal()
        Configura()
        Using ecra As New Ecra
            Assert.Null(Entra(ecra, "admin", "errada"))
            Assert.Contains("Utilizador ou password erradas", ecra.Mensagens)

            ' Counts admin's entry rows before logging in, so the rise can be checked to be
            ' exactly one.
            Dim entradas = CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T000_Logs where BitT1000In = 1 and StrT1000Login = 'admin'"))
            ' Makes another print queue the system default, so the later lpstat check proves that
            ' the login switched it to PDF.
            Corre("lpoptions", "-d LORRAVIA-TESTE")
            ' The login and password compare without case, as on SQL Server.
            Dim principal = Entra(ecra, "ADMIN", "ADMIN")
            Assert.NotNull(principal)
            Assert.Contains(ecra.Mensagens, Function(m) m.Contains("Ligacao efectuada com exito ao SAP"))
            Assert.True(principal.ToolStripButtonLigaGestao.Available)
            ' The label shows the login in lower case as stored, not as it was typed.
            Assert.Equal("admin", principal.LabelRstUtilizador.Text)
            Assert.Equal(entradas + 1, CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T000_Logs where BitT1000In = 1 and StrT1000Login = 'admin'")))
            Assert.Contains("PDF", Corre("lpstat", "-d"))
            ' The login writes the system database name to the registry.
            Assert.Equal("FabrikamSistema", Registry.GetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "CybeZoSistema", ""))

            ' Log-off writes the exit and shows the login again with an empty password.
            principal.Adm_LogOff.PerformClick()
            Dim login = Application.OpenForms.OfType(Of FormRst0Login).Last()
            Assert.True(login.Visible)
            Assert.Equal("", login.PasswordTextBox.Text)
            ' Orders the log by id and takes only the newest row; it must be an exit row, so
            ' exactly one row matches.
            Assert.Equal(1, CInt(Consulta("FabrikamSistema", "select count(*) from (select BitT1000In from USR_GALRANEX_T000_Logs order by IntT1000Id desc limit 1) u where not BitT1000In")))

            ' The stored server is in the list; choosing it lists the databases named in its log.
            Assert.Equal(0, login.ComboBoxRstBd.Items.Count)
            ' Setting SelectedIndex raises the combo's selection change, which is what fills
            ' ComboBoxRstBd.
            login.ComboBoxRstServidor.SelectedIndex = login.ComboBoxRstServidor.Items.IndexOf("localhost")
            Assert.Contains("LORRAVIA", login.ComboBoxRstBd.Items.Cast(Of String))
        End Using
    End Sub

    ''' <summary>
    ''' Two failures before the main window can be used: a SQL type that is not accepted, and a
    ''' company database that does not exist.
    ''' </summary>
    <Fact>
    Public Sub JanelaPrincipal_TipoDeSqlEErroDeLigacaoAoErp()
        Configura()
        Using ecra As New Ecra
            Dim login As New FormRst0Login
            login.Show()
            login.ComboBoxTipoSQL.Text = "SQL 2000"
            login.UsernameTextBox.Text = "admin"
            login.PasswordTextBox.Text = "admin"
            ' The main window closes itself in its Load; Mono then refuses to show it.
            Record.Exception(Sub() login.OK.PerformClick())
            Assert.Contains("Seleccione um tipo de SQL Correcto", ecra.Mensagens)
        End Using
        Using ecra As New Ecra
            Dim login As New FormRst0Login
            login.Show()
            login.UsernameTextBox.Text = "admin"
            login.PasswordTextBox.Text = "admin"
            ' The ERP's database does not exist: its error number and text are shown.
            login.ComboBoxRstBd.Text = "SEMBASE"
            login.OK.PerformClick()
            ' Only the prefix with the error number between dashes is fixed; the rest of the text
            ' comes from the failed connection.
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("Erro -18456- "))
        End Using
    End Sub

    <Fact>
    Public Sub Menus_SeguemOPerfil()
        Configura()
        Executa("FabrikamSistema", "update USR_GALRANEX_T1002AcessosMenus set BitT1002Activo = 0 where IntT1002IdPerfil = 1 and StrT1002NomeMenu in ('Arm_ConsultaStocks', 'Rec_Entradas');" &
                "insert into USR_GALRANEX_T1002AcessosMenus (IntT1002IdPerfil, StrT1002NomeMenu, BitT1002Activo) values (1, 'AnalisesFQToolStripMenuItem', false)")
        Try
            Using ecra As New Ecra
                Dim principal = Entra(ecra, "admin", "admin")
                Assert.False(principal.Arm_ConsultaStocks.Enabled)
                Assert.False(principal.ToolStripButton3.Enabled)
                Assert.False(principal.Rec_Entradas.Enabled)
                Assert.False(principal.ToolStripEntradas.Enabled)
                Assert.True(principal.Arm_TransferenciasArmazem.Enabled)
                Assert.True(principal.ToolStripButton11.Enabled)
                ' A menu item under a submenu (Qualidade > Laboratório) follows the profile too.
                Assert.False(principal.AnalisesFQToolStripMenuItem.Enabled)
            End Using
        Finally
            ' Puts the table back for the other tests. It deletes the added row and sets every row
            ' active, not only the two that were changed.
            Executa("FabrikamSistema", "delete from USR_GALRANEX_T1002AcessosMenus where StrT1002NomeMenu = 'AnalisesFQToolStripMenuItem'; update USR_GALRANEX_T1002AcessosMenus set BitT1002Activo = 1")
        End Try
    End Sub

    <Fact>
    Public Sub Lembretes_BotaoSoComLembretesDeHoje()
        Configura()
        ' Starting with no reminders, the button must be hidden right after login.
        Executa(Empresa, "delete from USR_Galranex_Lembretes")
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            Assert.False(principal.ToolStripButton9.Available)
            Executa(Empresa, "insert into USR_Galranex_Lembretes (IntIdUtilizador, DtmDataDoLembrete, StrTexto) values (1, current_date, 'Telefonar')")
            ' Restarting the timer at 10 ms makes it tick many times within the 300 ms wait,
            ' instead of waiting for its own interval.
            principal.TimerRstLembretes.Stop()
            principal.TimerRstLembretes.Interval = 10
            principal.TimerRstLembretes.Start()
            Ecra.Espera(300)
            Assert.True(principal.ToolStripButton9.Available)

            ' With the view failing, each check closes its connection: none is left open.
            Dim ligacoes = "select count(*) from pg_stat_activity where datname = '" & Empresa & "'"
            Executa(Empresa, "alter view USR_Galranex_View_NumeroLembretesPendentes rename to lembretes_fora")
            Try
                Dim antes = CInt(Consulta(Empresa, ligacoes))
                Ecra.Espera(300)
                Assert.False(principal.ToolStripButton9.Available)
                ' Allows at most one session more than before. About thirty ticks at 10 ms would
                ' go well past that bound if each failed check kept its connection.
                Assert.InRange(CInt(Consulta(Empresa, ligacoes)), 0, antes + 1)
            Finally
                ' Renamed back in Finally, so a failed assertion cannot leave the view missing for
                ' later tests.
                Executa(Empresa, "alter view lembretes_fora rename to USR_Galranex_View_NumeroLembretesPendentes")
            End Try
        End Using
        Executa(Empresa, "delete from USR_Galranex_Lembretes")
    End Sub

    <Fact>
    Public Sub Impressora_EscolhidaFicaPorDefeitoENoRegisto()
        Configura()
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            ' Another queue is set as default first, so a PDF default can only come from the pick.
            Corre("lpoptions", "-d LORRAVIA-TESTE")
            Dim botoes As New List(Of String)
            ' Runs when the printer list opens: it records every button's text, so both queues
            ' must be listed, then clicks PDF.
            ecra.AoAbrir(Of FormRst2ArtigosEAN)(
                Sub(f)
                    Dim lista = f.FlowLayoutPanelRstArtigosEAN.Controls.OfType(Of Button)().ToList()
                    botoes.AddRange(lista.Select(Function(b) b.Text))
                    lista.First(Function(b) b.Text = "PDF").PerformClick()
                End Sub)
            principal.Util_SelectImpressora.PerformClick()
            Assert.Contains("PDF", botoes)
            Assert.Contains("LORRAVIA-TESTE", botoes)
            Assert.Contains("PDF", Corre("lpstat", "-d"))
            Assert.Equal("PDF", Registry.GetValue("HKEY_CURRENT_USER\Software\CybeZo\LorraViaZenvilor\v2.0", "PrintDefault", ""))
        End Using
    End Sub

    <Fact>
    Public Sub MenusEBotoes_AbremOSeuEcra()
        Configura()
        Dim ecras As New Dictionary(Of String, String) From {
            {"Adm_Utilizadores", "FormRst1Utilizadores"}, {"Adm_AlterarPassword", "FormRst1MudaPassword"}, {"Rec_Entradas", "FormRst1Entradas"},
            {"ToolStripEntradas", "FormRst1Entradas"}, {"Arm_ConsultaStocks", "FormRst1MovimentosArmazem"}, {"ToolStripButton3", "FormRst1MovimentosArmazem"},
            {"Arm_TransferenciasArmazem", "FormRst2TranfArmazem"}, {"ToolStripButton11", "FormRst2TranfArmazem"}, {"Plan_ProducaoExpedicao", "FormRst1Planeamento"},
            {"ToolStripButton10", "FormRst1Planeamento"}, {"Prod_Paletizacao", "FormRst1Paletizacao"}, {"ToolStripButton4", "FormRst1Paletizacao"},
            {"Prod_Producao", "FormRst1Producao"}, {"ToolStripButton12", "FormRst1Producao"}, {"ListasDeMateriaisToolStripMenuItem", "FormListasMateriais"},
            {"VinagreiraToolStripMenuItem", "FormRst1Vinagreira"}, {"ToolStripButton1", "FormRst1Vinagreira"}, {"Exp_Expedicao", "FormRst1ArmExpedicao"},
            {"ToolStripButtonRstArmExpedicao", "FormRst1ArmExpedicao"}, {"DevoluçoesAFornecedorToolStripMenuItem", "FormRst1DevolucoesFornecedor"},
            {"Util_Lembretes", "FormRst3CentralMensagens"}, {"ToolStripButton9", "FormRst3CentralMensagens"}, {"Util_Mensagens", "FormRst3CentralMensagens"},
            {"Util_Calculadora", "FormRstCalculadora"}, {"ToolStripButton7", "FormRstCalculadora"}, {"Util_X64", "FormRst1X64Comunications"},
            {"ToolStripButton8", "FormRst2Utilitarios"}, {"AnalisesFQToolStripMenuItem", "FormRst2QualidadeBA"}, {"GruposDeArtigosToolStripMenuItem", "FormRstTabGrupoArtigos"},
            {"TiposDeParametrosToolStripMenuItem", "FormRstTabTiposParametro"}, {"ParametrosToolStripMenuItem", "FormRstTabParametros"},
            {"TiposDeProdutoToolStripMenuItem", "FormRstTabTiposProduto"}, {"EspecificaçõesFQToolStripMenuItem", "FormRstTabEspecificacoesFQ"},
            {"TestesDev_DataGrid", "FormTesteDataGrid"}, {"TestesDev_EANUCC128", "FormRstxTesteClasse"}, {"TestesDev_TreeView", "FormRstxTree"}}
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "admin", "admin")
            For Each par In ecras
                ' The key is only a name, so the item is read as a property through reflection,
                ' public or not. A wrong name gives Nothing from GetProperty, and the test then
                ' fails on GetValue.
                Dim item = principal.GetType().GetProperty(par.Key, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(principal)
                ' Ecra.Dispara calls the item's protected OnClick with empty event data, which
                ' raises its Click event.
                Ecra.Dispara(item, "OnClick", EventArgs.Empty)
                Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = par.Value AndAlso x.Visible)
                Assert.True(f IsNot Nothing, par.Key)
                Assert.True(f.MdiParent Is principal OrElse par.Value.StartsWith("FormRstx"), par.Key)
                ' Several keys share a form type, so each form is closed before the next item is
                ' tried. Otherwise the lookup could find the form the previous item opened.
                f.Close()
            Next
        End Using
    End Sub

End Class

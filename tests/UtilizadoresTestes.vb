Imports LORRAVIA

''' <summary>Users and profiles, through the screen as the main window opens it.</summary>
Public Class UtilizadoresTestes

    ''' <summary>
    ''' Abre logs in as admin and opens users through the main menu. It returns the screen, and
    ''' hands back the main window through the ByRef argument for tests that need it.
    ''' </summary>
    Private Shared Function Abre(ByVal ecra As Ecra, ByRef principal As FormRst0Principal) As FormRst1Utilizadores
        principal = Entra(ecra, "admin", "admin")
        principal.Adm_Utilizadores.PerformClick()
        Return principal.MdiChildren.OfType(Of FormRst1Utilizadores).Single()
    End Function

    Private Shared Sub Escolhe(ByVal grelha As DataGridView, ByVal coluna As String, ByVal valor As Object)
        ' The row is found with Object.Equals on the cell value, so the type matters: an Integer
        ' profile id matches only an Integer cell. First throws if no row matches. Setting the
        ' current cell in column 0 moves the current row, which is what loads the detail fields.
        grelha.CurrentCell = Linhas(grelha).First(Function(r) Equals(r.Cells(coluna).Value, valor)).Cells(0)
    End Sub

    <Fact>
    Public Sub Ecra_ListaUtilizadoresPerfisDetalheEMenus()
        Configura()
        ' The two users are deleted first so reruns insert cleanly. rui leaves most columns unset
        ' and has null VoIP fields; maria fills every field, with super-user true.
        Executa("FabrikamSistema", "delete from USR_GALRANEX_T1001Utilizadores where StrT1001Login in ('maria', 'rui');" &
                "insert into USR_GALRANEX_T1001Utilizadores (StrT1001Login, StrT1001Utilizador, IntT1001IdPerfil, Str1001Lingua, Str1001VoipUser, Str1001VoipPassword) values ('rui', 'Rui Lopes', 1, 'EN', null, null); insert into USR_GALRANEX_T1001Utilizadores (StrT1001Login, StrT1001Utilizador, IntT1001IdPerfil, IntT1001IdEticadata, Str1001Lingua, StrT1001Password, Str1001Email, Str1001Telefone, Str1001Telemovel, Str1001VoipUser, Str1001VoipPassword, Bln1001SuperUtilizador) values ('maria', 'Maria Silva', 1, 7, 'PT', 'm1', 'maria@exemplo.pt', '210000000', '910000000', 'voip', 'vp', true)")
        Using ecra As New Ecra
            Dim principal As FormRst0Principal = Nothing
            Dim f = Abre(ecra, principal)
            Assert.Contains(Linhas(f.DataGridViewRstUtilizadores), Function(r) CStr(r.Cells("StrT1001Login").Value) = "maria")
            Assert.Contains(Linhas(f.DataGridViewRstPerfis), Function(r) CStr(r.Cells("StrT1003NomePerfil").Value) = "Administrador")
            Escolhe(f.DataGridViewRstUtilizadores, "StrT1001Login", "maria")
            ' Numeric columns show as text: profile 1 reads "1" and the Eticadata id 7 reads "7".
            Assert.Equal({"Maria Silva", "maria", "m1", "1", "PT", "7", "maria@exemplo.pt", "210000000", "910000000", "voip", "vp"},
                         {f.TextBoxRstNomeUtilizador.Text, f.TextBoxRstLogin.Text, f.TextBoxRstPassword.Text, f.ComboBoxRstIDPerfil.Text, f.ComboBoxRstLingua.Text,
                          f.TextBoxRstIDEticadata.Text, f.TextBoxRstEmail.Text, f.TextBoxRstTelefone.Text, f.TextBoxRstTelemovel.Text, f.TextBoxRstVoipUser.Text, f.TextBoxRstVoipPassword.Text})
            Assert.True(f.CheckBoxBln1001SuperUtilizador.Checked)
            ' A user with no VoIP account shows his own language and rights, not the last user's.
            Escolhe(f.DataGridViewRstUtilizadores, "StrT1001Login", "rui")
            Assert.Equal({"", "EN"}, {f.TextBoxRstVoipUser.Text, f.ComboBoxRstLingua.Text})
            Assert.False(f.CheckBoxBln1001SuperUtilizador.Checked)

            ' The menus grid is loaded by a mouse click on the profiles grid, not merely by moving
            ' the current row. Hence ClicaRato after Escolhe.
            f.TabControlRstUtilizadores.SelectedTab = f.TabPage2RstUtilizadores
            Escolhe(f.DataGridViewRstPerfis, "StrT1003NomePerfil", "Administrador")
            Ecra.ClicaRato(f.DataGridViewRstPerfis)
            Assert.Contains(Linhas(f.DataGridViewRstMenus), Function(r) CStr(r.Cells("StrT1002NomeMenu").Value) = "Adm_Utilizadores")
        End Using
    End Sub

    <Fact>
    Public Sub NovoUtilizador_AlterarComPasswordConfirmadaERemover()
        Configura()
        ' Leftover '<Novo>' and joao rows are removed so the new-user row and the count checks
        ' start clean.
        Executa("FabrikamSistema", "delete from USR_GALRANEX_T1001Utilizadores where StrT1001Login in ('<Novo>', 'joao')")
        Using ecra As New Ecra
            Dim principal As FormRst0Principal = Nothing
            Dim f = Abre(ecra, principal)
            ' Novo adds a row whose login is "<Novo>" and makes it the current, selected row.
            f.ButtonRstNovo.PerformClick()
            Assert.Equal("<Novo>", f.DataGridViewRstUtilizadores.CurrentRow.Cells("StrT1001Login").Value)
            Assert.True(f.DataGridViewRstUtilizadores.CurrentRow.Selected)

            f.TextBoxRstNomeUtilizador.Text = "João Sousa"
            f.TextBoxRstLogin.Text = "joao"
            f.TextBoxRstPassword.Text = "j1"
            f.TextBoxPasswordcheck.Text = "outra"
            ' The confirmation box differs from the password, so the save stops with the message
            ' and no joao row is written.
            f.ButtonRstAlterar.PerformClick()
            Assert.Contains("Confirme a password!!", ecra.Mensagens)
            Assert.Equal(0, CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T1001Utilizadores where StrT1001Login = 'joao'")))

            f.TextBoxPasswordcheck.Text = "j1"
            ' With matching passwords the check reaches the profile, and an empty profile gives
            ' "Preencha o Perfil".
            f.ComboBoxRstIDPerfil.Text = ""
            ecra.Respostas.Enqueue(DialogResult.Yes)
            f.ButtonRstAlterar.PerformClick()
            Assert.Contains("Preencha o Perfil", ecra.Mensagens)

            f.ComboBoxRstIDPerfil.Text = "1"
            f.ComboBoxRstLingua.Text = "PT"
            f.TextBoxRstEmail.Text = "joao@exemplo.pt"
            f.TextBoxRstTelefone.Text = "1"
            f.TextBoxRstTelemovel.Text = "2"
            f.TextBoxRstVoipUser.Text = "3"
            f.TextBoxRstVoipPassword.Text = "4"
            f.CheckBoxBln1001SuperUtilizador.Checked = True
            ecra.Respostas.Enqueue(DialogResult.Yes)
            f.ButtonRstAlterar.PerformClick()
        End Using
        ' A fresh session reopens the screen, so the values checked here are read back from the
        ' database rather than left in the controls.
        Using ecra As New Ecra
            Dim principal As FormRst0Principal = Nothing
            Dim f = Abre(ecra, principal)
            Escolhe(f.DataGridViewRstUtilizadores, "StrT1001Login", "joao")
            Assert.Equal({"João Sousa", "j1", "1", "PT", "joao@exemplo.pt", "1", "2", "3", "4"},
                         {f.TextBoxRstNomeUtilizador.Text, f.TextBoxRstPassword.Text, f.ComboBoxRstIDPerfil.Text, f.ComboBoxRstLingua.Text, f.TextBoxRstEmail.Text,
                          f.TextBoxRstTelefone.Text, f.TextBoxRstTelemovel.Text, f.TextBoxRstVoipUser.Text, f.TextBoxRstVoipPassword.Text})
            Assert.True(f.CheckBoxBln1001SuperUtilizador.Checked)

            ' Answering No to the removal question leaves the row. The Yes that follows removes
            ' it, after the question naming the user.
            ecra.Respostas.Enqueue(DialogResult.No)
            f.ButtonRstRemover.PerformClick()
            Assert.Equal(1, CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T1001Utilizadores where StrT1001Login = 'joao'")))
            ecra.Respostas.Enqueue(DialogResult.Yes)
            f.ButtonRstRemover.PerformClick()
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("Confirma a remoção do utilizador"))
            Assert.Equal(0, CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T1001Utilizadores where StrT1001Login = 'joao'")))
        End Using
    End Sub

    <Fact>
    Public Sub Perfis_NovoEditadoMenusGravadosSeguidosNoLoginERemovido()
        Configura()
        ' The profile is cleared under both names, '<Novo>' and 'Armazém', in case an earlier run
        ' stopped after renaming it. rui is cleared too, since he is inserted below.
        Executa("FabrikamSistema", "delete from USR_GALRANEX_T1003Perfis where StrT1003NomePerfil in ('<Novo>', 'Armazém'); delete from USR_GALRANEX_T1001Utilizadores where StrT1001Login = 'rui'")
        Dim perfil As Integer
        Using ecra As New Ecra
            Dim principal As FormRst0Principal = Nothing
            Dim f = Abre(ecra, principal)
            f.TabControlRstUtilizadores.SelectedTab = f.TabPage2RstUtilizadores
            ' On the profiles tab, Novo writes a '<Novo>' profile straight away, so its id can be
            ' queried, and gives it 22 menu rows, all active.
            f.ButtonRstNovo.PerformClick()
            perfil = CInt(Consulta("FabrikamSistema", "select IntT1003IdPerfil from USR_GALRANEX_T1003Perfis where StrT1003NomePerfil = '<Novo>'"))
            Dim menus = Linhas(f.DataGridViewRstMenus)
            Assert.Equal(22, menus.Count)
            Assert.All(menus, Sub(r) Assert.Equal(True, r.Cells("BitT1002Activo").Value))

            Escolhe(f.DataGridViewRstPerfis, "IntT1003IdPerfil", perfil)
            ' Editing the name cell in the grid writes the new name to the database without
            ' pressing Alterar.
            f.DataGridViewRstPerfis.CurrentRow.Cells("StrT1003NomePerfil").Value = "Armazém"
            Assert.Equal("Armazém", Consulta("FabrikamSistema", "select StrT1003NomePerfil from USR_GALRANEX_T1003Perfis where IntT1003IdPerfil = " & perfil))

            Escolhe(f.DataGridViewRstPerfis, "IntT1003IdPerfil", perfil)
            Ecra.ClicaRato(f.DataGridViewRstPerfis)
            ' Uncheck-all and check-all act on the grid's checkboxes. Then only Rec_Entradas is
            ' switched off before saving.
            f.ButtonRstUncheckAll.PerformClick()
            Assert.All(Linhas(f.DataGridViewRstMenus), Sub(r) Assert.Equal(False, r.Cells("BitT1002Activo").Value))
            f.ButtonRstCheckAll.PerformClick()
            Linhas(f.DataGridViewRstMenus).First(Function(r) CStr(r.Cells("StrT1002NomeMenu").Value) = "Rec_Entradas").Cells("BitT1002Activo").Value = False
            ' Alterar compares the confirmation box with the password, as the user test shows, so
            ' it is copied to let the save through.
            f.TextBoxPasswordcheck.Text = f.TextBoxRstPassword.Text
            f.ButtonRstAlterar.PerformClick()
            ' After the save, Rec_Entradas is inactive for this profile and Exp_Expedicao stays
            ' active.
            Assert.Equal(False, Consulta("FabrikamSistema", "select BitT1002Activo from USR_GALRANEX_T1002AcessosMenus where StrT1002NomeMenu = 'Rec_Entradas' and IntT1002IdPerfil = " & perfil))
            Assert.Equal(True, Consulta("FabrikamSistema", "select BitT1002Activo from USR_GALRANEX_T1002AcessosMenus where StrT1002NomeMenu = 'Exp_Expedicao' and IntT1002IdPerfil = " & perfil))
        End Using

        ' rui is created with the new profile so that his login shows which menus the profile
        ' enables.
        Executa("FabrikamSistema", "insert into USR_GALRANEX_T1001Utilizadores (StrT1001Login, StrT1001Utilizador, IntT1001IdPerfil, IntT1001IdEticadata, Str1001Lingua, StrT1001Password, Str1001Email, Str1001Telefone, Str1001Telemovel, Str1001VoipUser, Str1001VoipPassword) values ('rui', 'Rui', " & perfil & ", 0, '', 'r1', '', '', '', '', '')")
        Using ecra As New Ecra
            Dim principal = Entra(ecra, "rui", "r1")
            Assert.False(principal.Rec_Entradas.Enabled)
            Assert.True(principal.Exp_Expedicao.Enabled)
        End Using

        Using ecra As New Ecra
            Dim principal As FormRst0Principal = Nothing
            Dim f = Abre(ecra, principal)
            f.TabControlRstUtilizadores.SelectedTab = f.TabPage2RstUtilizadores
            Escolhe(f.DataGridViewRstPerfis, "IntT1003IdPerfil", perfil)
            ' Reset recreates the profile's menu rows, all active, after asking.
            ecra.Respostas.Enqueue(DialogResult.Yes)
            ' The reset recreates the profile's menu rows after the queued Yes. The count of
            ' active rows is back to 22, undoing the Rec_Entradas change.
            f.ButtonRstListaTodosMenus.PerformClick()
            Assert.Equal(22L, Convert.ToInt64(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T1002AcessosMenus where BitT1002Activo and IntT1002IdPerfil = " & perfil)))

            Escolhe(f.DataGridViewRstPerfis, "IntT1003IdPerfil", perfil)
            ecra.Respostas.Enqueue(DialogResult.Yes)
            ' The profile is removed after the question naming it, and its row is gone.
            f.ButtonRstRemover.PerformClick()
            Assert.Contains(ecra.Mensagens, Function(m) m.StartsWith("Confirma a remoção do perfil"))
            Assert.Equal(0, CInt(Consulta("FabrikamSistema", "select count(*) from USR_GALRANEX_T1003Perfis where IntT1003IdPerfil = " & perfil)))
        End Using
    End Sub

    <Fact>
    Public Sub Logs_MaisRecentesPrimeiroComOsLogins()
        Configura()
        Using ecra As New Ecra
            Dim principal As FormRst0Principal = Nothing
            Dim f = Abre(ecra, principal)
            f.TabControlRstUtilizadores.SelectedTab = f.TabPage3RstLogs
            ' The logs tab is loaded by Ver Logs. The first row is the admin entry with BitT1000In
            ' true, the login Abre just made.
            f.ButtonRstVerLogs.PerformClick()
            Dim primeira = Linhas(f.DataGridViewRstLogs).First()
            Assert.Equal("admin", primeira.Cells("StrT1000Login").Value)
            Assert.Equal(True, primeira.Cells("BitT1000In").Value)
            Dim datas = Linhas(f.DataGridViewRstLogs).Select(Function(r) CDate(r.Cells("DtmT1000DataHora").Value)).ToList()
            ' The dates are compared with a sorted copy. OrderByDescending is stable, so rows with
            ' equal times do not break the check.
            Assert.Equal(datas.OrderByDescending(Function(d) d), datas)
        End Using
    End Sub

End Class

Imports System.Data.SqlClient

''' <summary>
''' Windows form that administers users, profiles and per-profile menu access stored in SQL Server,
''' plus a read-only list of login records. Every listing method follows the same pattern: build a
''' SELECT, open a connection with Class_RstGlobais.conecçaolog, fill a new DataSet, bind the named
''' table to a grid, then style columns by their SQL names. The buttons branch on the selected tab's
''' Name: "TabPage1RstUtilizadores" acts on users and "TabPage2RstUtilizadores" acts on profiles and
''' their menus. The current row of each grid is the shared state that tells later actions which
''' user or profile to work on.
''' </summary>
Public Class FormRst1Utilizadores

    ''' <summary>
    ''' The order matters: PreenchecomboPerfis copies IDs out of the profiles grid, so ListaPerfis
    ''' must bind that grid first. The menus grid stays empty until a profile is clicked, created or
    ''' reset.
    ''' </summary>
    Private Sub FrmUtilizadores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ListaUtilizadores()
        Me.ListaPerfis()
        Me.PreenchecomboPerfis()

    End Sub

    ''' <summary>
    ''' Procede à Gravação/alteração de um perfil especverfificando os acessos dos menus associados.
    ''' </summary>
    ''' <param name="Total">Se for False apenas grava a secção Perfis, se for True altera tambem os acessos ao menus</param>
    ''' <remarks></remarks>
    Sub GravaPerfil(ByVal Total As Boolean)
        Dim UnPerfil As New Class_RstPerfil
        Dim Idperfil As Integer
        Dim posicao As Integer
        ' With no current row, for example when the profiles grid is empty, the method returns and
        ' nothing is saved.
        If IsNothing(Me.DataGridViewRstPerfis.CurrentRow) Then
            Exit Sub
        Else
            ' The grid column indexer matches names without regard to case, so "IntT1003Idperfil"
            ' finds the column that the SELECT names IntT1003IdPerfil. The cell value is converted
            ' implicitly to Integer.
            Idperfil = Me.DataGridViewRstPerfis.CurrentRow.Cells("IntT1003Idperfil").Value
        End If
        ' Copies the row's ID, name and active flag into a Class_RstPerfil and calls Alterar, so
        ' what is sent is whatever the grid row holds at this moment.
        If Not IsDBNull(Idperfil) Then
            UnPerfil.IdPerfil = Idperfil
            UnPerfil.NomePerfil = Me.DataGridViewRstPerfis.CurrentRow.Cells("StrT1003Nomeperfil").Value
            UnPerfil.Activo = Me.DataGridViewRstPerfis.CurrentRow.Cells("BitT1003activo").Value
            UnPerfil.Alterar()
        End If

        ' With Total True, the list is reloaded and the same row position is reselected.
        ' Reselection is by index, so it lands on the same profile only if the reload returns the
        ' rows in the same order. Menu access is then saved under the ID read before the reload.
        If Total Then
            ' The index must be read before ListaPerfis rebinds the grid, because the rebind
            ' replaces the rows and the current row.
            posicao = Me.DataGridViewRstPerfis.CurrentRow.Index
            Me.ListaPerfis()
            Me.DataGridViewRstPerfis.Rows(posicao).Selected = True
            GravaAcessosMenus(Idperfil)

        End If
    End Sub

    ''' <summary>
    ''' Grava os acessos aos Menus Associados a este perfil
    ''' </summary>
    ''' <param name="IdPerfil">Perfil Associado ao acesso</param>
    ''' <remarks></remarks>
    Sub GravaAcessosMenus(ByVal IdPerfil As Integer)
        ' A single Class_RstMenus instance is reused for every row. Each pass overwrites IdPerfil,
        ' Nomemenu and Activo before calling Alterar, so each call carries only that row's values.
        Dim i As Integer = 0
        Dim Acesso As New Class_RstMenus

        With Me.DataGridViewRstMenus
            ' The loop covers indices 0 to RowCount - 2, leaving out the last row, which in a grid
            ' that allows adding rows is the blank new-row entry. For example, with 6 rows it
            ' saves rows 0 to 4. With 0 rows the test 0 < -1 fails and nothing is saved.
            Do While i < .RowCount - 1
                Acesso.IdPerfil = IdPerfil
                ' Each access row is identified to Alterar by the menu name plus the profile ID
                ' passed in, not by a key column in the grid.
                Acesso.Nomemenu = .Rows(i).Cells("StrT1002NomeMenu").Value
                Acesso.Activo = .Rows(i).Cells("BitT1002Activo").Value
                Acesso.Alterar()

                i = i + 1
            Loop
        End With

    End Sub

    ''' <summary>
    ''' Loads every row of the log table into DataGridViewRstLogs, newest first by IntT1000Id
    ''' descending. It is called from the button that shows the logs.
    ''' </summary>
    Sub listaLogs()
        'Instanciar os objectos da classe SqlConnection,SqlDataAdapter,DataSet, DataTable
        Dim thisCommand As SqlCommand
        Dim thisConnection As SqlConnection
        ' Users, profiles, menus and logs are all read through this same connection string, so
        ' they come from one database.
        Dim Conecção As String = Class_RstGlobais.conecçaolog

        Dim thisAdapter As SqlDataAdapter

        Dim ds As DataSet
        Dim strSQL As String

        ' Declarar a String SELECT SQL
        strSQL = "select BitT1000In,IntT1000IdUtilizador,StrT1000Login,DtmT1000DataHora,StrT1000Servidor, StrT1000BD,StrT1000NomePC,StrT1000Username from USR_GALRANEX_T000_Logs order by IntT1000Id desc"

        'Criar instâncias dos objectos SqlConnection,SqlCommand,SqlDataAdapter e DataSet

        thisConnection = New SqlConnection(Conecção)
        thisCommand = New SqlCommand(strSQL, thisConnection)
        thisAdapter = New SqlDataAdapter(thisCommand)


        ds = New DataSet()
        ' Fill runs inside the Try, so a connection or query error shows a message box with the
        ' message, source and stack trace. DataSource is assigned only after Fill succeeds, so on
        ' failure the grid keeps its previous contents.
        Try
            'fill the dataset
            thisConnection.Open()
            thisAdapter.Fill(ds, "Logs")
            thisConnection.Close()

            'set the Data Grid source
            Me.DataGridViewRstLogs.DataSource = ds
            Me.DataGridViewRstLogs.DataMember = "Logs"

            'formataçao da grid
            Me.DataGridViewRstLogs.Columns("IntT1000IdUtilizador").HeaderText = "ID Utilizador:"
            Me.DataGridViewRstLogs.Columns("IntT1000IdUtilizador").Width = 25
            Me.DataGridViewRstLogs.Columns("StrT1000Login").HeaderText = "Login:"
            Me.DataGridViewRstLogs.Columns("StrT1000Servidor").HeaderText = "Servidor:"
            Me.DataGridViewRstLogs.Columns("StrT1000BD").HeaderText = "BD"
            Me.DataGridViewRstLogs.Columns("BitT1000In").HeaderText = "Entrada"
            Me.DataGridViewRstLogs.Columns("BitT1000In").Width = 25
            Me.DataGridViewRstLogs.Columns("DtmT1000DataHora").HeaderText = "Data e Hora"
            Me.DataGridViewRstLogs.Columns("StrT1000NomePC").HeaderText = "PC"
            Me.DataGridViewRstLogs.Columns("StrT1000Username").HeaderText = "User SO"

        Catch ex As System.Exception
            MsgBox("Erro: " & ex.Message & Chr(10) & "Fonte:" & ex.Source & Chr(10) & "Detalhe:" & ex.StackTrace)
            thisConnection.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Lists the menu access rows for one profile. These are the rows that GravaAcessosMenus and
    ''' SeleccionaTodosOsMenus later walk.
    ''' </summary>
    Sub listaMenus(ByVal IdPerfil As Integer)
        'Instanciar os objectos da classe SqlConnection,SqlDataAdapter,DataSet, DataTable
        Dim thisCommandAcesso As SqlCommand
        Dim thisConnectionAcesso As SqlConnection
        Dim ConecçãoAcesso As String = Class_RstGlobais.conecçaolog

        Dim thisAdapterAcesso As SqlDataAdapter

        Dim dsAcesso As DataSet
        Dim strSQLAcesso As String

        ' Declarar a String SELECT SQL
        strSQLAcesso = "select IntT1002Idperfil,StrT1002NomeMenu,BitT1002Activo from USR_GALRANEX_T1002AcessosMenus where IntT1002Idperfil=" & IdPerfil

        'Criar instâncias dos objectos SqlConnection,SqlCommand,SqlDataAdapter e DataSet

        thisConnectionAcesso = New SqlConnection(ConecçãoAcesso)
        thisCommandAcesso = New SqlCommand(strSQLAcesso, thisConnectionAcesso)
        thisAdapterAcesso = New SqlDataAdapter(thisCommandAcesso)


        dsAcesso = New DataSet()
        Try
            'fill the dataset
            thisConnectionAcesso.Open()
            ' Fill names the table "menus" while DataMember says "Menus". DataSet table lookup
            ' ignores case when only one table matches, so the grid still binds.
            thisAdapterAcesso.Fill(dsAcesso, "menus")
            thisConnectionAcesso.Close()

            'set the Data Grid source
            Me.DataGridViewRstMenus.DataSource = dsAcesso
            Me.DataGridViewRstMenus.DataMember = "Menus"

            'formataçao da grid
            Me.DataGridViewRstMenus.Columns("IntT1002Idperfil").HeaderText = "ID Perfil:"
            ' The ID and menu name columns are made read-only, leaving only the Activo check box
            ' editable. Keeping the name fixed keeps it equal to the value GravaAcessosMenus hands
            ' to Alterar for that row.
            Me.DataGridViewRstMenus.Columns("IntT1002Idperfil").ReadOnly = True
            Me.DataGridViewRstMenus.Columns("StrT1002NomeMenu").HeaderText = "Nome Menu:"
            Me.DataGridViewRstMenus.Columns("StrT1002NomeMenu").ReadOnly = True
            Me.DataGridViewRstMenus.Columns("BitT1002Activo").HeaderText = "Activo:"
            Me.DataGridViewRstMenus.Columns("IntT1002Idperfil").Width = 25
            Me.DataGridViewRstMenus.Columns("StrT1002NomeMenu").Width = 160
            Me.DataGridViewRstMenus.Columns("BitT1002Activo").Width = 25

        Catch ex As System.Exception
            MsgBox("Erro: " & ex.Message & Chr(10) & "Fonte:" & ex.Source & Chr(10) & "Detalhe:" & ex.StackTrace)
            thisConnectionAcesso.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Fills the users grid with ID, login and name only. The remaining fields shown in the edit
    ''' boxes are not part of this query.
    ''' </summary>
    Sub ListaUtilizadores()
        'Instanciar os objectos da classe SqlConnection,SqlDataAdapter,DataSet, DataTable
        Dim Mycommandutilizadores As SqlCommand
        Dim myconnectionutilizadores As SqlConnection
        Dim uti_Conecção As String = Class_RstGlobais.conecçaolog

        Dim myadapterutilizadores As SqlDataAdapter
        Dim dsutilizadores As DataSet
        Dim strSQLUtilizadores As String

        ' Declarar a String SELECT SQL
        strSQLUtilizadores = "select IntT1001IdUtilizador,StrT1001Login,StrT1001Utilizador from USR_GALRANEX_T1001Utilizadores"

        'Criar instâncias dos objectos SqlConnection,SqlCommand,SqlDataAdapter e DataSet

        myconnectionutilizadores = New SqlConnection(uti_Conecção)
        Mycommandutilizadores = New SqlCommand(strSQLUtilizadores, myconnectionutilizadores)
        myadapterutilizadores = New SqlDataAdapter(Mycommandutilizadores)

        dsutilizadores = New DataSet()
        Try
            'fill the dataset
            myconnectionutilizadores.Open()
            myadapterutilizadores.Fill(dsutilizadores, "Utilizadores")
            myconnectionutilizadores.Close()

            'set the Data Grid source
            Me.DataGridViewRstUtilizadores.DataSource = dsutilizadores
            Me.DataGridViewRstUtilizadores.DataMember = "Utilizadores"

            'formataçao da grid
            Me.DataGridViewRstUtilizadores.Columns("IntT1001IdUtilizador").HeaderText = "ID:"
            Me.DataGridViewRstUtilizadores.Columns("StrT1001Utilizador").HeaderText = "Nome:"
            Me.DataGridViewRstUtilizadores.Columns("StrT1001Login").HeaderText = "Login:"
            Me.DataGridViewRstUtilizadores.Columns("IntT1001IdUtilizador").Width = 25
            Me.DataGridViewRstUtilizadores.Columns("StrT1001Login").Width = 50
            Me.DataGridViewRstUtilizadores.Columns("StrT1001Utilizador").Width = 150

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the profiles grid. It is called at load, after creating, saving or removing a
    ''' profile, and from GravaPerfil. Each caller that needs a selection restores it afterwards by
    ''' row index, because the rebind discards the old selection.
    ''' </summary>
    Sub ListaPerfis()
        'Instanciar os objectos da classe SqlConnection,SqlDataAdapter,DataSet, DataTable
        Dim MyCommandPerfis As SqlCommand
        Dim myconnectionperfis As SqlConnection
        Dim per_Conecção As String = Class_RstGlobais.conecçaolog


        Dim per_adapter As SqlDataAdapter
        Dim per_ds As DataSet
        Dim per_strSQL As String

        ' ================Popula GRID de listagem de Perfis===================
        ' Declarar a String SELECT SQL
        per_strSQL = "select IntT1003IdPerfil,StrT1003NomePerfil,BitT1003Activo from USR_GALRANEX_T1003Perfis"

        'Criar instâncias dos objectos SqlConnection,SqlCommand,SqlDataAdapter e DataSet
        myconnectionperfis = New SqlConnection(per_Conecção)

        MyCommandPerfis = New SqlCommand(per_strSQL, myconnectionperfis)

        per_adapter = New SqlDataAdapter(MyCommandPerfis)


        per_ds = New DataSet()
        Try
            'fill the dataset
            myconnectionperfis.Open()
            per_adapter.Fill(per_ds, "Perfis")
            myconnectionperfis.Close()

            'set the Data Grid source
            Me.DataGridViewRstPerfis.DataSource = per_ds
            Me.DataGridViewRstPerfis.DataMember = "Perfis"

            'formataçao da grid 
            Me.DataGridViewRstPerfis.Columns("IntT1003IdPerfil").HeaderText = "ID"
            ' The ID column is read-only because it is the key passed to Alterar, Remove, Cria and
            ' listaMenus. Name and Activo stay editable, and a committed edit to them fires
            ' CellValueChanged, which saves the profile at once through GravaPerfil(False).
            Me.DataGridViewRstPerfis.Columns("IntT1003IdPerfil").ReadOnly = True
            Me.DataGridViewRstPerfis.Columns("StrT1003NomePerfil").HeaderText = "Nome"
            Me.DataGridViewRstPerfis.Columns("StrT1003NomePerfil").Width = 80
            Me.DataGridViewRstPerfis.Columns("BitT1003Activo").HeaderText = "Activo"
            Me.DataGridViewRstPerfis.Columns("BitT1003Activo").Width = 50

            Me.DataGridViewRstPerfis.Columns("IntT1003IdPerfil").Width = 50


        Catch ex As Exception
            MsgBox("Erro: " & ex.Message & Chr(10) & "Fonte:" & ex.Source & Chr(10) & "Detalhe:" & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Loads one user's full record into the edit controls, using SELECT * keyed by the users
    ''' grid's current row. Read is called once, so only the first matching row is used. If nothing
    ''' matches, each field read throws and the surrounding Catch reports it.
    ''' </summary>
    Sub EditarUtilizador()
        'Seleccionar registo a editar
        Dim Myeditarutilizador As SqlCommand
        Dim myconnectionuteditar As SqlConnection
        Dim strSQLUtilizadoresEditar As String
        Dim uti_Conecção As String
        Dim myreaderutilizador As SqlDataReader

        'Obtem ID do registo a editar
        Dim UTIIdSeleccionado As Integer = Me.DataGridViewRstUtilizadores.CurrentRow.Cells("IntT1001IdUtilizador").Value

        uti_Conecção = Class_RstGlobais.conecçaolog
        ' Declarar a String SELECT SQL
        strSQLUtilizadoresEditar = "select * from USR_GALRANEX_T1001Utilizadores WHERE IntT1001IdUtilizador=" & UTIIdSeleccionado

        'Criar instâncias dos objectos SqlConnection,SqlCommand,SqlDataReader
        myconnectionuteditar = New SqlConnection(uti_Conecção)
        Myeditarutilizador = New SqlCommand(strSQLUtilizadoresEditar, myconnectionuteditar)

        ' Open and ExecuteReader are outside any Try, so a connection or query failure propagates
        ' to the caller instead of reaching the message boxes below.
        myconnectionuteditar.Open()
        myreaderutilizador = Myeditarutilizador.ExecuteReader()
        myreaderutilizador.Read()

        'passar para os campos do Formulario os valores da BD
        Try
            ' Fields are assigned in order inside one Try, so the first failing read, such as a
            ' DBNull in an unguarded column, skips the rest of this block. Telephone and mobile
            ' each have their own Try, so one failing does not skip the other.
            Me.TextBoxRstIDUtilizador.Text = UTIIdSeleccionado
            Me.TextBoxRstNomeUtilizador.Text = myreaderutilizador("StrT1001Utilizador")
            Me.TextBoxRstLogin.Text = myreaderutilizador("StrT1001Login")
            Me.TextBoxRstPassword.Text = myreaderutilizador("StrT1001Password")
            ' This IsDBNull guard, and those on the next two fields, leave the control untouched
            ' when the column is null. In that case the control keeps the value shown for the
            ' previously displayed user.
            If Not IsDBNull(myreaderutilizador("IntT1001IDPerfil")) Then Me.ComboBoxRstIDPerfil.Text = myreaderutilizador("IntT1001IDPerfil")
            Me.ComboBoxRstLingua.Text = myreaderutilizador("Str1001Lingua")
            If Not IsDBNull(myreaderutilizador("IntT1001IdEticadata")) Then Me.TextBoxRstIDEticadata.Text = myreaderutilizador("IntT1001IdEticadata")
            If Not IsDBNull(myreaderutilizador("Str1001email")) Then Me.TextBoxRstEmail.Text = myreaderutilizador("Str1001email")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Me.TextBoxRstTelefone.Text = myreaderutilizador("Str1001Telefone")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.TextBoxRstTelemovel.Text = myreaderutilizador("Str1001telemovel")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Concatenating "" turns a DBNull into an empty string, so these two reads do not fail
            ' on null. The language and superuser reads have no such guard, and this block's empty
            ' Catch discards any error without a message.
            Me.TextBoxRstVoipUser.Text = myreaderutilizador("Str1001voipuser") & ""
            Me.TextBoxRstVoipPassword.Text = myreaderutilizador("Str1001voippassword") & ""
            Me.TextBoxRstVoipUser.Text = myreaderutilizador("Str1001voipuser") & ""
            Me.ComboBoxRstLingua.Text = myreaderutilizador("Str1001lingua")
            Me.CheckBoxBln1001SuperUtilizador.Checked = myreaderutilizador("Bln1001SuperUtilizador")
        Catch ex As Exception

        End Try


        ' The reader is closed before its connection. Both closes run only if Open and
        ' ExecuteReader above did not throw.
        myreaderutilizador.Close()
        myconnectionuteditar.Close()
    End Sub

    ''' <summary>
    ''' On the users tab, passes the current row's ID to Class_RstUtilizador.editar; on the profiles
    ''' tab it does nothing.
    ''' </summary>
    Private Sub ButtonRstEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'objecto que detecta qual dos separadores (tab pages) está activo e consoante o valor deste objecto executa 
        'codigo para um, outro ou 3 tabs
        Select Case Me.TabControlRstUtilizadores.SelectedTab.Name.ToString
            Case "TabPage1RstUtilizadores"
                Dim F_Utilizador As New Class_RstUtilizador
                F_Utilizador.IdUtilizador = Me.DataGridViewRstUtilizadores.CurrentRow.Cells("IntT1001IdUtilizador").Value()
                F_Utilizador.editar()
            Case "TabPage2RstUtilizadores"
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Inserts a placeholder record for the active tab, reloads that tab's list, and moves the
    ''' selection to the row at RowCount - 1 as the new record.
    ''' </summary>
    Private Sub ButtonRstNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstNovo.Click
        'objecto que detecta qual dos separadores (tab pages) está activo e consoante o valor deste objecto executa 
        'codigo para um, outro ou 3 tabs
        Dim ultimaLinha As Integer
        Dim IdPerfil As Integer

        Select Case Me.TabControlRstUtilizadores.SelectedTab.Name.ToString
            Case "TabPage1RstUtilizadores"
                Dim MeuUtilizador As New Class_RstUtilizador
                'Criar um novo utilizadorAcrescentar
                MeuUtilizador.Login = "<Novo>"
                MeuUtilizador.Utilizador = "<Novo>" 'vai ser depois substituido pelo nome e login escolhidos pelo administrador
                ' The placeholder login and name "<Novo>" and profile ID 2 are what Novo receives.
                ' The edit boxes below are set to the same values, so a later Alterar sends them
                ' together with whatever the administrator types in.
                MeuUtilizador.IdPerfil = 2 'depois vai ser escolhido pelo administrados
                MeuUtilizador.Novo()
                Me.ListaUtilizadores()
                ' The new user is taken to be the row at index RowCount - 1 of the reloaded grid.
                ' That row is selected and its first cell made current.
                ultimaLinha = Me.DataGridViewRstUtilizadores.RowCount
                Me.DataGridViewRstUtilizadores.Rows(ultimaLinha - 1).Selected = True
                Me.DataGridViewRstUtilizadores.CurrentCell = Me.DataGridViewRstUtilizadores.Rows(ultimaLinha - 1).Cells(0)
                'limpar conteudo campos
                Me.TextBoxRstNomeUtilizador.Text = "<Novo>"
                Me.TextBoxRstLogin.Text = "<Novo>"
                Me.ComboBoxRstIDPerfil.Text = 2
                Me.TextBoxRstIDEticadata.Text = 0
                Me.ComboBoxRstLingua.Text = ""
                Me.TextBoxRstPassword.Text = ""
                Me.TextBoxRstEmail.Text = ""
                Me.TextBoxRstTelefone.Text = ""
                Me.TextBoxRstTelemovel.Text = ""
                Me.TextBoxRstVoipUser.Text = ""
                Me.TextBoxRstVoipPassword.Text = ""
                Me.CheckBoxBln1001SuperUtilizador.Checked = False
                Exit Select

            ' Profile creation is three dependent steps: insert the profile, reload the list to
            ' learn its ID, then create and list its menu access rows with that ID.
            Case "TabPage2RstUtilizadores"
                'cria acesso menus associados
                Dim NovoPerfil As New Class_RstPerfil
                '========================================
                'PRIMEIRO CRIA O PERFIL NA TABELA DOS PERFIS
                '========================================
                NovoPerfil.NomePerfil = "<Novo>"
                NovoPerfil.Activo = True
                NovoPerfil.Novo()
                Me.ListaPerfis()
                'Obtem opontador da ultima linha na coleção da Grid
                ultimaLinha = Me.DataGridViewRstPerfis.RowCount
                'selecciona a última linha
                Me.DataGridViewRstPerfis.Rows(ultimaLinha - 1).Selected = True

                'Recupera o Id do perfil selecionado
                IdPerfil = Me.DataGridViewRstPerfis.SelectedRows(0).Cells("IntT1003IdPerfil").Value
                '========================================
                'Depois cria os acessos menus associados
                Dim NovoAcesso As New Class_RstMenus
                ' Class_RstMenus.Cria receives the new profile's ID before listaMenus reads rows
                ' for that ID, so the grid shows what Cria produced.
                NovoAcesso.Cria(IdPerfil)
                'Para um dado IdPerfil Lista os menus existentes
                Me.listaMenus(IdPerfil)
                Me.DataGridViewRstPerfis.CurrentCell = Me.DataGridViewRstPerfis.Rows(ultimaLinha - 1).Cells(0)
                ' The profile ID combo is refilled from the grid so the new profile can be
                ' assigned to a user.
                Call Me.PreenchecomboPerfis()
                Exit Select
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Deletes the current user or profile of the active tab after a Yes/No confirmation. Only a
    ''' Yes answer calls Remove.
    ''' </summary>
    Private Sub ButtonRstRemover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstRemover.Click
        Dim MeuIDUtilizador As Integer
        Dim RspDelete As String
        Select Case Me.TabControlRstUtilizadores.SelectedTab.Name.ToString
            Case "TabPage1RstUtilizadores"
                MeuIDUtilizador = Me.DataGridViewRstUtilizadores.CurrentRow.Cells("IntT1001IdUtilizador").Value
                Dim Remover As New Class_RstUtilizador
                RspDelete = MsgBox("Confirma a remoção do utilizador" & Me.DataGridViewRstUtilizadores.CurrentRow.Cells("StrT1001Utilizador").Value, MsgBoxStyle.YesNo, "Remoção de Utilizador!")
                If RspDelete = vbYes Then
                    Remover.IdUtilizador = MeuIDUtilizador
                    Remover.Remove()
                    ' The users list is reloaded only after a confirmed removal.
                    Me.ListaUtilizadores()
                End If
                Exit Select
            Case "TabPage2RstUtilizadores"
                Dim IDPerfil As Integer = Me.DataGridViewRstPerfis.CurrentRow.Cells("IntT1003IdPerfil").Value
                Dim RemoverPerfil As New Class_RstPerfil
                RspDelete = MsgBox("Confirma a remoção do perfil " & Me.DataGridViewRstPerfis.CurrentRow.Cells("StrT1003NomePerfil").Value, MsgBoxStyle.YesNo, "Remoção de Perfil")
                If RspDelete = vbYes Then
                    RemoverPerfil.IdPerfil = IDPerfil
                    RemoverPerfil.Remove()
                End If
                ' ListaPerfis runs whether or not the removal was confirmed.
                Me.ListaPerfis()
            Case Else

        End Select
    End Sub

    Private Sub ButtonRstFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstFechar.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the active tab's record only when the password box equals the confirmation box. For
    ''' example, "abc" against "ab" saves nothing, shows a message and clears the confirmation box.
    ''' Two empty boxes match, which lets the profiles tab save without typing a password.
    ''' </summary>
    Private Sub ButtonRstAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstAlterar.Click

        If Me.TextBoxRstPassword.Text = Me.TextBoxPasswordcheck.Text Then
            Dim Validacao As Integer
            Dim IdUtilizador As Integer
            Dim RowUtilizador As Integer
            Select Case Me.TabControlRstUtilizadores.SelectedTab.Name.ToString
                Case "TabPage1RstUtilizadores"

                    ' On the users tab, a No answer leaves the database and grid unchanged.
                    Validacao = MsgBox("Confirma as alterações?", MsgBoxStyle.YesNo, "Validação")

                    If Validacao = vbYes Then

                        'para gravar alterações na tabela Utilizadores

                        Dim Altera_Utilizador As New Class_RstUtilizador
                        IdUtilizador = Me.DataGridViewRstUtilizadores.CurrentRow.Cells("IntT1001IdUtilizador").Value

                        If Not IsDBNull(IdUtilizador) Then Altera_Utilizador.IdUtilizador = IdUtilizador
                        ' The row index is stored before ListaUtilizadores rebinds the grid, so
                        ' the same position can be made current again afterwards.
                        RowUtilizador = Me.DataGridViewRstUtilizadores.CurrentCell.RowIndex
                        Altera_Utilizador.Utilizador = Me.TextBoxRstNomeUtilizador.Text
                        Altera_Utilizador.Login = Me.TextBoxRstLogin.Text
                        ' An empty profile box stops the save with a message. Otherwise CInt
                        ' converts the text, so it must hold a whole number such as "2".
                        If Me.ComboBoxRstIDPerfil.Text = "" Then
                            MsgBox("Preencha o Perfil", MsgBoxStyle.Critical, "Validação")
                            Exit Sub
                        Else
                            Altera_Utilizador.IdPerfil = CInt(Me.ComboBoxRstIDPerfil.Text)
                        End If

                        ' An empty second ID box is saved as 0 rather than converted.
                        If Me.TextBoxRstIDEticadata.Text = "" Then
                            Altera_Utilizador.IdEticadata = 0
                        Else
                            Altera_Utilizador.IdEticadata = CInt(Me.TextBoxRstIDEticadata.Text)
                        End If

                        Altera_Utilizador.Lingua = Me.ComboBoxRstLingua.Text
                        Altera_Utilizador.Password = Me.TextBoxRstPassword.Text
                        Altera_Utilizador.Utilizador = Me.TextBoxRstNomeUtilizador.Text


                        Altera_Utilizador.Email = Me.TextBoxRstEmail.Text
                        Altera_Utilizador.Telefone = Me.TextBoxRstTelefone.Text
                        Altera_Utilizador.Telemovel = Me.TextBoxRstTelemovel.Text
                        Altera_Utilizador.VoipUser = Me.TextBoxRstVoipUser.Text
                        Altera_Utilizador.VoipPassword = Me.TextBoxRstVoipPassword.Text
                        Altera_Utilizador.SuperUtilizador = Me.CheckBoxBln1001SuperUtilizador.Checked

                        'regravar tabela utilizadores

                        Altera_Utilizador.Altera()
                        ' After Altera, the list is reloaded, the saved index reselected, and
                        ' editar called for the same user.
                        Me.ListaUtilizadores()
                        Me.DataGridViewRstUtilizadores.CurrentCell = Me.DataGridViewRstUtilizadores.Rows(RowUtilizador).Cells(0)
                        Me.DataGridViewRstUtilizadores.Rows(RowUtilizador).Selected = True
                        Altera_Utilizador.editar()

                    End If
                ' On the profiles tab, the row is saved, the list reloaded and the position
                ' restored. GravaAcessosMenus then saves every menu row's Activo flag, so menu
                ' access is written here as well, the same steps as GravaPerfil(True) plus setting
                ' CurrentCell.
                Case "TabPage2RstUtilizadores"

                    'grava registo PERFIL

                    'nota: não gravo acesso menus, essa acção é no evento da alteração da CELULA
                    '=====================================
                    Dim UnPerfil As New Class_RstPerfil
                    Dim IdPerfil As Integer
                    Dim PosicaoRegistoSelected As Integer
                    IdPerfil = Me.DataGridViewRstPerfis.CurrentRow.Cells("IntT1003Idperfil").Value

                    If Not IsDBNull(IdPerfil) Then
                        UnPerfil.IdPerfil = IdPerfil
                        UnPerfil.NomePerfil = Me.DataGridViewRstPerfis.CurrentRow.Cells("StrT1003Nomeperfil").Value
                        UnPerfil.Activo = Me.DataGridViewRstPerfis.CurrentRow.Cells("BitT1003activo").Value
                        UnPerfil.Alterar()
                    End If

                    PosicaoRegistoSelected = Me.DataGridViewRstPerfis.CurrentRow.Index
                    Me.ListaPerfis()
                    Me.DataGridViewRstPerfis.Rows(PosicaoRegistoSelected).Selected = True
                    Me.DataGridViewRstPerfis.CurrentCell = Me.DataGridViewRstPerfis.Rows(PosicaoRegistoSelected).Cells(0)
                    'grava ACESSOS associados
                    GravaAcessosMenus(IdPerfil)
                    ' The confirmation box is cleared on this path only; the users path leaves it
                    ' as typed.
                    Me.TextBoxPasswordcheck.Text = ""

                Case Else

            End Select
        Else
            MsgBox("Confirme a password!!")
            Me.TextBoxPasswordcheck.Text = ""
        End If


    End Sub



    Private Sub ButtonRstVerLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstVerLogs.Click
        Me.listaLogs()
    End Sub


    ''' <summary>
    ''' Detecta qual é o novo perfil sobre o qual se vai trabalhar e lista os respetivos menus associados
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataGridViewRstPerfis_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewRstPerfis.MouseClick
        Dim Novoperfil As Integer

        ' Rows whose ID cell is DBNull are skipped. Otherwise the menus grid is reloaded for the
        ' clicked profile, which is the profile that GravaAcessosMenus and SeleccionaTodosOsMenus
        ' then act on.
        If Not IsDBNull(Me.DataGridViewRstPerfis.CurrentRow.Cells("IntT1003Idperfil").Value) Then
            Novoperfil = Me.DataGridViewRstPerfis.CurrentRow.Cells("IntT1003Idperfil").Value
            Me.listaMenus(Novoperfil)
        End If

    End Sub

    ''' <summary>
    ''' detectou uma modificação no perfil, e por isso grava apenas o Perfil (Parametro=False)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridViewRstPerfis_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewRstPerfis.CellValueChanged
        ' Runs for each committed cell change in the profiles grid. It saves only the profile row,
        ' with no menu access and no reload.
        Me.GravaPerfil(False)
    End Sub

    Private Sub DataGridViewRstUtilizadores_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewRstUtilizadores.SelectionChanged
        Dim UnUtilizador As New Class_RstUtilizador
        Dim IdUtilizador As Integer
        ' Returns when there is no current row, for example when the users grid is empty.
        ' Otherwise the selected user's ID is passed to Class_RstUtilizador.editar.
        If IsNothing(Me.DataGridViewRstUtilizadores.CurrentRow) Then Exit Sub
        IdUtilizador = Me.DataGridViewRstUtilizadores.CurrentRow.Cells("IntT1001IdUtilizador").Value
        UnUtilizador.IdUtilizador = IdUtilizador
        UnUtilizador.editar()
    End Sub

    ''' <summary>
    ''' Lista os perfis cadastrados no combo de alteração do utilizador
    ''' </summary>
    ''' <remarks></remarks>
    Sub PreenchecomboPerfis()
        ' Copies the first column of every profiles grid row into the ID combo. That column is
        ' IntT1003IdPerfil because the profiles SELECT lists it first.
        Dim Linhas As Integer = 0
        If Me.DataGridViewRstPerfis.Rows.Count > 0 Then
            Me.ComboBoxRstIDPerfil.Items.Clear()
            While Linhas < Me.DataGridViewRstPerfis.Rows.Count
                Me.ComboBoxRstIDPerfil.Items.Add(Me.DataGridViewRstPerfis.Rows(Linhas).Cells(0).Value)
                Linhas = Linhas + 1
            End While
        Else
            ' With an empty grid, the method returns before Clear, so the combo keeps its existing
            ' items.
            Exit Sub
        End If


    End Sub

    Private Sub ButtonRstCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstCheckAll.Click
        Me.SeleccionaTodosOsMenus(True)
    End Sub

    Private Sub ButtonRstUncheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstUncheckAll.Click
        Me.SeleccionaTodosOsMenus(False)
    End Sub
    ''' <summary>
    ''' correcção da parametrização dos acessos aos menus associados ao perfil de um utilizador.
    ''' </summary>
    ''' <param name="valor">valor booleano a atribuir ao acesso</param>
    ''' <remarks></remarks>
    Sub SeleccionaTodosOsMenus(ByVal valor As Boolean)
        Dim Linhas As Integer = 0
        If Me.DataGridViewRstMenus.Rows.Count > 0 Then
            ' Uses the same bound as GravaAcessosMenus, stopping before the last row, so the rows
            ' changed here are the rows that method saves. For example, with 4 rows it sets
            ' indices 0 to 2.
            While Linhas < Me.DataGridViewRstMenus.Rows.Count - 1
                ' Only grid cells change here. The database is written when Alterar on the
                ' profiles tab calls GravaAcessosMenus.
                Me.DataGridViewRstMenus.Rows(Linhas).Cells("BitT1002Activo").Value = valor
                Linhas = Linhas + 1
            End While
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Recria os acessos aos menus de um Perfil
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonRstListaTodosMenus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstListaTodosMenus.Click
        Dim IdPerfil As Integer
        Dim ReAcessoMenu As New Class_RstMenus
        ' The ID and name come from the profiles grid's current row and are read before the
        ' confirmation, whose text names the profile.
        IdPerfil = Me.DataGridViewRstPerfis.CurrentRow.Cells("IntT1003Idperfil").Value
        Dim Nomeperfil As String = Me.DataGridViewRstPerfis.CurrentRow.Cells("StrT1003Nomeperfil").Value
        Dim Repostaconfirma As Integer = MsgBox("Confirma o reset dos menus associados ao presente perfil: " & Nomeperfil & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Reset dos Acessos aos menus")
        If Repostaconfirma = vbYes Then
            If Not IsDBNull(IdPerfil) Then
                ' Remove runs before Cria for the same ID, and listaMenus runs last, so the grid
                ' shows the access rows as they stand after both calls.
                ReAcessoMenu.Remove(IdPerfil)
                ReAcessoMenu.Cria(IdPerfil)
                'Para um dado IdPerfil Lista os menus existentes
                Me.listaMenus(IdPerfil)
            End If
        End If

    End Sub


    Private Sub DataGridViewRstPerfis_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewRstPerfis.CellContentClick

    End Sub

End Class

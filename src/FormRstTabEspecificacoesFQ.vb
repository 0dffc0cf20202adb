' A Windows form for browsing and editing rows of USR_Galranex_T2016_EspecificacoesFQ, where each
' row pairs a lot-type code and a parameter with minimum and maximum values, observations and a
' flag. The navigation buttons find the lowest or highest IntId, or step by one from the Id shown,
' and CarregaId copies that row into the controls. TextBoxId is the shared state: when it is
' empty, saving inserts a new row; otherwise saving updates the row with that Id, and deleting
' removes it. Each database method opens and closes its own connection from
' Class_RstGlobais.conecçao. The two combo lists are reloaded from the database each time they
' drop down.
#Region "Imports"

Imports System.Data.SqlClient
Imports Eticadata.Platinum.modGeralII
Imports System.Math


#End Region


Public Class FormRstTabEspecificacoesFQ

    ''' <summary>
    ''' Consulta qual o Ultimo Id da tabela
    ''' </summary>
    ''' <param name="Id">M.P.IdTabela</param>
    ''' <remarks></remarks>
    Private Sub ConsultaUltimoId(ByRef Id As Integer)
        Try
            Dim cmd As SqlCommand
            Dim cn As SqlConnection

            cn = New SqlConnection(Class_RstGlobais.conecçao)
            cn.Open()

            ' Descending order makes the first row read the highest IntId; on an empty table Read
            ' returns False, the read below throws into the empty catch, and Id keeps the caller's
            ' value (0 for a fresh Dim).
            cmd = New SqlCommand("select  Intid from USR_Galranex_T2016_EspecificacoesFQ  order  by IntId DESC ", cn)
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            reader.Read()
            Try
                Id = reader("IntId")
            Catch ex As Exception

            End Try

            ' Resets the main form's progress bar after the query.
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            reader.Close()
            cn.Close()

        Catch ex As Exception
            MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' consulta qual o primeiro id da tabela
    ''' </summary>
    ''' <param name="Id">M.P.IdTabela</param>
    ''' <remarks></remarks>
    Private Sub ConsultaPrimeiroId(ByRef Id As Integer)
        Try
            Dim cmd As SqlCommand
            Dim cn As SqlConnection

            cn = New SqlConnection(Class_RstGlobais.conecçao)
            cn.Open()

            ' Ascending order makes the first row read the lowest IntId; an empty table leaves Id
            ' unchanged, as in ConsultaUltimoId.
            cmd = New SqlCommand("select  Intid from USR_Galranex_T2016_EspecificacoesFQ  order  by IntId  ", cn)
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            reader.Read()
            Try
                Id = reader("IntId")
            Catch ex As Exception

            End Try

            FormRst0Principal.ToolStripProgressBar1.Value = 0
            reader.Close()
            cn.Close()

        Catch ex As Exception
            MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' carraga no form os dados com base no Id 
    ''' </summary>
    ''' <param name="Id">Numero do Id Para Fazer Carregamento do Form</param>
    ''' <remarks></remarks>
    Private Sub CarregaId(ByVal Id As Integer)
        Try
            Dim cmd As SqlCommand
            Dim cn As SqlConnection

            cn = New SqlConnection(Class_RstGlobais.conecçao)
            cn.Open()

            ' Id is an Integer, so the concatenated text can only be digits; when no row has this
            ' IntId, Read returns False and each field read below throws into its own catch, so
            ' the outer catch is not reached.
            cmd = New SqlCommand("select  * from USR_Galranex_T2016_EspecificacoesFQ  where IntId = " & Id & "", cn)
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            reader.Read()

            Try
                ' A NULL column comes back as DBNull, which cannot be converted to String; the
                ' catch then puts the default shown into the control.
                ComboBoxParametro.Text = reader("StrParametro")
            Catch ex As Exception
                ComboBoxParametro.Text = ""
            End Try
            Try
                ' A missing row shows this marker; for example, stepping from Id 5 towards a last
                ' Id of 7 when row 6 was deleted leaves TextBoxId at 6, this text in the product
                ' type, and the other fields blank.
                ComboBoxTipoProduto.Text = reader("StrCodTipoLote")
            Catch ex As Exception
                ComboBoxTipoProduto.Text = "####  Eliminado  ####"
            End Try
            Try
                ' The empty catch leaves TextBoxId as the caller set it, so after a missing row
                ' the form still points at that Id.
                TextBoxId.Text = reader("IntId")
            Catch ex As Exception

            End Try

            Try
                TextBoxMin.Text = reader("FltValorMin")
            Catch ex As Exception
                TextBoxMin.Text = ""
            End Try
            Try
                TextBoxMax.Text = reader("FltValorMax")
            Catch ex As Exception
                TextBoxMax.Text = ""
            End Try
            Try
                TextBoxObs.Text = reader("StrObs")
            Catch ex As Exception
                TextBoxObs.Text = ""
            End Try
            Try
                ' BitBA is converted to Boolean; NULL falls back to unchecked.
                CheckBox1.Checked = reader("BitBA")
            Catch ex As Exception
                CheckBox1.Checked = False
            End Try


            FormRst0Principal.ToolStripProgressBar1.Value = 0

            reader.Close()
            cn.Close()



        Catch ex As Exception
            ' Nothing of the record was read: the form is cleared, so a save cannot write the
            ' fields of another record under this Id.
            LimpaForm()
        End Try
    End Sub

    ''' <summary>
    ''' limpa dados do formulario
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LimpaForm()
        TextBoxId.Text = ""
        ComboBoxTipoProduto.Text = ""
        TextBoxObs.Text = ""
        TextBoxMax.Text = ""
        ComboBoxParametro.Text = ""
        TextBoxMin.Text = ""

        CheckBox1.Checked = False

    End Sub
    ''' <summary>
    ''' Carrega os produtos 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CarregaComboboxTiposProduto()
        ' Clearing first keeps repeated drop-downs from piling up duplicate entries.
        ComboBoxTipoProduto.Items.Clear()
        Try
            Dim cmd As SqlCommand
            Dim cn As SqlConnection
            cn = New SqlConnection(Class_RstGlobais.conecçao)
            cn.Open()
            cmd = New SqlCommand("select  StrCodigo from USR_Galranex_T2015_QualidadeTiposLote order by StrCodigo ", cn)
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            ' The outer loop walks every result set the reader returns; this single SELECT yields
            ' one set, so it makes one pass.
            Do
                While reader.Read()
                    ' A NULL code is still added, as an empty string entry.
                    Dim num As String = String.Empty
                    Try
                        num = reader("StrCodigo")

                    Catch ex As Exception

                    End Try

                    ComboBoxTipoProduto.Items.Add(num)

                End While
            Loop While reader.NextResult()
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            reader.Close()
            cn.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Carrega os parametros do tipo de produto
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CarregaComboboxParametro()
        ' The list is rebuilt from scratch on each call, so it follows the product type chosen at
        ' that moment.
        ComboBoxParametro.Items.Clear()
        Try
            Dim cmd As SqlCommand
            Dim cn As SqlConnection
            cn = New SqlConnection(Class_RstGlobais.conecçao)
            cn.Open()
            cmd = New SqlCommand("select  StrParametro from USR_LorraVia_View_ParametrosPorProduto where StrCodigo= @StrCodigo order by StrParametro ", cn)
            ' Only rows whose StrCodigo equals the product type text are listed, so a product type
            ' must be picked before this list is useful.
            cmd.Parameters.AddWithValue("@StrCodigo", ComboBoxTipoProduto.Text)
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            Do
                While reader.Read()
                    Dim num As String = String.Empty
                    Try
                        num = reader("StrParametro")

                    Catch ex As Exception

                    End Try

                    ComboBoxParametro.Items.Add(num)

                End While
            Loop While reader.NextResult()
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            reader.Close()
            cn.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click





        ' Both text checks run before any conversion, so a save with no parameter or no product
        ' type never reaches the database.
        If ComboBoxParametro.Text = "" Then
            MsgBox("Nao inseriu o Parametro, P.F. insira e volte a gravar.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If


        If ComboBoxTipoProduto.Text = "" Then
            MsgBox("Nao inseriu a Produto , P.F. insira e volte a gravar.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If


        ' An empty Id means the form holds a new record, so an INSERT is done; any other Id
        ' becomes an UPDATE of that row.
        If TextBoxId.Text = "" Then

            Dim Linhas_alteradas As Integer
            Dim cn As New SqlConnection(Class_RstGlobais.conecçao)
            Try
                Dim cmd As New SqlCommand
                cmd.CommandText = "insert into USR_Galranex_T2016_EspecificacoesFQ (StrParametro,StrCodTipoLote,FltValorMin,FltValorMax,StrObs,BitBA) values(@StrParametro,@StrCodTipoLote,@FltValorMin,@FltValorMax,@StrObs,@BitBA)"
                cmd.Parameters.AddWithValue("@StrParametro", ComboBoxParametro.Text)
                cmd.Parameters.AddWithValue("@StrCodTipoLote", ComboBoxTipoProduto.Text)
                ' CDbl uses the current culture, so "1,5" or "1.5" is read according to the
                ' regional settings; empty or non-numeric text throws, the catch shows the
                ' message, and nothing is saved.
                cmd.Parameters.AddWithValue("@FltValorMin", CDbl(TextBoxMin.Text))
                cmd.Parameters.AddWithValue("@FltValorMax", CDbl(TextBoxMax.Text))
                cmd.Parameters.AddWithValue("@StrObs", TextBoxObs.Text)
                ' CheckState gives 0 for Unchecked and 1 for Checked.
                cmd.Parameters.AddWithValue("@BitBA", CInt(CheckBox1.CheckState))
                cmd.Connection = cn
                cn.Open()
                cmd.ExecuteNonQuery()
                ' The log receives the command text, which holds the parameter placeholders rather
                ' than the values written.
                Linhas_alteradas = InsereNoLog(True, cmd.CommandText, False)
                cn.Close()
            Catch ex As Exception
                MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
                cn.Close()
                Exit Sub
            End Try
            Dim Id As Integer
            ' The highest IntId is taken as the new row's Id, which matches only when the inserted
            ' row received the largest IntId.
            ConsultaUltimoId(Id)
            TextBoxId.Text = Id

        Else
            Dim Linhas_alteradas As Integer
            Dim cn As New SqlConnection(Class_RstGlobais.conecçao)
            Try
                Dim cmd As New SqlCommand
                cmd.CommandText = "Update USR_Galranex_T2016_EspecificacoesFQ set StrParametro=@StrParametro,StrCodTipoLote= @StrCodTipoLote,FltValorMin= @FltValorMin,FltValorMax=@FltValorMax, StrObs=@StrObs, BitBA=@BitBA   where IntId = @IntId"
                cmd.Parameters.AddWithValue("@StrParametro", ComboBoxParametro.Text)
                cmd.Parameters.AddWithValue("@StrCodTipoLote", ComboBoxTipoProduto.Text)
                cmd.Parameters.AddWithValue("@FltValorMin", CDbl(TextBoxMin.Text))
                cmd.Parameters.AddWithValue("@FltValorMax", CDbl(TextBoxMax.Text))
                cmd.Parameters.AddWithValue("@StrObs", TextBoxObs.Text)
                cmd.Parameters.AddWithValue("@BitBA", CInt(CheckBox1.CheckState))
                ' The row to update is picked by the Id shown; the other columns are overwritten
                ' with the current control values.
                cmd.Parameters.AddWithValue("@IntId", TextBoxId.Text)
                cmd.Connection = cn
                cn.Open()
                cmd.ExecuteNonQuery()
                Linhas_alteradas = InsereNoLog(True, cmd.CommandText, False)
                cn.Close()
            Catch ex As Exception
                MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
                cn.Close()
                Exit Sub
            End Try

        End If
        ' After a successful save the form is cleared, so the next save starts as an insert; the
        ' failure paths exit before this and keep the entered data.
        LimpaForm()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Clearing also empties TextBoxId, so the next save inserts rather than updates.
        LimpaForm()


    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Steps to the next Id; an empty form jumps to the last row instead.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim Id As Integer
        ConsultaUltimoId(Id)

        If TextBoxId.Text = "" Then
            CarregaId(Id)

        Else
            Dim IdForm As Integer
            IdForm = TextBoxId.Text
            ' Stops at the highest IntId; for example, with Id 4 shown and a last Id of 7, the
            ' form moves to 5, while with Id 7 shown nothing changes.
            If IdForm < Id Then
                TextBoxId.Text = IdForm + 1
                CarregaId(CInt(TextBoxId.Text))
            End If
        End If


    End Sub

    ''' <summary>
    ''' Jumps straight to the row with the highest IntId.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Id As Integer
        ConsultaUltimoId(Id)
        CarregaId(Id)


    End Sub

    ''' <summary>
    ''' Steps to the previous Id; an empty form jumps to the first row instead.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Id As Integer
        ConsultaPrimeiroId(Id)


        If TextBoxId.Text = "" Then
            CarregaId(Id)

        Else
            Dim IdForm As Integer
            IdForm = TextBoxId.Text
            ' Stops at the lowest IntId; for example, with Id 3 shown and a first Id of 1, the
            ' form moves to 2.
            If IdForm > Id Then
                TextBoxId.Text = IdForm - 1
                CarregaId(CInt(TextBoxId.Text))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Jumps straight to the row with the lowest IntId.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Id As Integer
        ConsultaPrimeiroId(Id)
        CarregaId(Id)
    End Sub

    ''' <summary>
    ''' Deletes the row whose Id is shown, but only after the user answers Yes.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim response As Integer
        response = MessageBox.Show("Deseja Eliminar este Item? ", "Edição Tabelas", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If response = DialogResult.Yes Then
            Dim Linhas_alteradas As Integer
            Dim cn As New SqlConnection(Class_RstGlobais.conecçao)
            Try
                Dim cmd As New SqlCommand
                cmd.CommandText = "Delete from USR_Galranex_T2016_EspecificacoesFQ where IntId = @IntId"
                ' The Id comes from TextBoxId as text, so the row removed is the one shown, not
                ' one chosen elsewhere.
                cmd.Parameters.AddWithValue("@IntId", TextBoxId.Text)
                cmd.Connection = cn
                cn.Open()
                cmd.ExecuteNonQuery()
                Linhas_alteradas = InsereNoLog(True, cmd.CommandText, False)
                cn.Close()
            Catch ex As Exception

                MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
                cn.Close()
                Exit Sub
            End Try
            ' Clearing after the delete leaves no stale Id that a later save could use for an
            ' update.
            LimpaForm()
        Else
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' The parameter list is reloaded on every drop-down, filtered by the product type in place at
    ''' that moment.
    ''' </summary>
    Private Sub ComboBoxParametro_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxParametro.DropDown
        CarregaComboboxParametro()

    End Sub

    ''' <summary>
    ''' The product type list is reloaded on every drop-down, so codes added elsewhere appear
    ''' without reopening the form.
    ''' </summary>
    Private Sub ComboBoxTipoProduto_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipoProduto.DropDown
        CarregaComboboxTiposProduto()
    End Sub
End Class

' Records quality analysis results per product type and lot in SQL Server tables through a Windows
' form. The user picks a product type, whose first four characters act as its code in every query,
' then a lot and a parameter, and each pick reloads the dependent combo boxes, labels and grids,
' opening one connection per query. LabelIdAnalise carries the current analysis header id between
' methods: "0" means no header is chosen, so saving a parameter first inserts a header and then
' its line. Clicking an analysis row sets that id, and the parameters grid reads its lines from
' whatever id the label holds.
Imports System.Data.SqlClient
Imports Eticadata.Platinum

Public Class FormRst2QualidadeBA


    ''' <summary>
    ''' Opens maximized; lists and grids are filled only later, as the user opens the combo boxes.
    ''' </summary>
    Private Sub FormRst2QualidadeBA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub ButtonFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFechar.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' Fills the product type combo with "code - description" items in code order. The other
    ''' methods recover the code by taking the first four characters of this text, so codes are
    ''' expected to be four characters long. Any failure leaves the list empty without a message,
    ''' because the outer Catch swallows the exception.
    ''' </summary>
    Private Sub CarregaListaProdutos()
        ComboBoxTipoProduto.Items.Clear()
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  StrCodigo, StrDescricao from USR_Galranex_T2015_QualidadeTiposLote order by StrCodigo ", cnSql)
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            ' The outer loop walks every result set the command returns; a single SELECT returns
            ' one, so it runs once.
            Do
                Do While sqlRDR.Read() = True
                    Dim codExtra As String = String.Empty
                    Dim codDescricao As String = String.Empty

                    Try
                        ' A NULL column cannot convert to String, so the Catch keeps the empty
                        ' default and the item is still added, e.g. " - Description".
                        codExtra = sqlRDR.Item("StrCodigo")
                    Catch ex As Exception

                    End Try

                    Try
                        codDescricao = sqlRDR.Item("StrDescricao")
                    Catch ex As Exception

                    End Try
                    ComboBoxTipoProduto.Items.Add(codExtra & " - " & codDescricao)
                Loop
            Loop While sqlRDR.NextResult() = True
            ' Resets the main form's progress bar after the load, as every loader here does.
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Lists the distinct lots already analysed for the product type, in descending order. Produto
    ''' is the full combo text, and its first four characters are the code, e.g. "AB12 - Flour"
    ''' gives "AB12".
    ''' </summary>
    Private Sub CarregaListaLotes(ByVal Produto As String)
        ComboBoxLote.Items.Clear()
        Dim StrCodigo As String = String.Empty
        Try
            ' Strings.Left returns the whole string when it is shorter than four characters.
            StrCodigo = Strings.Left(Produto, 4)
        Catch ex As Exception

        End Try
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()

            Dim sqlCmmCmd As New SqlCommand("select distinct StrLote from USR_Galranex_M2019_QualidadeAnalisesLoteCab where StrCodTipoLote = @StrCodTipoLote order by StrLote DESC ", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@StrCodTipoLote", StrCodigo)
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            Do
                Do While sqlRDR.Read() = True
                    Dim Lote As String = String.Empty

                    Try
                        Lote = sqlRDR.Item("StrLote")
                    Catch ex As Exception

                    End Try

                    ComboBoxLote.Items.Add(Lote)
                Loop
            Loop While sqlRDR.NextResult() = True
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Shows the description, validity and lot mask for the selected product code, then refreshes
    ''' both grids. The caller already passes four characters, so Left leaves the value unchanged.
    ''' If several rows match, the labels end with the last row's values; if none match, they keep
    ''' their earlier text.
    ''' </summary>
    Private Sub CarregaDadosProduto(ByVal produto As String)
        Dim StrCodigo As String = String.Empty
        Try
            StrCodigo = Strings.Left(produto, 4)
        Catch ex As Exception

        End Try
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  StrDescricao, StrValidade, StrMascaraLote from USR_Galranex_T2015_QualidadeTiposLote where StrCodigo = @StrCodigo ", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@StrCodigo", StrCodigo)
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            Do
                Do While sqlRDR.Read() = True
                    Try
                        LabelDescricao.Text = sqlRDR.Item("StrDescricao")
                    Catch ex As Exception
                        LabelDescricao.Text = ""
                    End Try
                    Try
                        LabelValidade.Text = sqlRDR.Item("StrValidade")
                    Catch ex As Exception
                        LabelValidade.Text = ""
                    End Try
                    Try
                        LabelMascaraLote.Text = sqlRDR.Item("StrMascaraLote")
                    Catch ex As Exception
                        LabelMascaraLote.Text = ""
                    End Try
                Loop
            Loop While sqlRDR.NextResult() = True
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

        ' Both grids take the product code from ComboBoxTipoProduto.Text and the id from
        ' LabelIdAnalise, not from the argument, so the combo and the label must already hold the
        ' current selection.
        CarregaGrelhaAnalises()
        CarregaGrelhaParametrosPorAnalise()


    End Sub
    ''' <summary>
    ''' Lists, in alphabetical order, the parameters specified for the product code currently in the
    ''' combo.
    ''' </summary>
    Private Sub CarregaListaParametros()
        ComboBoxParametro.Items.Clear()
        Dim StrCodigo As String = String.Empty
        Try
            StrCodigo = Strings.Left(ComboBoxTipoProduto.Text, 4)
        Catch ex As Exception

        End Try
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  StrParametro from USR_Galranex_T2016_EspecificacoesFQ where StrCodTipoLote = @StrCodTipoLote order by StrParametro ", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@StrCodTipoLote", StrCodigo)
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            Do
                Do While sqlRDR.Read() = True
                    Dim StrParametro As String = String.Empty
                    Try
                        StrParametro = sqlRDR.Item("StrParametro")
                    Catch ex As Exception

                    End Try
                    ComboBoxParametro.Items.Add(StrParametro)
                Loop
            Loop While sqlRDR.NextResult() = True
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills the min, max and observation boxes for one parameter of the current product. If(...)
    ''' sends an empty string when parametro is Nothing. When no row matches, the boxes keep what
    ''' they showed before.
    ''' </summary>
    Private Sub CarregaValoresParametro(ByVal parametro As String)
        Dim StrCodigo As String = String.Empty
        Try
            StrCodigo = Strings.Left(ComboBoxTipoProduto.Text, 4)
        Catch ex As Exception

        End Try
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  FltValorMin, FltValorMax, StrObs from USR_Galranex_T2016_EspecificacoesFQ where StrCodTipoLote = @StrCodTipoLote and StrParametro = @StrParametro order by StrParametro ", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@StrCodTipoLote", StrCodigo)
            sqlCmmCmd.Parameters.AddWithValue("@StrParametro", If(parametro, String.Empty))
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            Do
                Do While sqlRDR.Read() = True
                    Try
                        ' A NULL limit throws on conversion and the Catch blanks the box, so a
                        ' missing limit shows empty rather than 0.
                        TextBoxMax.Text = sqlRDR.Item("FltValorMax")
                    Catch ex As Exception
                        TextBoxMax.Text = ""
                    End Try
                    Try
                        TextBoxMin.Text = sqlRDR.Item("FltValorMin")
                    Catch ex As Exception
                        TextBoxMin.Text = ""
                    End Try
                    Try
                        TextBoxObs.Text = sqlRDR.Item("StrObs")
                    Catch ex As Exception
                        TextBoxObs.Text = ""
                    End Try

                Loop
            Loop While sqlRDR.NextResult() = True
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Lists the analyses for the current product code and lot, newest first, showing each
    ''' date-time cut to its first 16 characters. ConsultaIdAnalize later matches on exactly this
    ''' text when a row is clicked. Rows whose bulletin flag is set are painted light green.
    ''' </summary>
    Private Sub CarregaGrelhaAnalises()
        DataGridViewListaAnalises.Rows.Clear()


        Dim StrCodigo As String = String.Empty
        Try
            StrCodigo = Strings.Left(ComboBoxTipoProduto.Text, 4)
        Catch ex As Exception

        End Try
        Dim StrAnalise As String = String.Empty
        Dim BitBA As Boolean = False
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  DataAnalise, BitBoletimAnalise from USR_LorraVia_View_ConsultaAnalises where StrCodTipoLote = @StrCodTipoLote and StrLote = @StrLote order by DataAnalise DESC", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@StrCodTipoLote", StrCodigo)
            sqlCmmCmd.Parameters.AddWithValue("@StrLote", ComboBoxLote.Text)
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            Do
                Do While sqlRDR.Read() = True
                    ' BitBA is reset for each row so that a NULL flag does not inherit the
                    ' previous row's colour; StrAnalise instead gets its reset from its own Catch.
                    BitBA = False
                    Try
                        ' Left converts the date value to text first, so the cut depends on that
                        ' text form; e.g. a 19-character "dd/MM/yyyy HH:mm:ss" string loses its
                        ' last colon and the seconds.
                        StrAnalise = Strings.Left(sqlRDR.Item("DataAnalise"), 16)
                    Catch ex As Exception
                        StrAnalise = ""

                    End Try
                    Try
                        BitBA = sqlRDR.Item("BitBoletimAnalise")
                    Catch ex As Exception
                        BitBA = False
                    End Try
                    DataGridViewListaAnalises.Rows.Add(New Object() {StrAnalise})
                    ' Count - 2 is the row just added while the grid keeps its blank new-row entry
                    ' last: after the first Add, Count is 2 and index 0 is made read-only.
                    DataGridViewListaAnalises.Rows(DataGridViewListaAnalises.Rows.Count - 2).ReadOnly = True
                    If BitBA = True Then
                        DataGridViewListaAnalises.Rows(DataGridViewListaAnalises.Rows.Count - 2).DefaultCellStyle.BackColor = Color.LightGreen
                    End If

                Loop
            Loop While sqlRDR.NextResult() = True
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Lists the lines of the analysis whose id is in LabelIdAnalise, ordered by parameter code
    ''' descending. While the label reads "0", it asks for lines of header id 0.
    ''' </summary>
    Private Sub CarregaGrelhaParametrosPorAnalise()
        DataGridViewListaParametrosAnalise.Rows.Clear()


        Dim StrCodigo As String = String.Empty
        Try
            StrCodigo = Strings.Left(ComboBoxTipoProduto.Text, 4)
        Catch ex As Exception

        End Try
        Dim IntId As Integer
        Dim StrCodParam As String = String.Empty
        Dim StrDescricao As String = String.Empty
        Dim StrOBS As String = String.Empty

        Dim FltValor As Double
        Dim BitBA As Boolean = False
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  IntId, StrCodParametro,FltValor,StrDescricao,StrObs from USR_LorraVia_View_MovimentosAnaliseLinha where IntIdCab = @IntIdCab order by StrCodParametro DESC", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@IntIdCab", LabelIdAnalise.Text)
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            Do
                Do While sqlRDR.Read() = True
                    BitBA = False
                    FltValor = 0
                    StrDescricao = String.Empty
                    StrOBS = String.Empty

                    ' These variables are declared outside the loop. Value, description and
                    ' observations are reset per row, so a NULL one shows empty (0 for the value).
                    Try
                        ' IntId and StrCodParam are not reset per row, so a failed read here
                        ' repeats the previous row's value.
                        IntId = sqlRDR.Item("IntId")
                    Catch ex As Exception

                    End Try
                    Try
                        StrCodParam = sqlRDR.Item("StrCodParametro")
                    Catch ex As Exception

                    End Try

                    Try
                        FltValor = sqlRDR.Item("FltValor")

                    Catch ex As Exception

                    End Try

                    Try
                        StrDescricao = sqlRDR.Item("StrDescricao")
                    Catch ex As Exception

                    End Try
                    Try
                        StrOBS = sqlRDR.Item("StrObs")
                    Catch ex As Exception

                    End Try

                    ' The order of this array must match the columns built by
                    ' LimpaGrelhaParametrosPorAnalise: Id, Parametro, Valor, Descrição, Obs.
                    DataGridViewListaParametrosAnalise.Rows.Add(New Object() {IntId, StrCodParam, FltValor, StrDescricao, StrOBS})

                    DataGridViewListaParametrosAnalise.Rows(DataGridViewListaParametrosAnalise.Rows.Count - 2).ReadOnly = True

                Loop
            Loop While sqlRDR.NextResult() = True
            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Finds the header id and bulletin flag of the analysis clicked in the grid. DataHora is the
    ''' 16-character text shown there. It is passed as the LIKE pattern with no wildcards added and
    ''' compared with DataAnalise for the current product code; the lot is not part of the filter.
    ''' </summary>
    Private Sub ConsultaIdAnalize(ByVal DataHora As String)
        Dim StrCodigo As String = String.Empty
        Try
            StrCodigo = Strings.Left(ComboBoxTipoProduto.Text, 4)
        Catch ex As Exception

        End Try
        Try

            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            cnSql.Open()
            Dim sqlCmmCmd As New SqlCommand("select  Intid, BitBoletimAnalise from USR_LorraVia_View_ConsultaAnalises where StrCodTipoLote = @StrCodTipoLote and DataAnalise like @DataAnalise ", cnSql)
            sqlCmmCmd.Parameters.AddWithValue("@StrCodTipoLote", StrCodigo)
            sqlCmmCmd.Parameters.AddWithValue("@DataAnalise", If(DataHora, String.Empty))
            Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
            ' Only the first row is read. If none matches, Item throws and the Catches set the id
            ' to "0" and clear the checkbox, so a later save would insert a new header.
            sqlRDR.Read()
            Try
                LabelIdAnalise.Text = sqlRDR.Item("IntId")
            Catch ex As Exception
                LabelIdAnalise.Text = "0"
            End Try
            Try
                CheckBoxBA.Checked = sqlRDR.Item("BitBoletimAnalise")
            Catch ex As Exception
                CheckBoxBA.Checked = False
            End Try

            FormRst0Principal.ToolStripProgressBar1.Value = 0
            sqlRDR.Close()
            cnSql.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs after a header insert: it stores the newest header id for the product code so that the
    ''' following line insert can reference it. It does nothing unless the label still reads "0",
    ''' and the first row of the descending order is the highest IntId for that code.
    ''' </summary>
    Private Sub CarregaUltimoIdAnalise()
        If LabelIdAnalise.Text = "0" Then
            Dim StrCodigo As String = String.Empty
            Try
                StrCodigo = Strings.Left(ComboBoxTipoProduto.Text, 4)
            Catch ex As Exception

            End Try
            Try

                Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
                cnSql.Open()
                Dim sqlCmmCmd As New SqlCommand("select  Intid from USR_Galranex_M2019_QualidadeAnalisesLoteCab where StrCodTipoLote = @StrCodTipoLote  order  by IntId DESC ", cnSql)
                sqlCmmCmd.Parameters.AddWithValue("@StrCodTipoLote", StrCodigo)
                Dim sqlRDR As SqlDataReader = sqlCmmCmd.ExecuteReader()
                sqlRDR.Read()

                Try
                    LabelIdAnalise.Text = sqlRDR.Item("IntId")
                Catch ex As Exception
                    LabelIdAnalise.Text = "0"
                End Try

                FormRst0Principal.ToolStripProgressBar1.Value = 0
                sqlRDR.Close()
                cnSql.Close()
            Catch ex As Exception

            End Try


        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the analysis grid with its single "Analise" column; clearing the columns also
    ''' removes every row.
    ''' </summary>
    Private Sub LimpaGrelhaAnalises()
        DataGridViewListaAnalises.Columns.Clear()
        DataGridViewListaAnalises.Columns.Add("Analise", "Analise")
        DataGridViewListaAnalises.Columns("Analise").Width = 100

    End Sub
    ''' <summary>
    ''' Rebuilds the five parameter columns; their order fixes where each value goes in the Rows.Add
    ''' call of CarregaGrelhaParametrosPorAnalise.
    ''' </summary>
    Private Sub LimpaGrelhaParametrosPorAnalise()
        DataGridViewListaParametrosAnalise.Columns.Clear()
        DataGridViewListaParametrosAnalise.Columns.Add("Id", "Id")
        DataGridViewListaParametrosAnalise.Columns.Add("Parametro", "Parametro")
        DataGridViewListaParametrosAnalise.Columns.Add("Valor", "Valor")
        DataGridViewListaParametrosAnalise.Columns.Add("Descrição", "Descrição")
        DataGridViewListaParametrosAnalise.Columns.Add("Obs", "Obs")

        DataGridViewListaParametrosAnalise.Columns("Id").Width = 40
        DataGridViewListaParametrosAnalise.Columns("Parametro").Width = 150
        DataGridViewListaParametrosAnalise.Columns("Valor").Width = 90
        DataGridViewListaParametrosAnalise.Columns("Descrição").Width = 250
        DataGridViewListaParametrosAnalise.Columns("Obs").Width = 250

    End Sub
    ''' <summary>
    ''' Clears the parameter entry fields; it runs after each saved line so the next parameter
    ''' starts blank.
    ''' </summary>
    Private Sub LimpaDadosParametro()
        ComboBoxParametro.Text = ""
        TextBoxValor.Text = ""
        TextBoxMax.Text = ""
        TextBoxMin.Text = ""
        TextBoxObs.Text = ""
        TextBoxDescricao.Text = ""
    End Sub
    ''' <summary>
    ''' Blanking the product and lot combos makes the next save stop at its first check until a
    ''' product is picked again.
    ''' </summary>
    Private Sub LimpaDadosProduto()
        LabelDescricao.Text = ""
        LabelMascaraLote.Text = ""
        LabelValidade.Text = ""
        ComboBoxTipoProduto.Text = ""
        ComboBoxLote.Text = ""
    End Sub

    ''' <summary>
    ''' Opening the dropdown reloads the product list and clears the selection, the parameter fields
    ''' and both grids. LabelIdAnalise goes back to "0", as in ButtonNova_Click: the analysis chosen
    ''' belongs to the product and lot it was chosen with.
    ''' </summary>
    Private Sub ComboBoxTipoProduto_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipoProduto.DropDown
        LabelIdAnalise.Text = "0"
        CarregaListaProdutos()
        LimpaDadosParametro()
        LimpaDadosProduto()
        LimpaGrelhaAnalises()
        LimpaGrelhaParametrosPorAnalise()
    End Sub

    ''' <summary>
    ''' The parameter list is reloaded each time the combo opens, so it follows the product
    ''' currently chosen.
    ''' </summary>
    Private Sub ComboBoxParametro_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxParametro.DropDown
        CarregaListaParametros()
    End Sub

    ''' <summary>
    ''' Lots are reloaded each time the combo opens, for the product currently shown.
    ''' </summary>
    Private Sub ComboBoxLote_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLote.DropDown
        CarregaListaLotes(ComboBoxTipoProduto.Text)
    End Sub

    Private Sub ComboBoxParametro_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxParametro.SelectedIndexChanged
        ' SelectedItem is an Object passed as the parameter text; it is Nothing when no item is
        ' selected.
        CarregaValoresParametro(ComboBoxParametro.SelectedItem)

    End Sub

    Private Sub ComboBoxTipoProduto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipoProduto.SelectedIndexChanged
        ' Choosing another product drops the current analysis id before the grids reload, so the
        ' parameters grid does not show lines from the previous product's analysis.
        LabelIdAnalise.Text = "0"
        CarregaDadosProduto(Strings.Left(ComboBoxTipoProduto.SelectedItem, 4))
    End Sub

    ''' <summary>
    ''' Saves one parameter value as an analysis line. It checks four required fields, then writes
    ''' the header: an insert when LabelIdAnalise is "0", otherwise an update of the header with
    ''' that id. The line is inserted under the label's id only after the header step succeeds; a
    ''' database error shows a message and stops before the next step.
    ''' </summary>
    Private Sub ButtonGravaParametro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGravaParametro.Click

        If ComboBoxTipoProduto.Text = "" Then
            MsgBox("Falta seleccionar o Tipo de Produto")
            Return

        End If
        If ComboBoxParametro.Text = "" Then
            MsgBox("Falta seleccionar o Tipo de Parametro")
            Return

        End If
        If ComboBoxLote.Text = "" Then
            MsgBox("Falta seleccionar o Lote")
            Return

        End If
        If TextBoxValor.Text = "" Then
            MsgBox("Falta seleccionar o Valor, Caso não Exista valor, p.f. insira 0")
            Return

        End If
        ' After an insert, CarregaUltimoIdAnalise must run before the line insert below, because
        ' the line takes its header id from the label.
        If LabelIdAnalise.Text = "0" Then
            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            Try
                Dim comando As New SqlCommand
                comando.CommandText = "insert into USR_Galranex_M2019_QualidadeAnalisesLoteCab (StrCodTipoLote,StrLote,DtmDataHora,StrDescricao,BitBoletimAnalise,StrResposnsavel) values(@StrCodTipoLote,@StrLote,@DtmDataHora,@StrDescricao,@BitBoletimAnalise,@StrResposnsavel)"
                comando.Parameters.AddWithValue("@StrCodTipoLote", Strings.Left(ComboBoxTipoProduto.Text, 4))
                comando.Parameters.AddWithValue("@StrLote", ComboBoxLote.Text)
                ' The timestamp is sent as text in month-day-year order with 24-hour time.
                comando.Parameters.AddWithValue("@DtmDataHora", Format(Now, "MM-dd-yyyy HH:mm:ss"))
                comando.Parameters.AddWithValue("@StrDescricao", LabelDescricao.Text)
                ' CheckState converts to 0 (unchecked), 1 (checked) or 2 (indeterminate) and is
                ' sent as that digit in text.
                comando.Parameters.AddWithValue("@BitBoletimAnalise", CStr(CInt(CheckBoxBA.CheckState)))
                comando.Parameters.AddWithValue("@StrResposnsavel", If(GlobalUtilizador, String.Empty))
                comando.Connection = cnSql
                cnSql.Open()
                comando.ExecuteNonQuery()
                ' InsereNoLog receives the SQL text with its placeholders, not the parameter
                ' values; its result is not used.
                Dim resultado As Int32 = InsereNoLog(True, comando.CommandText, False)
                cnSql.Close()

            Catch ex As Exception
                MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
                cnSql.Close()
                Return
            End Try
            CarregaUltimoIdAnalise()
        Else
            Dim cnSql As New SqlConnection(Class_RstGlobais.conecçao)
            Try
                Dim comando As New SqlCommand
                ' The update leaves DtmDataHora as first recorded and rewrites the other header
                ' fields from the form.
                comando.CommandText = "Update USR_Galranex_M2019_QualidadeAnalisesLoteCab set StrCodTipoLote=@StrCodTipoLote ,StrLote=@StrLote,StrDescricao=@StrDescricao,BitBoletimAnalise=@BitBoletimAnalise,StrResposnsavel=@StrResposnsavel where IntId = @IntId"
                comando.Parameters.AddWithValue("@StrCodTipoLote", Strings.Left(ComboBoxTipoProduto.Text, 4))
                comando.Parameters.AddWithValue("@StrLote", ComboBoxLote.Text)
                comando.Parameters.AddWithValue("@StrDescricao", LabelDescricao.Text)
                comando.Parameters.AddWithValue("@BitBoletimAnalise", CStr(CInt(CheckBoxBA.CheckState)))
                comando.Parameters.AddWithValue("@StrResposnsavel", If(GlobalUtilizador, String.Empty))
                ' The id is passed as the label's text.
                comando.Parameters.AddWithValue("@IntId", LabelIdAnalise.Text)
                comando.Connection = cnSql
                cnSql.Open()
                comando.ExecuteNonQuery()
                Dim resultado As Int32 = InsereNoLog(True, comando.CommandText, False)
                cnSql.Close()

            Catch ex As Exception
                MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
                cnSql.Close()
                Return
            End Try
        End If


        ' The line is inserted on a new connection after the header step has closed its own.
        Dim cnSqlLinha As New SqlConnection(Class_RstGlobais.conecçao)
        Try
            Dim comando As New SqlCommand
            comando.CommandText = "insert into USR_Galranex_M2020_QualidadeAnalisesLoteLin (IntIdCab,StrCodParametro,FltValor,StrDescricao,StrObs) values(@IntIdCab,@StrCodParametro,@FltValor,@StrDescricao,@StrObs)"
            comando.Parameters.AddWithValue("@IntIdCab", LabelIdAnalise.Text)
            comando.Parameters.AddWithValue("@StrCodParametro", ComboBoxParametro.Text)
            ' The typed value goes through modGeralII.DoubleToQuery before it is sent. An empty
            ' box was rejected above, so the user must type 0 when there is no value.
            comando.Parameters.AddWithValue("@FltValor", modGeralII.DoubleToQuery(TextBoxValor.Text))
            comando.Parameters.AddWithValue("@StrDescricao", TextBoxDescricao.Text)
            comando.Parameters.AddWithValue("@StrObs", TextBoxObs.Text)
            comando.Connection = cnSqlLinha
            cnSqlLinha.Open()
            comando.ExecuteNonQuery()
            Dim resultado As Int32 = InsereNoLog(True, comando.CommandText, False)
            cnSqlLinha.Close()

        Catch ex As Exception
            MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
            cnSqlLinha.Close()
            Return
        End Try

        ' Clearing the fields and reloading both grids shows the new line. The label keeps the
        ' header id, so further saves add lines to the same analysis.
        LimpaDadosParametro()
        CarregaGrelhaAnalises()
        CarregaGrelhaParametrosPorAnalise()
    End Sub

    ''' <summary>
    ''' Starts a new analysis: clears everything and sets the id to "0", so the next save inserts a
    ''' header.
    ''' </summary>
    Private Sub ButtonNova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNova.Click
        LimpaDadosParametro()
        LimpaDadosProduto()
        LimpaGrelhaAnalises()
        LimpaGrelhaParametrosPorAnalise()
        LabelIdAnalise.Text = "0"
    End Sub

    ''' <summary>
    ''' Uses the current row's Analise text to look up the header id, then loads the parameters grid
    ''' for that id; the lookup must come first because the grid reads the label.
    ''' </summary>
    Private Sub DataGridViewListaAnalises_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewListaAnalises.CellClick
        ConsultaIdAnalize(DataGridViewListaAnalises.CurrentRow.Cells("Analise").Value)
        CarregaGrelhaParametrosPorAnalise()

    End Sub

    ''' <summary>
    ''' Enter in the lot combo accepts a typed lot that is not in the list, and does the same as a
    ''' selection change.
    ''' </summary>
    Private Sub ComboBoxLote_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxLote.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' TextBoxStrLote shows the lot followed by the product code, e.g. lot "L01" with "AB12
            ' - Flour" gives "L01AB12".
            TextBoxStrLote.Text = ComboBoxLote.Text & Strings.Left(ComboBoxTipoProduto.Text, 4)
            LabelIdAnalise.Text = "0"
            CarregaGrelhaAnalises()
            CarregaGrelhaParametrosPorAnalise()
        End If
    End Sub

    ''' <summary>
    ''' Changing the lot resets the analysis id, so the analysis grid shows the new lot and the line
    ''' grid is queried for id 0 until an analysis is clicked.
    ''' </summary>
    Private Sub ComboBoxLote_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxLote.SelectedIndexChanged
        TextBoxStrLote.Text = ComboBoxLote.Text & Strings.Left(ComboBoxTipoProduto.Text, 4)
        LabelIdAnalise.Text = "0"
        CarregaGrelhaAnalises()
        CarregaGrelhaParametrosPorAnalise()
    End Sub

    Private Sub ButtonElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonElimina.Click

    End Sub
End Class

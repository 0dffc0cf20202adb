Imports System.Data.SqlClient

Partial Class FormRst1MovimentosArmazem

    ''' <summary>Fills the screen with the pallets in stock.</summary>
    Private Sub FormRst1MovimentosArmazem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' conecçao points at the company database, so the registry settings must already be
        ' loaded. The connection is opened only around Fill and closed again before binding.
        Dim thisConnection As New SqlConnection(Class_RstGlobais.conecçao)
        ' Only pallets with quantity left above zero are listed, ordered by item and then by SSCC.
        ' A pallet drawn down to zero drops out of the grid.
        Dim thisAdapter As New SqlDataAdapter(New SqlCommand("select strM2003IA_00_SSCC, strM2003ArtigoCodigo, strM2003ArtigoDescricao, strM2003IA_10_Lote, fltM2003QtdActual, strCodArmazem, StrM2003Localizacao " &
                                                             "from USR_Galranex_M2003_SSCC_Cab where fltM2003QtdActual > 0 order by strM2003ArtigoCodigo, strM2003IA_00_SSCC", thisConnection))
        Dim ds As New DataSet()
        Try
            thisConnection.Open()
            thisAdapter.Fill(ds, "Paletes")
            thisConnection.Close()

            ' Binding the DataSet with DataMember "Paletes" lets the grid generate one column per
            ' selected field, each named after its field. The header lines below look the columns
            ' up by those names.
            Me.DataGridViewRstMovimentos.DataSource = ds
            Me.DataGridViewRstMovimentos.DataMember = "Paletes"

            Me.DataGridViewRstMovimentos.Columns("strM2003IA_00_SSCC").HeaderText = "SSCC"
            Me.DataGridViewRstMovimentos.Columns("strM2003ArtigoCodigo").HeaderText = "Artigo"
            Me.DataGridViewRstMovimentos.Columns("strM2003ArtigoDescricao").HeaderText = "Descrição"
            Me.DataGridViewRstMovimentos.Columns("strM2003IA_10_Lote").HeaderText = "Lote"
            Me.DataGridViewRstMovimentos.Columns("fltM2003QtdActual").HeaderText = "Quantidade"
            Me.DataGridViewRstMovimentos.Columns("strCodArmazem").HeaderText = "Armazém"
            Me.DataGridViewRstMovimentos.Columns("StrM2003Localizacao").HeaderText = "Localização"

        Catch ex As System.Exception
            ' Any failure, in the query or in a column lookup, only shows a message with source
            ' and stack trace, and the form still opens.
            MsgBox("Erro: " & ex.Message & Chr(10) & "Fonte:" & ex.Source & Chr(10) & "Detalhe:" & ex.StackTrace)
        End Try
    End Sub

End Class

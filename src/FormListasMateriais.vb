''' <summary>
''' Windows form that shows a bill of materials for the item code typed in a text box, reading SAP
''' Business One data through recordsets from the shared oCompany object. A search (a key press in
''' the code box or Button4) first rebuilds the grid columns, then fills the header labels and
''' preparation notes from OITT and OITM, then adds one read-only grid row per component from ITT1
''' joined to OITM. The clearing routines reset the labels to placeholder text and recreate the grid
''' columns. They run on load, on Button3, and when the code box is clicked.
''' </summary>
Public Class FormListasMateriais

    Private Sub CarregaArtigoFather()

        Dim oRst As SAPbobsCOM.Recordset
        oRst = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
        ' Doubling single quotes keeps the typed code inside the SQL string literal.
        oRst.DoQuery("select Code, Qauntity, U_XX_ModPrep, UpdateDate from oitt where code = '" + Replace(Me.TextBoxRst2CodArtigo.Text, "'", "''") + "'")

		' Labels are filled only when exactly one OITT row matches.
		If oRst.RecordCount = 1 Then
			LabelCodArtigo.Text = oRst.Fields.Item("Code").Value
			LabelQtd.Text = oRst.Fields.Item("Qauntity").Value
			LabelDataActializacao.Text = oRst.Fields.Item("UpdateDate").Value

			Dim oGalranex As SAPbobsCOM.Recordset
			oGalranex = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
			' Only the first returned row is read for the description.
			oGalranex.DoQuery("select itemname,UserText from oitm where itemcode = '" + Replace(LabelCodArtigo.Text, "'", "''") + "'")
			LabelDescArtigo.Text = oGalranex.Fields.Item("itemname").Value

			Dim ModoPrep As String = String.Empty
			ModoPrep = oRst.Fields.Item("U_XX_ModPrep").Value
			Dim fmt As String = ModoPrep
			Dim ret As String = String.Empty
			Dim CaracterNumericoAVer As String = String.Empty
			Dim Len1 As Integer = Len(ModoPrep)
			Dim Sent1 As Integer


			' Copies ModoPrep one character per pass. Each bare carriage return becomes CR+LF so
			' the multiline TextBox shows a line break. For example, "a" & vbCr & "b" becomes "a"
			' & vbCrLf & "b".
			For Sent1 = 1 To Len1
				CaracterNumericoAVer = Strings.Left(fmt, 1)


				If CaracterNumericoAVer = vbCr Then
					ret = ret & vbCrLf
				Else
					ret = ret & Strings.Left(fmt, 1)
				End If


				' Dropping the first character lets Left(fmt, 1) see the next one on the following
				' pass. After Len1 passes, fmt is empty.
				fmt = Strings.Right(fmt, Len(fmt) - 1)
			Next
			TextBoxDetalhes.Text = ret
			TextBoxDetalhes.AcceptsReturn = True
			TextBoxDetalhes.AcceptsTab = True
			TextBoxDetalhes.AppendText(Environment.NewLine)
		Else
			' With no match, the previous labels stay. The caller still runs CarregaListaMateriais
			' with the text box value.
			Exit Sub
        End If
    End Sub

	Private Sub ButtonSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSair.Click
		Me.Close()
	End Sub

	Private Sub ButtonUtil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUtil.Click
		FormRstCalculadora.MdiParent = FormRst0Principal
		FormRstCalculadora.Show()
		FormRstCalculadora.BringToFront()
	End Sub

	Private Sub TextBoxRst2CodArtigo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRst2CodArtigo.KeyDown
		' This runs on every KeyDown, so each key pressed with a non-empty code box triggers a
		' full reload.
		If TextBoxRst2CodArtigo.Text = "" Then Exit Sub
		LimpaListaComponentes()
		CarregaArtigoFather()
		CarregaListaMateriais()
	End Sub


	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		LimpaListaComponentes()
		LimpaDadosArtigo()
	End Sub


	''' <summary>
	''' Clearing the columns also removes all rows. The four columns follow the order of the values
	''' passed to Rows.Add.
	''' </summary>
	Private Sub LimpaListaComponentes()
		Me.DataGridViewComponentes.Columns.Clear()
		Me.DataGridViewComponentes.Columns.Add("Num", "Num")
		Me.DataGridViewComponentes.Columns.Add("codigo", "Código Artigo")
		Me.DataGridViewComponentes.Columns.Add("Desc", "Descrição Artigo")
		Me.DataGridViewComponentes.Columns.Add("Qtd", "Qtd")

		Me.DataGridViewComponentes.Columns("Num").Width = 40
		Me.DataGridViewComponentes.Columns("codigo").Width = 100
		Me.DataGridViewComponentes.Columns("Desc").Width = 290
		Me.DataGridViewComponentes.Columns("Qtd").Width = 70
	End Sub

	Private Sub LimpaDadosArtigo()


		Me.TextBoxRst2CodArtigo.Text = ""
		Me.TextBoxDetalhes.Text = ""
		Me.LabelCodArtigo.Text = "Código de Artigo"
		Me.LabelDataActializacao.Text = "00-00-0000"
		Me.LabelDescArtigo.Text = "Descrição de Artigo"
		Me.LabelQtd.Text = "0"
		Me.TextBoxRst2CodArtigo.Focus()
	End Sub

	Private Sub FormListasMateriais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.WindowState = FormWindowState.Maximized
		Me.TextBoxRst2CodArtigo.Focus()
		LimpaDadosArtigo()
		LimpaListaComponentes()
	End Sub

	''' <summary>
	''' Components are selected by the text box code, not by the label filled in
	''' CarregaArtigoFather.
	''' </summary>
	Private Sub CarregaListaMateriais()


		Dim ChildNum As Integer
		Dim ItemCode As String
		Dim ItemName As String
		Dim Quantity As Double
		Dim FatherV As String = LabelCodArtigo.Text
		Dim oGalranex As SAPbobsCOM.Recordset
		oGalranex = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
		oGalranex.DoQuery("SELECT Father, ChildNum, Code, Quantity,ItemName FROM OITM INNER JOIN ITT1 ON OITM.ItemCode = ITT1.Code where father = '" + Replace(TextBoxRst2CodArtigo.Text, "'", "''") + "'")
		' Any failure ends the loop and is shown, keeping the rows already added.
		Try
			Do Until oGalranex.EoF
				ChildNum = oGalranex.Fields.Item("ChildNum").Value
				ItemCode = oGalranex.Fields.Item("Code").Value
				ItemName = oGalranex.Fields.Item("ItemName").Value
				' Quantity is rounded to 5 decimals, e.g. 0.1234567 becomes 0.12346.
				Quantity = Math.Round(oGalranex.Fields.Item("Quantity").Value, 5)

				FatherV = oGalranex.Fields.Item("Father").Value


				oGalranex.MoveNext()

				Me.DataGridViewComponentes.Rows.Add(ChildNum, ItemCode, ItemName, Quantity)
				' Count - 2 skips the grid's trailing new-row entry, so it locks the row just
				' added.
				Me.DataGridViewComponentes.Rows.Item(Me.DataGridViewComponentes.Rows.Count - 2).ReadOnly = True
			Loop
		Catch ex As Exception
			' The message shows the exception text, source and stack trace.
			MsgBox("Erro: " & ex.Message & vbLf & "Fonte:" & ex.Source & vbLf & "Detalhe:" & ex.StackTrace)
		End Try

	End Sub

	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		' Same search sequence as the KeyDown handler. The grid is cleared before loading so rows
		' don't accumulate.
		If Me.TextBoxRst2CodArtigo.Text = "" Then Exit Sub
		LimpaListaComponentes()
		CarregaArtigoFather()
		CarregaListaMateriais()
	End Sub


	Private Sub TextBoxRst2CodArtigo_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRst2CodArtigo.MouseClick
		' LimpaDadosArtigo also empties this box and returns focus to it.
		TextBoxRst2CodArtigo.Text = ""
		LimpaDadosArtigo()
		LimpaListaComponentes()

	End Sub


End Class

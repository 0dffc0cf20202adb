' Runs the goods-receipt screen for one purchase order. An order number typed into the order box
' is resolved to its document key, and each order line becomes a coloured button. Clicking a
' button loads that line's item, quantities and destination warehouse into the entry fields.
' Saving checks those fields, then writes the header, SSCC, lot and line records in that order,
' prints a small or large label through a timer, and refreshes the list of pallets already
' received. The cancel button and FormEntradasLimpaValores reset the shared controls so that the
' next order or line starts empty.
Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports System.Management
Imports Eticadata.Platinum.Diversos


Partial Public Class FormRst1Entradas
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxRstNossaEncomenda As System.Windows.Forms.TextBox
    Friend WithEvents LabelRstNomeFornecedor As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstMatricula As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePickerRst As System.Windows.Forms.DateTimePicker
    Friend WithEvents FlowLayoutPanelRstLinhasEncomenda As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelRstMoradaLin1 As System.Windows.Forms.Label
    Friend WithEvents LabelRstObs As System.Windows.Forms.Label
    Friend WithEvents LabelRstCodigoArtigo As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtdPend As System.Windows.Forms.Label
    Friend WithEvents LabelRstQtdEnc As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstLoteFor As System.Windows.Forms.TextBox
    Friend WithEvents LabelRstLoteInterno As System.Windows.Forms.Label
    Friend WithEvents LabelRstNumEntrada As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstNumDocumento As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstQtdSSCC As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstDeposito As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents LabelRstDescrição As System.Windows.Forms.Label
    Friend WithEvents LabelRstNumFornecedor As System.Windows.Forms.Label
    Friend WithEvents LabelRstNumLinha As System.Windows.Forms.Label
    Friend WithEvents LabelRstIdLinEnc As System.Windows.Forms.Label
    Friend WithEvents TimerPrint As System.Windows.Forms.Timer
    Friend WithEvents LabelRstGTIN As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRstConfirmaEncomenda As System.Windows.Forms.CheckBox
    Friend WithEvents LabelRstSSCC As System.Windows.Forms.Label
    Friend WithEvents LabelRstIdTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents LabelRstIdCab As System.Windows.Forms.Label
    Friend WithEvents LabelRstIdDepartamento As System.Windows.Forms.Label
    Friend WithEvents LabelRstArtigoId As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerRstDataValidade As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelRstGeralCodLocalArm As System.Windows.Forms.Label
    Friend WithEvents TextBoxRstArmazemDestino As System.Windows.Forms.TextBox
    Friend WithEvents Timeretiquetapequena As System.Windows.Forms.Timer
    Friend WithEvents TextBoxDocEntry As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRstTiposDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    '-------------------------------------------------------------------------------
    'Esta sub é responsável por carregar encomendas com Menu RadiosBoatão
    '-------------------------------------------------------------------------------
    Private Sub CarregaEncomenda()
        Dim oDocument As SAPbobsCOM.Documents
        Dim oRecordSet As SAPbobsCOM.Recordset
        Dim LinhaArtigo As String
        Dim LinhaLinNum As String
        Dim EstadoSoma As Boolean
        Dim NumEncomenda As Long

        '
        'limpar flowlatoutPanel
        FlowLayoutPanelRstLinhasEncomenda.Controls.Clear()

        'Limpar painel para escrever valores de linhas
        FormEntradasLimpaValores()

        '-------------------------------------------------------------------
        'Carrega do nº da encomenda
        '-------------------------------------------------------------------
        If Not TextBoxRstNossaEncomenda.Text = "" Then


            'Valida se utilizador escreveu um numero de encomenda útil
            oRecordSet = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)
            ' Non-numeric text leaves the screen cleared and returns without a message. It also
            ' skips the progress-bar reset at the end of the sub.
            If Not Long.TryParse(TextBoxRstNossaEncomenda.Text, NumEncomenda) Then
                Exit Sub
            End If
            ' Because of the TryParse above, only a parsed Long is placed into this query text.
            oRecordSet.DoQuery("select docentry from opor where docnum = " & NumEncomenda & "")
            ' Any count other than exactly one row returns silently. That covers an unknown number
            ' and a number that matches several orders.
            If Not oRecordSet.RecordCount = 1 Then
                Exit Sub
            End If
            'fim de validação

            '
            'grava docentry
            TextBoxDocEntry.Text = oRecordSet.Fields.Item("docEntry").Value
            '

            oDocument = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oPurchaseOrders)
            If oDocument.GetByKey(TextBoxDocEntry.Text) Then
                LabelRstNomeFornecedor.Text = oDocument.CardName

                LabelRstNumFornecedor.Text = oDocument.CardCode
                ' The address comes with bare carriage returns. Adding a line feed after each one
                ' makes the label break lines, so "Rua A" CR "Lisboa" shows on two lines.
                LabelRstMoradaLin1.Text = oDocument.Address.Replace(Chr(13), Chr(13) & Chr(10))
                LabelRstObs.Text = oDocument.Comments
            Else
                '
                MsgBox("não existe enc")
            End If

            '-------------------------------------------------------------------
            'Carrega linhas da encomenda com artigos abertos para colocar nos botões
            '-------------------------------------------------------------------

            LinhaArtigo = String.Empty
            LinhaLinNum = String.Empty
            EstadoSoma = False

            For IndiceLinha As Integer = 0 To oDocument.Lines.Count - 1
                oDocument.Lines.SetCurrentLine(IndiceLinha)

                LinhaLinNum = oDocument.Lines.LineNum

                ' Button caption over three lines: item code, description, then open quantity "de"
                ' ordered quantity. An item with 30 of 50 still open reads "30 de 50".
                LinhaArtigo = oDocument.Lines.ItemCode & Chr(13) & Chr(10) & oDocument.Lines.ItemDescription & Chr(13) & Chr(10) & oDocument.Lines.RemainingOpenQuantity & " de " & oDocument.Lines.Quantity

                'calcula quantidades
                Dim QtdLin As Double = oDocument.Lines.Quantity
                Dim QtdAbertaLin As Double = oDocument.Lines.RemainingOpenQuantity

                If oDocument.Lines.LineStatus = SAPbobsCOM.BoStatus.bost_Open Then
                    EstadoSoma = True
                Else
                    EstadoSoma = False
                End If

                'Botões, para escolher linhas
                Dim r As New Button
                ' The LineNum is kept as the button's Tag. respondebotoes converts it back with
                ' CInt to find the same line again.
                r.Tag = LinhaLinNum
                r.Text = LinhaArtigo
                r.Width = 240
                r.FlatAppearance.BorderSize = 0
                r.FlatStyle = FlatStyle.Standard
                r.Height = 50

                'Artigos sem preço está errado

                If oDocument.Lines.Price = 0 Then
                    r.BackColor = Color.Red
                End If

                ' Closed lines are shown but disabled, so they cannot be picked for receipt.
                If EstadoSoma = False Then
                    r.Enabled = False
                    r.BackColor = Color.Orange
                Else
                    ' Quantity 50 with 30 still open gives yellow. With 50 open the line is
                    ' untouched and keeps the default colour, or red if its price is zero.
                    If QtdLin > QtdAbertaLin Then
                        r.BackColor = Color.Yellow
                    End If

                End If

                'adiciona botões
                FlowLayoutPanelRstLinhasEncomenda.Controls.Add(r)

                'escolhe botão
                AddHandler r.Click, AddressOf respondebotoes
            Next

            ' The observations label is highlighted only when the order carries comments.
            If LabelRstObs.Text = "" Then
                LabelRstObs.BackColor = Color.Transparent
            Else
                LabelRstObs.BackColor = Color.AntiqueWhite
            End If
            FormRst0Principal.ToolStripProgressBar1.Value = 100

        End If

        ' Runs whenever the sub reaches its end, including when the order box is empty. The early
        ' Exit Sub paths skip it.
        FormRst0Principal.ToolStripProgressBar1.Value = 0

    End Sub

    Private Sub TextBoxRstNossaEncomenda_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxRstNossaEncomenda.KeyDown
        ' Pressing Enter in the order box is the trigger that loads the order.
        If e.KeyCode = Keys.Enter Then
            CarregaEncomenda()
        End If
    End Sub

    '-------------------------------------------------------------------
    'Esta sub é responsável devolver resultados quando se clica num botão(botões das linhas)
    '-------------------------------------------------------------------
    Private Sub respondebotoes(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' The string is compared with zero as a number, so a click is acted on only while the
        ' order box holds a positive value.
        If TextBoxRstNossaEncomenda.Text > 0 Then

            Dim b As Button = DirectCast(sender, Button)
            Dim ButtonTag As Integer = CInt(b.Tag)

            LabelRstIdLinEnc.Text = b.Tag


            Dim oDocument As SAPbobsCOM.Documents
            Dim oRecordSet As SAPbobsCOM.Recordset
            Dim LinhaArtigo As String
            Dim LinhaLinNum As String

            oDocument = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oPurchaseOrders)
            If oDocument.GetByKey(TextBoxDocEntry.Text) Then

            Else
                MsgBox("não existe enc")
            End If

            LinhaLinNum = String.Empty
            LinhaArtigo = String.Empty

            For IndiceLinha As Integer = 0 To oDocument.Lines.Count - 1
                'Linhas com Valores
                oDocument.Lines.SetCurrentLine(IndiceLinha)
                ' SetCurrentLine leaves the cursor on the last line visited. Exiting here keeps
                ' the clicked line current for all the reads below.
                If oDocument.Lines.LineNum = ButtonTag Then

                    Exit For
                End If
            Next

            LinhaLinNum = oDocument.Lines.LineNum
            LinhaArtigo = oDocument.Lines.ItemCode & Chr(13) & Chr(10) & oDocument.Lines.ItemDescription & Chr(13) & Chr(10) & oDocument.Lines.Quantity
            FormRst0Principal.ToolStripProgressBar1.Value = 0

            LabelRstQtdPend.Text = oDocument.Lines.RemainingOpenQuantity
            LabelRstCodigoArtigo.Text = oDocument.Lines.ItemCode
            LabelRstQtdEnc.Text = oDocument.Lines.Quantity
            LabelRstDescrição.Text = oDocument.Lines.ItemDescription
            '
            '
            TextBoxRstLoteFor.Text = ""
            ' Resets the validity date to today. ButtonRstGrava_Click treats that value as no date
            ' entered, so the user must change it.
            DateTimePickerRstDataValidade.Value = Format(Now, "dd-MM-yyyy")


            TextBoxRstQtdSSCC.Text = ""
            TextBoxRstDeposito.Text = ""

            TextBoxRstLoteFor.Enabled = True

            Dim CodLocalArm As String = String.Empty
            Dim DesLocalArm As String = String.Empty

            oRecordSet = oCompany.GetBusinessObject(SAPbobsCOM.BoObjectTypes.BoRecordset)

            'Armazem Destino
            oRecordSet.DoQuery("select whscode, whsname from owhs where whscode ='" & Replace(oDocument.Lines.WarehouseCode, "'", "''") & "'")
            ' When several rows come back, the last one's code and name win. When none do, both
            ' stay empty.
            Do While Not oRecordSet.EoF
                DesLocalArm = oRecordSet.Fields.Item("whsname").Value
                CodLocalArm = oRecordSet.Fields.Item("whscode").Value

                LabelRstGeralCodLocalArm.Text = CodLocalArm

                oRecordSet.MoveNext()
            Loop

            '
            TextBoxRstArmazemDestino.Text = CodLocalArm & " - " & DesLocalArm
            '
            TextBoxRstArmazemDestino.Tag = CodLocalArm

            DateTimePickerRstDataValidade.Enabled = True
            TextBoxRstQtdSSCC.Enabled = True
            TextBoxRstDeposito.Enabled = True
            ' Checked each time a line is chosen. FormEntradasLimpaValores clears it again.
            CheckBoxRstConfirmaEncomenda.Checked = True

            ' The line's barcode becomes the GTIN, which the large label later encodes.
            LabelRstGTIN.Text = oDocument.Lines.BarCode
            '

            If LabelRstNumEntrada.Text = "0" Then
            Else
            End If

        Else
        End If
    End Sub
    Private Sub respondebotoesTiposDocumento(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonRstPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrintDialog1.ShowDialog()
    End Sub

    Private Sub ButtonRstImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstImprimir.Click
        ' Acts only after a line has been chosen. It passes the item code and description to the
        ' nonconformities form and shows that form modally.
        If Not LabelRstCodigoArtigo.Text = "" Then
            FormRst2Inconformidades.LabelRstConformidadesCodArtigo.Text = LabelRstCodigoArtigo.Text
            FormRst2Inconformidades.LabelRstConformidadesDescrição.Text = LabelRstDescrição.Text

            FormRst2Inconformidades.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Checks each required field in turn and stops at the first gap. Only an empty location can be
    ''' accepted, after OK. It then asks for the label size, writes the records, prints and
    ''' refreshes the pallet list.
    ''' </summary>
    Private Sub ButtonRstGrava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstGrava.Click
        ''Gravar apenas linha com valores
        ''Validação de campos necessários
        If TextBoxRstNossaEncomenda.Text = "" Then
            MsgBox(" Falta Inserir o Numero da Encomenda ")
            Exit Sub
        End If

        ' OK goes on with an empty location, which is passed as the last argument of NovoSSCC.
        If ComboBox1.Text = "" Then
            Dim result As MsgBoxResult
            result = MsgBox(" Falta Inserir a Localização, Deseja Gravar sem Localização? ", MsgBoxStyle.OkCancel)
            If result = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If

        If TextBoxRstTiposDocumento.Text = "" Then
            MsgBox(" Falta Escolher o Tipo de Documento ")
            Exit Sub
        End If

        If TextBoxRstNumDocumento.Text = "" Then
            MsgBox(" Falta Inserir o Numero do Documento ")
            Exit Sub
        End If

        If LabelRstCodigoArtigo.Text = "" Then
            MsgBox(" Falta Escolher o Artigo ")
            Exit Sub
        End If

        If TextBoxRstLoteFor.Text = "" Then
            MsgBox(" Falta inserir o Lote do Fornecedor ")
            Exit Sub
        End If

        ' The reset routines set the picker to today's date, so a validity date equal to today is
        ' rejected as not entered.
        If DateTimePickerRstDataValidade.Value = Format(Now, "dd-MM-yyyy") Then
            MsgBox(" Falta inserir a Data de Validade ")
            Exit Sub
        End If

        ' This check means the CDbl conversions of the same text in the NovoSSCC call below
        ' receive a numeric string.
        If Not IsNumeric(TextBoxRstQtdSSCC.Text) Then
            MsgBox(" Falta inserir a Quantidade ")
            Exit Sub
        End If

        If TextBoxRstArmazemDestino.Text = "" Then
            MsgBox(" Falta inserir o Armazem ")
            Exit Sub
        End If


        ''valida escolha de etiqueta
        Dim Respostaetiqueta As Integer
        Dim EscolhaEtiqueta As Integer

        '
        Respostaetiqueta = MessageBox.Show("Deseja Etiqueta Pequena Para Rotulos?", "Escolha a Etiqueta", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)

        ' Cancel stops before anything is written; Yes picks the small label and No the large one.
        If Respostaetiqueta = vbCancel Then
            Exit Sub
        End If
        '


        Dim oRstMovFornecedorCab As New Obj_RstMovFornecedorCab

        Dim oRstMovLin As New Obj_RstMovLin

        Dim oRstMovLotes As New obj_RstMovLotes

        Dim oRstMovSSCC As obj_RstMovSSCC
        ''cabeçalho
        If LabelRstNumEntrada.Text = "" Then
            DateTimePickerRst.Value = Now
            LabelRstNumEntrada.Text = 0
        End If
        ' Dates go to the header with month before day and a 24-hour time, matching the other
        ' timestamps written in this sub.
        oRstMovFornecedorCab.NovoBDMovCab(LabelRstIdCab.Text, LabelRstIdTipoDocumento.Text, LabelRstNumEntrada.Text, TextBoxRstTiposDocumento.Text, TextBoxRstNumDocumento.Text, LabelRstNumFornecedor.Text, _
        Format(DateTimePickerRst.Value, "MM-dd-yyyy HH:mm:ss"), Class_RstGlobais.GlobalUtilizador, TextBoxRstMatricula.Text, LabelRstIdDepartamento.Text, Format(Now, "MM-dd-yyyy HH:mm:ss"))

        ' The internal lot is copied from the supplier lot. It is upper-cased wherever it is
        ' passed on below.
        LabelRstLoteInterno.Text = TextBoxRstLoteFor.Text


        oRstMovSSCC = New obj_RstMovSSCC
        ' Expiry-style dates are written as two-digit year, month and day (yyMMdd). The quantity
        ' is passed both as text and, through CDbl, as numbers.
        oRstMovSSCC.NovoSSCC(LabelRstCodigoArtigo.Text, LabelRstDescrição.Text, LabelRstArtigoId.Text, Format(Now, "MM-dd-yyyy HH:mm:ss"), _
        LabelRstSSCC.Text, LabelRstGTIN.Text, CStr(EscolhaEtiqueta), "", "", UCase(LabelRstLoteInterno.Text), Format(Now, "yyMMdd"), _
         "", "", Format(DateTimePickerRstDataValidade.Value, "yyMMdd"), "0", Format(DateTimePickerRstDataValidade.Value, "yyMMdd"), "", "", "", "", "", TextBoxRstQtdSSCC.Text, "", "", _
          "", "", "", "", TextBoxRstQtdSSCC.Text, "", "", "", "", "", "560", CStr(Me.Tag), CDbl(TextBoxRstQtdSSCC.Text), 0, CDbl(TextBoxRstQtdSSCC.Text), _
        0, 0, 1, 1, 0, Format(Now, "MM-dd-yyyy HH:mm:ss"), Class_RstGlobais.GlobalUtilizador, False, "", "", "", "", False, LabelRstGeralCodLocalArm.Text, ComboBox1.Text)
        '-------------------------------------------


        '''''''LOTES

        oRstMovLotes.GravaLote(LabelRstLoteInterno.Tag, UCase(LabelRstLoteInterno.Text), LabelRstCodigoArtigo.Text, Format(DateTimePickerRstDataValidade.Value, "yyMMdd"), Format(DateTimePickerRstDataValidade.Value, "yyMMdd"))

        'linhas
        oRstMovLin.GravaBDMovLin(1, LabelRstIdCab.Text, LabelRstNumLinha.Text, CInt(LabelRstIdLinEnc.Text), CInt(TextBoxRstNossaEncomenda.Text), LabelRstSSCC.Text, UCase(TextBoxRstLoteFor.Text), UCase(LabelRstLoteInterno.Text), CInt(LabelRstLoteInterno.Tag), TextBoxRstQtdSSCC.Text, False, Class_RstGlobais.GlobalUtilizador, Format(Now, "MM-dd-yyyy HH:mm:ss"), LabelRstCodigoArtigo.Text, TextBoxRstArmazemDestino.Tag)


        ''ultima opção maior que no copia dos racius
        Select Case Respostaetiqueta
            'Caso Resposta == 6 Para Etiquetas Pequenas 
            Case vbYes
                ''Etiqueta2
                FormRst9Etiqueta2.LabelRstCodBarSSCC.Text = ""
                ' Both label fields are blanked before being filled with the new SSCC.
                FormRst9Etiqueta2.AxBarCodeSSCC.DataToEncode = ""

                ' The visible caption carries the "(00)" prefix, while the barcode encodes only
                ' the raw SSCC.
                FormRst9Etiqueta2.LabelRstCodBarSSCC.Text = "(00)" & LabelRstSSCC.Text
                FormRst9Etiqueta2.AxBarCodeSSCC.DataToEncode = LabelRstSSCC.Text
                FormRst9Etiqueta2.Show()
                ' Printing is deferred to the timer's tick, so the label form has been shown
                ' before Print is called.
                Timeretiquetapequena.Enabled = True

                ''desactiva Matricula e nº documento
                TextBoxRstMatricula.Enabled = False
                TextBoxRstNumDocumento.Enabled = False
                TextBoxRstTiposDocumento.Enabled = False

            ' The large label also carries item code, description, GTIN barcode, upper-cased lot,
            ' quantity and the validity date as yyMMdd.
            Case Else

                ''Imprimir etiqueta grande
                FormRst9Etiqueta1.LabelRstCodArtigo.Text = ""
                FormRst9Etiqueta1.LabelRstDataValidade.Text = ""
                FormRst9Etiqueta1.LabelRstDescritivo.Text = ""
                FormRst9Etiqueta1.AxBarCodeGTIN.DataToEncode = ""
                FormRst9Etiqueta1.LabelRstLote.Text = ""
                FormRst9Etiqueta1.LabelRstQtd.Text = ""


                FormRst9Etiqueta1.LabelRstCodArtigo.Text = LabelRstCodigoArtigo.Text
                FormRst9Etiqueta1.LabelRstDataValidade.Text = Format(DateTimePickerRstDataValidade.Value, "yyMMdd")
                FormRst9Etiqueta1.LabelRstDescritivo.Text = LabelRstDescrição.Text
                FormRst9Etiqueta1.AxBarCodeGTIN.DataToEncode = LabelRstGTIN.Text
                FormRst9Etiqueta1.LabelRstLote.Text = UCase(LabelRstLoteInterno.Text)
                FormRst9Etiqueta1.LabelRstQtd.Text = TextBoxRstQtdSSCC.Text


                FormRst9Etiqueta1.LabelRstCodBarSSCC.Text = "(00)" & LabelRstSSCC.Text
                FormRst9Etiqueta1.AxBarCodeSSCC.DataToEncode = LabelRstSSCC.Text
                ' The SSCC date printed on the label is today in day-month-year order, unlike the
                ' month-first timestamps sent to storage.
                FormRst9Etiqueta1.LabelRstDataSSCC.Text = Format(Now, "dd-MM-yyyy")

                'Imprimir Etiqueta
                FormRst9Etiqueta1.Show()
                TimerPrint.Enabled = True

                ''desactiva Matricula e nº documento
                TextBoxRstMatricula.Enabled = False
                TextBoxRstNumDocumento.Enabled = False
                TextBoxRstTiposDocumento.Enabled = False

        End Select

        ''Resultados Consulta SSCC
        ListaSsccRecepcionados()
    End Sub

    ''' <summary>
    ''' Disabling first makes one Show produce exactly one print. The label form is closed once it
    ''' has printed.
    ''' </summary>
    Private Sub TimerPrint_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPrint.Tick
        TimerPrint.Enabled = False
        FormRst9Etiqueta1.PrintForm1.Print()
        FormRst9Etiqueta1.Close()
    End Sub

    ''' <summary>
    ''' Clears the line buttons and the order, document and pallet inputs, disables the per-pallet
    ''' fields and unlocks the header inputs that saving locked.
    ''' </summary>
    Private Sub ButtonCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancela.Click

        FlowLayoutPanelRstLinhasEncomenda.Controls.Clear()

        ' The entry number goes back to "0" rather than blank.
        LabelRstNumEntrada.Text = 0
        TextBoxRstNossaEncomenda.Text = ""
        TextBoxRstLoteFor.Text = ""
        TextBoxRstDeposito.Text = ""
        TextBoxRstMatricula.Text = ""

        TextBoxRstNumDocumento.Text = ""
        TextBoxRstQtdSSCC.Text = ""
        DateTimePickerRstDataValidade.Value = Format(Now, "dd-MM-yyyy")
        TextBoxRstTiposDocumento.Text = ""
        LabelRstObs.Text = ""


        TextBoxRstLoteFor.Enabled = False
        DateTimePickerRstDataValidade.Enabled = False
        TextBoxRstQtdSSCC.Enabled = False
        TextBoxRstDeposito.Enabled = False
        TextBoxRstArmazemDestino.Enabled = False
        TextBoxRstMatricula.Enabled = True
        TextBoxRstNumDocumento.Enabled = True
        TextBoxRstTiposDocumento.Enabled = True
        LabelRstObs.BackColor = Color.Transparent

        'Limpar painel para escrever valores de linhas
        FormEntradasLimpaValores()
    End Sub

    Private Sub ButtonRstSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstSair.Click
        Me.Close()
    End Sub
    Private Sub Timeretiquetapequena_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timeretiquetapequena.Tick
        ' As TimerPrint_Tick does for the large label.
        Timeretiquetapequena.Enabled = False
        FormRst9Etiqueta2.PrintForm1.Print()
        FormRst9Etiqueta2.Close()
    End Sub

    ' Clears the line fields that respondebotoes fills.
    Private Sub FormEntradasLimpaValores()
        ' The integer zero is stored as the text "0".
        LabelRstIdLinEnc.Text = 0
        LabelRstQtdPend.Text = ""
        LabelRstCodigoArtigo.Text = ""
        LabelRstQtdEnc.Text = ""
        LabelRstDescrição.Text = ""
        TextBoxRstLoteFor.Text = ""
        DateTimePickerRstDataValidade.Value = Format(Now, "dd-MM-yyyy")
        TextBoxRstQtdSSCC.Text = ""
        TextBoxRstDeposito.Text = ""
        LabelRstGeralCodLocalArm.Text = ""
        TextBoxRstArmazemDestino.Text = ""
        ' Clearing the Tag removes the warehouse code that GravaBDMovLin would otherwise receive.
        TextBoxRstArmazemDestino.Tag = Nothing
        CheckBoxRstConfirmaEncomenda.Checked = False
        LabelRstGTIN.Text = ""
    End Sub

    ' The pallets received in this entry, as buttons.
    Private Sub ListaSsccRecepcionados()
        FlowLayoutPanelRstSSCCRecepcionados.Controls.Clear()
        Dim ligacao As New SqlConnection(Class_RstGlobais.conecçao)
        ligacao.Open()
        ' The header id is sent as the @IdCab parameter, not joined into the SQL text. Rows come
        ' back in line-id order, so the buttons follow the order of receipt.
        Dim comando As New SqlCommand("select strM2002SSCC, strM2002CodArtigo, fltM2002Quantidade from USR_Galranex_M2002_EntradasLin where intM2001IdCab = @IdCab order by intM2002IdLin", ligacao)
        comando.Parameters.AddWithValue("@IdCab", LabelRstIdCab.Text)
        Dim leitor As SqlDataReader = comando.ExecuteReader
        While leitor.Read
            Dim r As New Button
            ' Each caption shows the SSCC on one line and "code - quantity" below it, for example
            ' "A100 - 12". These buttons get no click handler.
            r.Text = leitor("strM2002SSCC") & Chr(13) & Chr(10) & leitor("strM2002CodArtigo") & " - " & leitor("fltM2002Quantidade")
            r.Width = 160
            r.Height = 50
            FlowLayoutPanelRstSSCCRecepcionados.Controls.Add(r)
        End While
        ' The reader is closed before its connection.
        leitor.Close()
        ligacao.Close()
    End Sub

End Class

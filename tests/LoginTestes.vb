Imports Microsoft.Win32
Imports LORRAVIA

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoginTestes

    ''' <summary>
    ''' Deletes the whole stored configuration tree under the current user's registry. The False
    ''' argument makes a missing key no error, so the test can call it both before it starts and
    ''' after it ends.
    ''' </summary>
    Private Shared Sub ApagaConfiguracao()
        Registry.CurrentUser.DeleteSubKeyTree("Software\CybeZo", False)
    End Sub

    ''' <summary>
    ''' Checks the server settings end to end. A first start with nothing stored warns and shows the
    ''' demo licence name. The settings typed in are saved, and each new login form then reads them
    ''' back.
    ''' </summary>
    <Fact>
    Public Sub Configuracao_GuardadaNoRegistoELidaNoArranqueSeguinte()
        ApagaConfiguracao()
        Using ecra As New Ecra
            Dim primeiro As New FormRst0Login
            primeiro.Show()
            Assert.Contains(ecra.Mensagens, Function(m) m.Contains("Necessita Preencher os Dados do Servidor"))
            Assert.Equal("Demonstrativo", primeiro.LabelRstLicençaNome.Text)

            ' Clicking the licence label opens Panel2 with the settings; clicking Label8
            ' afterwards saves them and hides the panel, as the two Visible checks show.
            Ecra.Clica(primeiro.LabelRstLicençaNome)
            Assert.True(primeiro.Panel2.Visible)
            primeiro.ComboBoxRstServidor.Text = "servidor1"
            primeiro.ComboBoxRstBd.Text = "EMPRESA1"
            primeiro.ComboBoxRstSqlUser.Text = "lorravia"
            primeiro.TextBoxRstSqlPass.Text = "segredo"
            primeiro.TextBoxRstPaisEan.Text = "560"
            primeiro.TextBoxRstRegCodipor.Text = "1234"
            primeiro.TextBoxPrint.Text = "PDF"
            Ecra.Clica(primeiro.Label8)
            Assert.False(primeiro.Panel2.Visible)

            ' Cleared so that the next assertion sees only the messages raised while the second
            ' form starts.
            ecra.Mensagens.Clear()
            Dim segundo As New FormRst0Login
            segundo.Show()
            Assert.DoesNotContain(ecra.Mensagens, Function(m) m.Contains("Necessita"))
            Assert.Equal("servidor1", segundo.ComboBoxRstServidor.Text)
            Assert.Equal("servidor1", segundo.LabelRstServer.Text)
            Assert.Equal("EMPRESA1", segundo.LabelRstBD.Text)
            Assert.Equal("lorravia", segundo.ComboBoxRstSqlUser.Text)
            Assert.Equal("segredo", segundo.TextBoxRstSqlPass.Text)
            Assert.Equal("560", segundo.TextBoxRstPaisEan.Text)
            Assert.Equal("1234", segundo.TextBoxRstRegCodipor.Text)
            Assert.Equal("PDF", segundo.TextBoxPrint.Text)
            ' The log connection names the system catalog, not the company database EMPRESA1 that
            ' was chosen.
            Assert.Contains("Initial Catalog=FabrikamSistema", Class_RstGlobais.conecçaolog)

            ' A second configuration updates what is stored.
            segundo.ComboBoxRstServidor.Text = "servidor2"
            Ecra.Clica(segundo.Label8)
            Dim terceiro As New FormRst0Login
            terceiro.Show()
            Assert.Equal("servidor2", terceiro.LabelRstServer.Text)
            Assert.Equal("PDF", terceiro.TextBoxPrint.Text)
        End Using
        ' Runs after the Using block, so the next test starts with no stored settings.
        ApagaConfiguracao()
    End Sub

    <Fact>
    Public Sub TecladoTactil_TeclasApagarMultilinhaPasswordEFecho()
        Using ecra As New Ecra
            Dim login As New FormRst0Login
            login.Show()
            ' Waits for the form's start-up, after which the global keyboard flag must be on.
            Ecra.Espera(300)
            Assert.True(Class_RstGlobais.Teclado)
            Ecra.Clica(login.TecladoToutch)
            Assert.False(Class_RstGlobais.Teclado)
            ' With the flag off, clicking a text box must open no keyboard form.
            Ecra.ClicaRato(login.UsernameTextBox)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is FormRst2Keyboard)
            Ecra.Clica(login.TecladoToutch)
            Assert.True(Class_RstGlobais.Teclado)

            Dim textos As New List(Of String)
            Dim multilinha As Boolean, mascara As Boolean, abertoAposEnter As Boolean
            ' The handler is registered before the click that opens the keyboard. It presses keys
            ' and records the box's text after each step.
            ecra.AoAbrir(Of FormRst2Keyboard)(
                Sub(k)
                    k.ButtonQ.PerformClick()
                    k.Button1.PerformClick()
                    k.ButtonHifen.PerformClick()
                    textos.Add(k.TextBox1.Text)
                    k.ButtonDelete.PerformClick()
                    textos.Add(k.TextBox1.Text)
                    k.Button10.PerformClick()
                    multilinha = k.TextBox1.Multiline
                    k.ButtonEnter.PerformClick()
                    abertoAposEnter = k.Visible
                    textos.Add(k.keybString)
                    k.ButtonRstKbPassword.PerformClick()
                    mascara = k.TextBox1.UseSystemPasswordChar
                    k.Button10.PerformClick()
                    k.ButtonDelete.PerformClick()
                    k.ButtonEnter.PerformClick()
                End Sub)
            Ecra.ClicaRato(login.UsernameTextBox)
            ' Q, 1 and - give "Q1-", and Delete drops the last character to give "Q1". Button10
            ' adds a line break and turns the box multi-line, and Enter leaves the form open with
            ' keybString "Q1" plus the break. In password mode the break is added and deleted
            ' again, so the final Enter sends "Q1" to the clicked field.
            Assert.Equal({"Q1-", "Q1", "Q1" & vbCrLf}, textos)
            Assert.True(multilinha)
            Assert.True(abertoAposEnter)
            Assert.True(mascara)
            Assert.Equal("Q1", login.UsernameTextBox.Text)

            ' A field's text is handed in, edited, and goes back to the field that was clicked.
            login.TextBoxPrint.Text = "PDF"
            ' Handed "PDF": Delete gives "PD", X gives "PDX", and Exit still sends it back and
            ' closes the keyboard.
            ecra.AoAbrir(Of FormRst2Keyboard)(
                Sub(k)
                    textos.Add(k.TextBox1.Text)
                    k.ButtonDelete.PerformClick()
                    k.ButtonX.PerformClick()
                    k.ButtonExit.PerformClick()
                End Sub)
            Ecra.ClicaRato(login.TextBoxPrint)
            Assert.Equal("PDF", textos.Last())
            Assert.Equal("PDX", login.TextBoxPrint.Text)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is FormRst2Keyboard)
        End Using
    End Sub

End Class

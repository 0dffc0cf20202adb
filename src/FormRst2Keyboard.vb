''' <summary>
''' An on-screen keyboard form that builds a text in the public keybString buffer. Each key button
''' appends its own caption to the buffer and then calls atualizaTextBox1, which copies the whole
''' buffer into TextBox1, so the box only ever shows what the buffer holds. Delete trims the buffer
''' from the end and treats a trailing line break as one unit. Button10 switches TextBox1 between
''' single-line and multi-line layouts, and that mode decides whether Enter closes the form or
''' inserts a line break. None of the closing buttons clears keybString, so its content stays
''' readable on the form object after the form closes.
''' </summary>
Public Class FormRst2Keyboard

    ''' <summary>
    ''' The text typed so far, and the only source of TextBox1's content. It is public, so code
    ''' holding the form can preset it before the form loads or read it after the form closes.
    ''' Handlers here change it only by appending or by Delete trimming its end.
    ''' </summary>
    Public keybString As String = String.Empty

    Private Sub Keyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Shows any value already placed in keybString before loading, so a preset text appears at
        ' once instead of an empty box.
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQ.Click
        ' Appends the caption, not a fixed letter: whatever the button's Text reads, including its
        ' case, is what enters the buffer. Every key handler below uses this same
        ' append-then-refresh pair. Without the refresh call, the box would stay out of step with
        ' the buffer until the next key.
        keybString += ButtonQ.Text
        Call atualizaTextBox1()
    End Sub


    Private Sub ButtonW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonW.Click
        keybString += ButtonW.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE.Click
        keybString += ButtonE.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonR.Click
        keybString += ButtonR.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonT.Click
        keybString += ButtonT.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonY.Click
        keybString += ButtonY.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonU.Click
        keybString += ButtonU.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        keybString += ButtonI.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonO.Click
        keybString += ButtonO.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonP.Click
        keybString += ButtonP.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If keybString.Length = 0 Then
            Exit Sub
        End If
        ' Guarded above because Substring(0, -1) throws on an empty string. In multi-line mode a
        ' line break is two characters, and one Delete drops both: "AB" & vbCrLf becomes "AB".
        keybString = keybString.Substring(0, keybString.Length - If(keybString.EndsWith(vbCrLf), 2, 1))
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        keybString += ButtonA.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        keybString += ButtonS.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD.Click
        keybString += ButtonD.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonF.Click
        keybString += ButtonF.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonG.Click
        keybString += ButtonG.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonH.Click
        keybString += ButtonH.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ.Click
        keybString += ButtonJ.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonK.Click
        keybString += ButtonK.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        keybString += ButtonL.Text
        Call atualizaTextBox1()
    End Sub

    ''' <summary>
    ''' The Ç key works like the letters: its caption, whatever it is, is appended as is.
    ''' </summary>
    Private Sub ButtonÇ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonÇ.Click
        keybString += ButtonÇ.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnter.Click
        ' The mode set by Button10 decides what Enter means: in single-line mode it finishes input
        ' by closing the form, leaving keybString as typed.
        If TextBox1.Multiline = False Then
            Me.Close()
        Else
            ' In multi-line mode a two-character CR LF pair is added, which is the pair
            ' ButtonDelete removes in one step.
            keybString += vbCrLf
            Call atualizaTextBox1()
        End If

    End Sub

    Private Sub ButtonZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZ.Click
        keybString += ButtonZ.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX.Click
        keybString += ButtonX.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        keybString += ButtonC.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonV.Click
        keybString += ButtonV.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB.Click
        keybString += ButtonB.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonN.Click
        keybString += ButtonN.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click
        keybString += ButtonM.Text
        Call atualizaTextBox1()
    End Sub
    ''' <summary>
    ''' Both ButtonPonto_ and ButtonPonto are wired here, and either click appends ButtonPonto_'s
    ''' caption rather than the caption of the button pressed, since sender is not consulted.
    ''' </summary>
    Private Sub ButtonPonto__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPonto_.Click, ButtonPonto.Click
        keybString += ButtonPonto_.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonVirgula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVirgula.Click
        keybString += ButtonVirgula.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Button50 and Button52 append their own captions like any other key.
        keybString += Button50.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        keybString += Button52.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonEspaço_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEspaço.Click
        ' The space key also appends its caption, so the inserted text is whatever that button
        ' shows.
        keybString += ButtonEspaço.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub Button__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_.Click
        keybString += Button_.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonHifen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHifen.Click
        keybString += ButtonHifen.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonPontoVirgula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPontoVirgula.Click
        keybString += ButtonPontoVirgula.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonDoisPontos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDoisPontos.Click
        keybString += ButtonDoisPontos.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Digit keys 1 through 0 append their captions; nothing here parses or checks numbers, so
        ' the buffer stays plain text.
        keybString += Button1.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        keybString += Button2.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        keybString += Button3.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        keybString += Button4.Text
        Call atualizaTextBox1()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        keybString += Button5.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        keybString += Button6.Text
        Call atualizaTextBox1()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        keybString += Button7.Text
        Call atualizaTextBox1()
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        keybString += Button8.Text
        Call atualizaTextBox1()
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        keybString += Button9.Text
        Call atualizaTextBox1()
    End Sub


    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click
        keybString += Button0.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonSomar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSomar.Click
        ' Operator keys only add their symbol to the text; no arithmetic is performed on
        ' keybString.
        keybString += ButtonSomar.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonSubtrair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSubtrair.Click
        keybString += ButtonSubtrair.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonMultiplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMultiplicar.Click
        keybString += ButtonMultiplicar.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonDividir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDividir.Click
        keybString += ButtonDividir.Text
        Call atualizaTextBox1()
    End Sub
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        ' Closes without clearing or restoring keybString, so the text typed up to now remains in
        ' the field, just as it does after Enter.
        Me.Close()
    End Sub

    Private Sub ButtonTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTab.Click
        ' Appends ButtonTab's caption as is, so this key inserts exactly that caption text.
        keybString += ButtonTab.Text
        Call atualizaTextBox1()
    End Sub

    Private Sub ButtonRstKbPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRstKbPassword.Click
        ' Turns on masking of the displayed characters only; keybString still holds the plain
        ' text. No handler in this form sets the property back to False.
        TextBox1.UseSystemPasswordChar = True
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Toggles the layout. The window keeps its 799 width while its height grows from 276 to
        ' 379, which gives the box 140 pixels of height for lines instead of 50.
        If TextBox1.Multiline = False Then
            Me.Width = 799
            Me.Height = 379
            TextBox1.Multiline = True
            TextBox1.Width = 572
            TextBox1.Height = 140
        Else
            Me.Width = 799
            Me.Height = 276
            ' Going back to single line leaves any CR LF pairs already in keybString untouched,
            ' and from then on Enter closes the form again.
            TextBox1.Multiline = False
            TextBox1.Width = 572
            TextBox1.Height = 50
        End If
    End Sub

    Private Sub ButtonEnter2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnter2.Click, Button11.Click
        ' ButtonEnter2 and Button11 both close the form in either Multiline mode, unlike
        ' ButtonEnter, which inserts a line break in multi-line mode.
        Me.Close()
    End Sub



    ''' <summary>Shows keybString in the text box.</summary>
    Private Sub atualizaTextBox1()
        ' Replaces the whole text on each call rather than appending, so after any key or Delete
        ' the box equals the buffer exactly, with no partial update to keep in step.
        TextBox1.Text = keybString
    End Sub

End Class

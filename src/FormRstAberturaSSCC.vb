' Records the opening of scanned SSCC codes: once the input box holds 18 or more characters, the
' matching header row gets the current time as its opening timestamp, the statement text is
' logged, and the code is appended to the opened list before the box is cleared for the next scan.
Imports System.Data.SqlClient
Public Class FormRstAberturaSSCC

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TextBoxRstSSCCAbrir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRstSSCCAbrir.TextChanged
        ' TextChanged fires on every keystroke, so shorter input returns without touching the
        ' database.
        If Len(TextBoxRstSSCCAbrir.Text) < 18 Then Exit Sub
        Dim cmdsql As SqlCommand
        Dim sqlConn As New SqlConnection(conecçao)

        sqlConn.Open()
        cmdsql = New SqlCommand
        cmdsql.Connection = sqlConn
        Dim strCMD As String
        Dim strData As String = Format(Now(), "MM-dd-yyyy HH:mm:ss")
        ' This text puts the scanned value straight into the statement and is only logged; the
        ' executed command below passes it as @SSCC.
        strCMD = "UPDATE dbo.USR_Galranex_M2003_SSCC_Cab" + " " + _
                     "SET dtmM2003Abertura = '" + strData + "'" + " " + _
                     "WHERE strM2003IA_00_SSCC = '" + _
                     TextBoxRstSSCCAbrir.Text + "'"
        cmdsql.CommandText = "UPDATE dbo.USR_Galranex_M2003_SSCC_Cab" + " " + _
                     "SET dtmM2003Abertura = '" + strData + "'" + " " + _
                     "WHERE strM2003IA_00_SSCC = @SSCC"
        cmdsql.Parameters.AddWithValue("@SSCC", TextBoxRstSSCCAbrir.Text)
        cmdsql.ExecuteNonQuery()

        InsereNoLog(True, strCMD, False)

        sqlConn.Close()
        TextBoxRstListaSSCCAbertos.Text = TextBoxRstListaSSCCAbertos.Text + Chr(13) + Chr(10) + TextBoxRstSSCCAbrir.Text
        ' Clearing refires TextChanged, but the empty length fails the check, so no second update
        ' runs.
        TextBoxRstSSCCAbrir.Text = ""
    End Sub

    Private Sub FormRstAberturaSSCC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxRstSSCCAbrir.Focus()
    End Sub
End Class

''' <summary>
''' Form holding a barcode control: loading sets its narrow bar width once, and each repaint copies
''' the global company name into a label.
''' </summary>
Public Class FormRst9Etiqueta1

    Private Sub FormRst9Etiqueta1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.AxBarCodeSSCC.NarrowBarWidth = "0,04"

    End Sub

    Private Sub LabelRstDataValidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRstDataValidade.Click

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub FormRst9Etiqueta1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs on every paint, not only once, so the label picks up any later change to
        ' Class_RstGlobais.NomeEmpresa the next time the form repaints.
        Me.LabelRstNomeLicença.Text = Class_RstGlobais.NomeEmpresa
    End Sub
End Class

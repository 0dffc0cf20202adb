' Closes the form as soon as its cancel button is clicked.
Imports System.Windows.Forms

Public Class FormRst2ArtigosEAN

    Private Sub ButtonRstCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRstCancel.Click
        Me.Close()
    End Sub

End Class

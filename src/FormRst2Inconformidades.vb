' Closes the form when Button1 is clicked, with no further handling.
Imports System.Windows.Forms

Public Class FormRst2Inconformidades

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
